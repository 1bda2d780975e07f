' Main-menu reports: ReportViewerForm and its ReportViewer lay out the report's parameters from the
' menu's defaults and show the report through the Crystal Reports stand-in.
Public Class ReportTests
    ''' <summary>What the report viewer shows: the text of the stand-in viewer's summary box.</summary>
    Private Shared Function Shown(ByVal form As ReportViewerForm) As String
        Dim viewer = form.ReportViewer1.ReportViewerMini1.CrystalReportViewer1
        Return String.Join(vbLf, viewer.Controls.OfType(Of TextBox)().Select(Function(t) t.Text))
    End Function

    Private Shared Function Editor(ByVal form As ReportViewerForm, ByVal name As String) As DevExpress.XtraEditors.TextEdit
        Return form.ReportViewer1.PnlParameter.Controls.OfType(Of DevExpress.XtraEditors.TextEdit)().Single(Function(t) t.Name = "Tbx" & name)
    End Function

    <Fact>
    Public Sub MenuReportShowsItsParametersFromTheMenuDefaults()
        Dim main = App.Main()
        Dim form = App.Open(Of ReportViewerForm)(main.mnuSTR04)
        UI.Run(Sub()
                   Try
                       Assert.Equal(ACC_YEAR.ToString, Editor(form, "YEAR").Text)
                       form.ReportViewer1.BtnView.PerformClick()
                       Dim text = Shown(form)
                       Assert.Contains("STR04_Report.rpt", text)
                       Assert.Contains("YEAR = " & ACC_YEAR, text)
                       Assert.Contains("database EVREREX", text)
                   Finally
                       form.Close()
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub EmptyParameterIsRefusedAndEnteredValuesAreShown()
        Dim main = App.Main()
        Dim form = App.Open(Of ReportViewerForm)(main.mnuAPR09)
        UI.ClearSaid()
        UI.Run(Sub()
                   Try
                       form.ReportViewer1.BtnView.PerformClick()
                       Assert.Contains("VCODE_FROM", UI.LastSaid())
                       Assert.DoesNotContain("APR09_Report.rpt", Shown(form))
                       Editor(form, "VCODE_FROM").Text = "V001"
                       Editor(form, "VCODE_TO").Text = "V999"
                       form.ReportViewer1.BtnView.PerformClick()
                       Assert.Contains("VCODE_TO = V999", Shown(form))
                   Finally
                       form.Close()
                   End Try
               End Sub)
    End Sub
End Class
