Imports System.Data.SqlClient
Public Class PSP03
    ''' <summary>
    ''' One connection serves the whole form: Load sets its connection string, and each Process
    ''' click opens it and closes it again in Finally.
    ''' </summary>
    Dim sqlconn As SqlConnection = New SqlConnection

    Private Sub PSP03_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Enter
        ' Enter reloads both period boxes from ACC_MONTH and ACC_YEAR each time the form is
        ' activated, which replaces anything the user typed.
        TbxMONTH.Text = ACC_MONTH.ToString
        TbxYEAR.Text = ACC_YEAR.ToString
    End Sub

    Private Sub PSP03_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        mainMenu.mnuPSP03.Enabled = True
    End Sub

    Private Sub PSP03_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = CStr(GetAccSqlConnString())
        TbxMONTH.Text = ACC_MONTH.ToString
        TbxYEAR.Text = ACC_YEAR.ToString
    End Sub

    Private Sub PSP03_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' The lock check reads ACC_YEAR and ACC_MONTH, not the text boxes; when that period is
        ' locked, Process stays disabled while the form is open.
        If IsYearMonthLock(ACC_YEAR, ACC_MONTH) Then
            MsgBox("ข้อมูลในเดือนนี้ถูกล็อคแล้ว ไม่สามารถเปลี่ยนแปลงแก้ไขได้")
            btnProcess.Enabled = False
        End If
    End Sub

    Private Sub btnProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProcess.Click
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlcmd.CommandText = "[PSP03_PROCESS]"
            ' Year and month go to the procedure as trimmed text from the boxes, with no numeric
            ' check in this form.
            sqlcmd.Parameters.AddWithValue("@P_YEAR", TbxYEAR.Text.Trim)
            sqlcmd.Parameters.AddWithValue("@P_MONTH", TbxMONTH.Text.Trim)
            sqlcmd.Parameters.AddWithValue("@P_USER_ID", LoginUser)

            sqlcmd.ExecuteNonQuery()
            MsgBox("ประมวลผลเรียบร้อยแล้ว")
        Catch ex As Exception
            ' Any error, including a failed Open, is only shown to the user; Finally still closes
            ' the connection.
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
End Class
