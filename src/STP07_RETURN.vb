''' <summary>
''' The return slip (ใบคืนของ) that STP07 fills (its labels, and DataTable1 with the rows of the form's
''' DataTable4, whose columns it has) and previews with ShowPreviewDialog.
''' </summary>
Public Class STP07_RETURN
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Only the title gets its text here. The other seven labels start with no text.
    ''' </summary>
    Friend LblTitle As New DevExpress.XtraReports.UI.XRLabel With {.Text = "ใบคืนของ"}
    Friend LblHeader As New DevExpress.XtraReports.UI.XRLabel
    Friend LblDate As New DevExpress.XtraReports.UI.XRLabel
    Friend LblTime As New DevExpress.XtraReports.UI.XRLabel
    Friend LblPcode As New DevExpress.XtraReports.UI.XRLabel
    Friend LblPName As New DevExpress.XtraReports.UI.XRLabel
    Friend LblGCODE As New DevExpress.XtraReports.UI.XRLabel
    Friend LblGNAME As New DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Each report instance builds its own empty table here, so rows from one preview never carry
    ''' over into a new report.
    ''' </summary>
    Friend DataTable1 As New DataTable("Table1")

    ''' <summary>
    ''' Columns added without a type default to String, so dates, quantities and YEAR are held as
    ''' text. CURRENT_PRC is the only typed column.
    ''' </summary>
    Public Sub New()
        DataTable1.Columns.Add("REFNO")
        DataTable1.Columns.Add("STATUS")
        DataTable1.Columns.Add("WITHDRAW_DATE")
        DataTable1.Columns.Add("RETURN_DATE")
        DataTable1.Columns.Add("PCODE")
        DataTable1.Columns.Add("OBJECT_NO")
        DataTable1.Columns.Add("ISSUE_NO")
        DataTable1.Columns.Add("ISSUE_ACODE")
        DataTable1.Columns.Add("SEC_FLAG")
        ' A price that cannot convert to Decimal throws when it is assigned to a row, while DBNull
        ' is accepted.
        DataTable1.Columns.Add("CURRENT_PRC", GetType(Decimal))
        DataTable1.Columns.Add("OBJECT_NAME")
        DataTable1.Columns.Add("OBJECT_SIZE")
        DataTable1.Columns.Add("SERIAL_NO")
        DataTable1.Columns.Add("REMARK")
        DataTable1.Columns.Add("YEAR")
        ' RETURN_NO is the one column this slip has that the withdraw slip lacks. The other
        ' sixteen columns match that slip in name and order.
        DataTable1.Columns.Add("RETURN_NO")
        DataTable1.Columns.Add("REALDATE")
    End Sub
End Class
