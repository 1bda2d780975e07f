Partial Class PSP09
    Inherits System.Windows.Forms.Form

End Class
