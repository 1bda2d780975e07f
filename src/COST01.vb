' Runs the COST01_EXEC stored procedure for a year and a month range, which default to the current
' year and month, and passes the logged-in user with them over one connection that is opened and
' closed on each click.
Imports EVREREX.Configuration
Imports System.Data.SqlClient

Public Class COST01
    ''' <summary>
    ''' Load sets the connection string and the transfer click opens and closes the connection.
    ''' </summary>
    Dim sqlconn As New SqlConnection

    Private Sub COST01_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Turns the main menu entry back on when this form closes.
        mainMenu.mnuCOST01.Enabled = True
    End Sub

    Private Sub COST01_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = GetAccSqlConnString()
        TbxYEAR.Text = Date.Now.Year.ToString
        TbxBMONTH.Text = Date.Now.Month.ToString
        TbxEMONTH.Text = Date.Now.Month.ToString
    End Sub

    Private Sub btnTRANSFER_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTRANSFER.Click
        ' Each box is only checked for being empty, and its text is passed to the procedure as a
        ' string.
        If TbxYEAR.Text = "" Then
            MsgBox("กรุณากรอก ปี ก่อน")
            Exit Sub
        End If
        If TbxBMONTH.Text = "" Then
            MsgBox("กรุณากรอก เดือนเริ่มต้น ก่อน")
            Exit Sub
        End If
        If TbxEMONTH.Text = "" Then
            MsgBox("กรุณากรอก เดือนสิ้นสุด ก่อน")
            Exit Sub
        End If
        Try
            sqlconn.Open()
            Dim MyCmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            MyCmd.CommandType = CommandType.StoredProcedure
            MyCmd.CommandText = "[COST01_EXEC]"
            MyCmd.Parameters.AddWithValue("@P_YEAR", TbxYEAR.Text)
            MyCmd.Parameters.AddWithValue("@P_BMONTH", TbxBMONTH.Text)
            MyCmd.Parameters.AddWithValue("@P_EMONTH", TbxEMONTH.Text)
            MyCmd.Parameters.AddWithValue("@P_USER_ID", LoginUser)
            MyCmd.ExecuteNonQuery()
            MsgBox("ดำเนินการเรียบร้อยแล้ว")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closing here, even after an error, lets the next click open the connection again.
            sqlconn.Close()
        End Try
    End Sub
End Class
