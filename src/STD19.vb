''' <summary>
''' The form of the hidden menu item mnuSTD19 (its designer sets Visibility Never and nothing
''' shows it): only its title.
''' </summary>
Public Class STD19
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.Text = "STD19 แฟ้มอ้างอิงประมวลผลของใช้ส่วนตัว ปจด."
    End Sub

    Private Sub STD19_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        mainMenu.mnuSTD19.Enabled = True
    End Sub
End Class
