' Windows form that runs the APP12_PROCESS stored procedure for a year, the year before it and a
' VCODE from/to range typed by the user. Loading fills both year boxes from ACC_YEAR, and closing
' re-enables the form's main menu entry.
Imports System.Data.SqlClient

Public Class APP12
    ''' <summary>
    ''' One connection serves the whole form and is opened and closed on each click.
    ''' </summary>
    Dim sqlconn As New SqlConnection(GetAccSqlConnString)

    Private Sub APP12_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        mainMenu.mnuAPP12.Enabled = True
    End Sub

    Private Sub APP12_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The "0000" format pads to four digits, so 999 becomes "0999".
        Me.TbxLastYear.Text = (ACC_YEAR - 1).ToString("0000")
        Me.TbxYear.Text = ACC_YEAR.ToString("0000")
    End Sub

    Private Sub BtnProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnProcess.Click
        Try
            sqlconn.Open()
            Dim sqlCom As SqlCommand = sqlconn.CreateCommand
            sqlCom.CommandType = CommandType.StoredProcedure
            sqlCom.CommandText = "[APP12_PROCESS]"
            ' Parameters are sent as trimmed text, so the procedure must convert them.
            sqlCom.Parameters.AddWithValue("@p_YEAR", TbxYear.Text.Trim)
            sqlCom.Parameters.AddWithValue("@p_LAST_YEAR", TbxLastYear.Text.Trim)
            sqlCom.Parameters.AddWithValue("@p_VCODE_FROM", Me.TbxVCODE_FROM.Text.Trim)
            sqlCom.Parameters.AddWithValue("@p_VCODE_TO", Me.TbxVCODE_TO.Text.Trim)
            sqlCom.Parameters.AddWithValue("@p_USER_ID", LoginUser)
            sqlCom.ExecuteNonQuery()
            MsgBox("ประมวลผลเรียบร้อยแล้ว")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Finally closes the connection even after a failure, so the next click can open it
            ' again.
            sqlconn.Close()
        End Try
    End Sub
End Class
