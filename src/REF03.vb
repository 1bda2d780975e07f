Public Class REF03

#Region "REF03 Form Event"
    Private Sub REF03_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Runs however the form is closed, so this screen's main-menu entry is re-enabled each
        ' time.
        mainMenu.mnuREF03.Enabled = True
    End Sub
    Private Sub REF03_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        clearData()
    End Sub
#End Region

#Region "REF03 clear data"
    Private Sub clearData()
    End Sub
#End Region

End Class
