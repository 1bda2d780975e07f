Partial Public Class mainMenu
    Inherits System.Windows.Forms.Form
End Class
