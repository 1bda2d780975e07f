' Runs the PSP07_PROCESS stored procedure for a chosen vendor code, accounting year and month. On
' load the form pre-fills year and month from ACC_YEAR and ACC_MONTH and lists vendor codes from
' PS_VENDER rows whose CANCEL_FLAG is null. The button then sends the trimmed inputs and the login
' user to the procedure. Both handlers share one connection, each opening it and closing it in
' Finally so the next one can open it again.
Imports System.Data.SqlClient

Public Class PSP_07

    ''' <summary>
    ''' The connection string is set only in Load, so every later Open relies on Load having run
    ''' first.
    ''' </summary>
    Dim sqlconn As New SqlClient.SqlConnection

    Private Sub PSP_07_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Enter
        TbxMONTH.Text = ACC_MONTH.ToString
        TbxYEAR.Text = ACC_YEAR.ToString

    End Sub

    Private Sub PSP_07_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        mainMenu.mnuPSP07.Enabled = True
    End Sub

    Private Sub PSP_07_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = CStr(Configuration.GetAccSqlConnString())

        TbxMONTH.Text = ACC_MONTH.ToString
        TbxYEAR.Text = ACC_YEAR.ToString
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandText = "select VCODE from PS_VENDER where CANCEL_FLAG is null order by VCODE"
            Dim sqlreader As SqlDataReader = sqlcmd.ExecuteReader
            ' Clearing first keeps a repeated load from listing codes twice.
            CboVCODE.Properties.Items.Clear()
            While sqlreader.Read

                CboVCODE.Properties.Items.Add(sqlreader("VCODE").ToString)
            End While

        Catch ex As Exception
            ' On error only a message is shown, and the list keeps whatever codes were read before
            ' the failure.
            MsgBox(ex.Message)
        Finally

            sqlconn.Close()
        End Try

    End Sub

    Private Sub btnProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProcess.Click
        Try
            sqlconn.Open()
            Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[PSP07_PROCESS]"
            ' Year and month are passed as trimmed text, not numbers, so empty boxes send empty
            ' strings.
            cmd.Parameters.AddWithValue("@P_YEAR", TbxYEAR.Text.Trim)
            cmd.Parameters.AddWithValue("@P_MONTH", TbxMONTH.Text.Trim)
            cmd.Parameters.AddWithValue("@P_VCODE", ParamText(CboVCODE.Text.Trim))
            cmd.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
            cmd.ExecuteNonQuery()
            ' This message appears only when ExecuteNonQuery returns without throwing.
            MsgBox("ประมวลผลเรียบร้อยแล้ว")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try


    End Sub
End Class
