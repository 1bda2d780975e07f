''' <summary>
''' The form of the hidden menu item mnuSTD13X (its designer sets Visibility Never and nothing
''' shows it): only its title.
''' </summary>
Public Class STD13X
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.Text = "STD13X General Supplies Reference Group II (โปรแกรมกรอกจัดกลุ่มวัสดุ)"
    End Sub

    Private Sub STD13X_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        mainMenu.mnuSTD13X.Enabled = True
    End Sub
End Class
