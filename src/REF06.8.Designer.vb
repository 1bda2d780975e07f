Partial Class REF06
    Inherits System.Windows.Forms.Form

End Class
