''' <summary>
''' Shows the month and year the program works in (ACC_MONTH / ACC_YEAR, read at sign-in), as
''' CHG_MY's starting values for the new month and year.
''' </summary>
Public Class UC_MY
    Public Sub New()
        InitializeComponent()
        ' Filled here, not on Load, so the values are there when the form's own Load reads them.
        tbxMonth.Text = ACC_MONTH.ToString
        tbxYear.Text = ACC_YEAR.ToString
    End Sub
End Class
