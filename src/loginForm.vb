Imports System.Data.SqlClient

''' <summary>
''' Sign-in after the server choice: checks the user ID and password against SYS_USER in the
''' account database and fills the Login fields of Configuration that the rest of the program reads.
''' </summary>
Public Class loginForm

    Private Sub loginForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Icon = My.Resources.Icon
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If checkLogin() Then
            tbxPassword.Text = ""
            ' Setting DialogResult ends ShowDialog, so selectServerForm's handler goes on and ends
            ' its own dialog.
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub

    Private Sub tbxPassword_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxPassword.KeyDown
        If e.KeyCode = Keys.Enter Then
            btnOK_Click(btnOK, EventArgs.Empty)
        End If
    End Sub

    ''' <summary>
    ''' End stops the process at once, as selectServerForm's EXIT does.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        End
    End Sub

    ''' <summary>
    ''' An empty field, an unknown user ID or a wrong password shows a message and returns False,
    ''' leaving the dialog open. The password is compared case-sensitively.
    ''' </summary>
    Private Function checkLogin() As Boolean
        Configuration.AuthenStatus = False
        If tbxUserID.Text.Trim = "" Then
            msgWarn("กรุณากรอก User ID")
            tbxUserID.Focus()
            Return False
        End If
        If tbxPassword.Text = "" Then
            msgWarn("กรุณากรอกรหัสผ่าน")
            tbxPassword.Focus()
            Return False
        End If
        Dim sqlconn As New SqlConnection(Configuration.GetAccSqlConnString())
        Dim found As Boolean = False
        Dim passwordOK As Boolean = False
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandText = "select USER_ID, PASSWORD, USER_NAME, USER_LEVEL, MANAGER_FLAG, ACCOUNT_FLAG, USER_GROUP " & _
                                 "from SYS_USER where USER_ID = @USER_ID"
            sqlcmd.Parameters.AddWithValue("@USER_ID", tbxUserID.Text.Trim)
            Dim rd As SqlDataReader = sqlcmd.ExecuteReader
            If rd.Read Then
                found = True
                passwordOK = (rd("PASSWORD").ToString.TrimEnd = tbxPassword.Text)
                If passwordOK Then
                    Configuration.LoginUser = rd("USER_ID").ToString.Trim
                    Configuration.LoginName = rd("USER_NAME").ToString.Trim
                    Configuration.LoginLevel = rd("USER_LEVEL").ToString.Trim
                    Configuration.LoginManagerFlag = rd("MANAGER_FLAG").ToString.Trim
                    Configuration.LoginAccountFlag = rd("ACCOUNT_FLAG").ToString.Trim
                    Configuration.LoginUserGroup = rd("USER_GROUP").ToString.Trim
                    Configuration.AuthenStatus = True
                End If
            End If
            rd.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            sqlconn.Close()
        End Try
        If Not found Then
            msgErr("ไม่พบ User ID นี้")
            tbxUserID.Focus()
            Return False
        End If
        If Not passwordOK Then
            msgErr("รหัสผ่านไม่ถูกต้อง")
            tbxPassword.Text = ""
            tbxPassword.Focus()
            Return False
        End If
        Return True
    End Function
End Class
