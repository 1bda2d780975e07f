Public Class COST10
    Private Sub COST10_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Turns this screen's main-menu entry back on once the form has closed.
        mainMenu.mnuCOST10.Enabled = True
    End Sub

    Private Sub COST10_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Call clearData()
    End Sub

    Private Sub clearData()


    End Sub
End Class
