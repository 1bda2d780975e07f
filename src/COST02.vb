Public Class COST02

    Private Sub COST02_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables this screen's main-menu entry on close so it can be opened again.
        mainMenu.mnuCOST02.Enabled = True
    End Sub

    Private Sub COST02_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        clearData()
    End Sub

    Private Sub clearData()

    End Sub

End Class
