Imports DevExpress.XtraEditors
Public Class COST

    Private Sub COST_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Lets the main menu's COST entry open this screen again after closing.
        My.Forms.mainMenu.mnuCOST.Enabled = True
    End Sub

    Private Sub COST_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Call clearData()
    End Sub

    Private Sub clearData()

    End Sub
End Class
