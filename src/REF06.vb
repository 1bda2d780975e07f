Partial Public Class REF06
    Inherits System.Windows.Forms.Form

    Private Sub REF06_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enable the menu entry here, because it stays disabled while this form is open to stop
        ' a second copy.
        mainMenu.mnuREF06.Enabled = True
    End Sub

    Private Sub REF06_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Reset the inputs every time the form opens.
        clearData()
    End Sub

    Private Sub clearData()
    End Sub

End Class
