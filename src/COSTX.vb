Imports DevExpress.XtraEditors


Public Class COSTX

    ''' <summary>
    ''' Runs on every close whatever the reason, so the menu item always comes back enabled.
    ''' </summary>
    Private Sub COSTX_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        mainMenu.mnuCOSTX.Enabled = True
    End Sub

    Private Sub COSTX_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        clearData()
    End Sub

    Private Sub clearData()

    End Sub

End Class
