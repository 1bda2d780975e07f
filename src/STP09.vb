''' <summary>
''' The form of the hidden menu item mnuSTP09 (its designer sets Visibility Never and nothing
''' shows it): only its title.
''' </summary>
Public Class STP09
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.Text = "STP09 โปรแกรมเก็บยอดคงเหลือปลายเดือน"
    End Sub

    Private Sub STP09_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        mainMenu.mnuSTP09.Enabled = True
    End Sub
End Class
