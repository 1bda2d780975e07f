''' <summary>
''' The form of the hidden menu item mnuINIT (its designer sets Visibility Never and nothing
''' shows it): only its title.
''' </summary>
Public Class INIT
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.Text = "INIT  กำหนดค่าเริ่มต้นให้ระบบ"
    End Sub

    Private Sub INIT_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        mainMenu.mnuINIT.Enabled = True
    End Sub
End Class
