' Reads the PAY_DATE entry from CS_LOV_MASTER into a text box when the form loads. The process
' button then passes that date, a VCODE range and LoginUser to the APP04_PROCESS stored procedure.
Imports System.Data.SqlClient

Public Class APP04
    ''' <summary>
    ''' Shared by both handlers; each opens it and closes it in Finally, so it is left closed even
    ''' after an error.
    ''' </summary>
    Dim sqlconn As New SqlConnection(GetAccSqlConnString)

    Private Sub APP04_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables this form's main menu entry when the form closes.
        mainMenu.mnuAPP04.Enabled = True
    End Sub

    Private Sub APP04_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            sqlconn.Open()
            Dim sqlComm As SqlCommand = sqlconn.CreateCommand()

            sqlComm.CommandText = "select PARAM, VALUE from CS_LOV_MASTER where PARAM = 'PAY_DATE'"
            Dim dr As SqlDataReader = sqlComm.ExecuteReader()

            ' Only the first matching row is used; with no row the text box keeps its designer
            ' text.
            If dr.Read() Then
                TbxPAY_DATE.Text = dr("VALUE").ToString()
            End If

        Catch ex As Exception
            ' Errors, including a failed open, are only shown, so the form still loads.
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub BtnProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnProcess.Click
        Try
            sqlconn.Open()
            Dim sqlComm As SqlCommand = sqlconn.CreateCommand()

            sqlComm.CommandType = CommandType.StoredProcedure
            sqlComm.CommandText = "[APP04_PROCESS]"
            ' The trimmed date text goes through ThDate2DBDate; the VCODE bounds go as trimmed
            ' strings, empty if left blank.
            sqlComm.Parameters.AddWithValue("@p_PAY_DATE", ThDate2DBDate(TbxPAY_DATE.Text.Trim()))
            sqlComm.Parameters.AddWithValue("@p_VCODE_FROM", TbxVCODE_FROM.Text.Trim())
            sqlComm.Parameters.AddWithValue("@p_VCODE_TO", TbxVCODE_TO.Text.Trim())
            sqlComm.Parameters.AddWithValue("@p_USER_ID", LoginUser)
            sqlComm.ExecuteNonQuery()

            MsgBox("ประมวลผลเรียบร้อยแล้ว")

        Catch ex As Exception
            ' On failure the success message is skipped and the error text shown instead.
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

End Class
