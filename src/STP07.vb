Partial Public Class STP07
    Inherits System.Windows.Forms.Form

End Class
