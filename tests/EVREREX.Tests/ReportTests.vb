' Main-menu reports: ReportViewerForm and its ReportViewer lay out the report's parameters from the
' menu's defaults and show the report through the Crystal Reports stand-in.
Public Class ReportTests
    ''' <summary>What the report viewer shows: the text of the stand-in viewer's summary box.</summary>
    Private Shared Function Shown(ByVal form As ReportViewerForm) As String
        ' The viewer text is read from the CrystalReportViewer1 nested inside ReportViewerMini1.
        ' Every TextBox it holds is joined with line feeds, so a fragment can be found whichever
        ' box it sits in. A viewer with no TextBox gives the empty string, and every Contains
        ' check then fails.
        Dim viewer = form.ReportViewer1.ReportViewerMini1.CrystalReportViewer1
        Return String.Join(vbLf, viewer.Controls.OfType(Of TextBox)().Select(Function(t) t.Text))
    End Function

    Private Shared Function Editor(ByVal form As ReportViewerForm, ByVal name As String) As DevExpress.XtraEditors.TextEdit
        ' Parameter editors are found by the name "Tbx" plus the parameter name, so "YEAR" looks
        ' for TbxYEAR. Single throws when no editor or more than one editor has that name, so a
        ' missing or doubled parameter fails the test at this call.
        Return form.ReportViewer1.PnlParameter.Controls.OfType(Of DevExpress.XtraEditors.TextEdit)().Single(Function(t) t.Name = "Tbx" & name)
    End Function

    <Fact>
    Public Sub MenuReportShowsItsParametersFromTheMenuDefaults()
        Dim main = App.Main()
        ' The form is opened through the menu item itself, so the values it starts with come from
        ' that item and not from this test.
        Dim form = App.Open(Of ReportViewerForm)(main.mnuSTR04)
        UI.Run(Sub()
                   Try
                       ' The YEAR box is checked before View is clicked, because the click runs
                       ' the report with whatever the boxes hold at that moment.
                       Assert.Equal(ACC_YEAR.ToString, Editor(form, "YEAR").Text)
                       form.ReportViewer1.BtnView.PerformClick()
                       Dim text = Shown(form)
                       ' The shown text names the .rpt file, each parameter as "NAME = value", and
                       ' the database. With ACC_YEAR at 2024, for example, the text holds "YEAR =
                       ' 2024".
                       Assert.Contains("STR04_Report.rpt", text)
                       Assert.Contains("YEAR = " & ACC_YEAR, text)
                       Assert.Contains("database EVREREX", text)
                   Finally
                       ' The form is closed in Finally so that a failed assertion still frees it
                       ' before the same variable is used for the APR19 form.
                       form.Close()
                   End Try
               End Sub)
        ' APR19 offers the menu's YEAR and MONTH; a year typed over the default reaches the report.
        form = App.Open(Of ReportViewerForm)(main.mnuAPR19)
        UI.Run(Sub()
                   Try
                       Assert.Equal(ACC_MONTH.ToString, Editor(form, "MONTH").Text)
                       ' Only YEAR is typed over, with 2020, and MONTH keeps its default. The two
                       ' checks that follow show that a typed value and a default reach the same
                       ' report run.
                       Editor(form, "YEAR").Text = "2020"
                       form.ReportViewer1.BtnView.PerformClick()
                       Assert.Contains("YEAR = 2020", Shown(form))
                       ' Shown is called again and reads the viewer as it is now, so both
                       ' parameters are checked against the one run made by the click above.
                       Assert.Contains("MONTH = " & ACC_MONTH, Shown(form))
                   Finally
                       form.Close()
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub EmptyParameterIsRefusedAndEnteredValuesAreShown()
        Dim main = App.Main()
        Dim form = App.Open(Of ReportViewerForm)(main.mnuAPR09)
        ' Earlier messages are cleared so that LastSaid reports only what this test's first click
        ' said.
        UI.ClearSaid()
        UI.Run(Sub()
                   Try
                       ' Both VCODE boxes are still empty here. The message must name VCODE_FROM,
                       ' and no report file may appear in the viewer.
                       form.ReportViewer1.BtnView.PerformClick()
                       Assert.Contains("VCODE_FROM", UI.LastSaid())
                       Assert.DoesNotContain("APR09_Report.rpt", Shown(form))
                       ' Both ends of the range are filled before the second click. Only VCODE_TO
                       ' is checked afterwards, and V999 shows that a typed value reaches the
                       ' report.
                       Editor(form, "VCODE_FROM").Text = "V001"
                       Editor(form, "VCODE_TO").Text = "V999"
                       form.ReportViewer1.BtnView.PerformClick()
                       Assert.Contains("VCODE_TO = V999", Shown(form))
                   Finally
                       form.Close()
                   End Try
               End Sub)
    End Sub

    ''' <summary>Every visible report item of the main menu opens its own report, which shows once its
    ''' parameters are filled.</summary>
    <Theory>
    <InlineData("mnuAPR03", "APR03_Report")>
    <InlineData("mnuAPR03_1", "APR03_1_Report")>
    <InlineData("mnuAPR04", "APR04_Report")>
    <InlineData("mnuAPR05", "APR05_Report")>
    <InlineData("mnuAPR06", "APR06_Report")>
    <InlineData("mnuAPR07", "APR07_Report")>
    <InlineData("mnuAPR07B", "APR07B_Report")>
    <InlineData("mnuAPR08", "APR08_Report")>
    <InlineData("mnuAPR08B", "APR08B_Report")>
    <InlineData("mnuAPR09", "APR09_Report")>
    <InlineData("mnuAPR09A", "APR09A_Report")>
    <InlineData("mnuAPR11", "APR11_Report")>
    <InlineData("mnuAPR16A", "APR16A_Report")>
    <InlineData("mnuAPR16B", "APR16B_Report")>
    <InlineData("mnuAPR17", "APR17_Report")>
    <InlineData("mnuAPR19", "APR19_Report")>
    <InlineData("mnuAPR26", "APR26_Report")>
    <InlineData("mnuAPR27B", "APR27B_FORM_ALL_Report")>
    <InlineData("mnuPSR02", "PSR02_Report")>
    <InlineData("mnuPSR03", "PSR03_Report")>
    <InlineData("mnuPSR11", "PSR11_Report")>
    <InlineData("mnuPSR12", "PSR12_Report")>
    <InlineData("mnuPSR12B", "PSR12B_Report")>
    <InlineData("mnuPSR13", "PSR13_Report")>
    <InlineData("mnuPSR14A", "PSR14A_Report")>
    <InlineData("mnuPSR14B", "PSR14B_Report")>
    <InlineData("mnuPSR14C", "PSR14C_Report")>
    <InlineData("mnuPSR14D", "PSR14D_Report")>
    <InlineData("mnuPSR15", "PSR15_Report")>
    <InlineData("mnuPSR16", "PSR16_Report")>
    <InlineData("mnuPSR17", "PSR17_Report")>
    <InlineData("mnuPSR18", "PSR18_Report")>
    <InlineData("mnuPSR19", "PSR19_Report")>
    <InlineData("mnuPSR20A", "PSR20_Report")>
    <InlineData("mnuPSR22", "PSR22_Report")>
    <InlineData("mnuPSR24", "PSR24_Report")>
    <InlineData("mnuPSR26", "PSR26_Report")>
    <InlineData("mnuPSR27", "PSR27_Report")>
    <InlineData("mnuPSR28", "PSR28_Report")>
    <InlineData("mnuPSR28A", "PSR28A_Report")>
    <InlineData("mnuPSR28B", "PSR28B_Report")>
    <InlineData("mnuRER04", "RER04_Report")>
    <InlineData("mnuSTICKER1", "Sticker_Report")>
    <InlineData("mnuSTR01", "STR01_Report")>
    <InlineData("mnuSTR01A", "STR01A_Report")>
    <InlineData("mnuSTR01B", "STR01B_Report")>
    <InlineData("mnuSTR02", "STR02_Report")>
    <InlineData("mnuSTR03X", "STR03X_Report")>
    <InlineData("mnuSTR04", "STR04_Report")>
    <InlineData("mnuSTR07", "STR07_Report")>
    <InlineData("mnuSTR08", "STR08_Report")>
    <InlineData("mnuSTR09", "STR09_Report")>
    <InlineData("mnuSTR09_1", "STR09_1_Report")>
    <InlineData("mnuSTR11", "STR11_Report")>
    <InlineData("mnuSTR12", "STR12_Report")>
    <InlineData("mnuSTR13", "STR13_Report")>
    <InlineData("mnuSTR14", "STR14_Report")>
    <InlineData("mnuSTR15", "STR15_Report")>
    <InlineData("mnuSTR16", "STR16_Report")>
    <InlineData("mnuSTR20", "STR20_Report")>
    <InlineData("mnuSTR22", "STR22_Report")>
    <InlineData("mnuSTR22C", "STR22C_Report")>
    <InlineData("mnuSTR23", "STR23_Report")>
    <InlineData("mnuSTR25", "STR25_Report")>
    <InlineData("mnuSTR25A", "STR25A_Report")>
    <InlineData("mnuSTR26", "STR26_Report")>
    <InlineData("mnuSTR27", "STR27_Report")>
    <InlineData("mnuSTR31", "STR31_Report")>
    <InlineData("mnuSTR34", "STR34_Report")>
    <InlineData("mnuSTR35", "STR35_Report")>
    <InlineData("mnuSTR36", "STR36_Report")>
    <InlineData("mnuSTR38", "STR38_Report")>
    <InlineData("mnuSTR41", "STR41_Report")>
    <InlineData("mnuSTR50", "STR50_Report")>
    <InlineData("mnuSTR51", "STR51_Report")>
    <InlineData("mnuSTR53", "STR53_Report")>
    <InlineData("mnuSTR54", "STR54_Report")>
    Public Sub ReportItemShowsItsReport(ByVal item As String, ByVal report As String)
        Dim main = App.Main()
        ' The item is looked up by its name string with Public, NonPublic and Instance flags. If
        ' no property has that name, GetProperty returns Nothing and GetValue throws, so a
        ' misspelt InlineData row fails in this call.
        Dim menuItem = CType(GetType(mainMenu).GetProperty(item, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance).GetValue(main), DevExpress.XtraBars.BarItem)
        Dim form = App.Open(Of ReportViewerForm)(menuItem)
        UI.Run(Sub()
                   Try
                       ' Every empty editor gets "1", and boxes with a default keep it. Otherwise
                       ' a report with a required parameter would be refused, as the VCODE test
                       ' shows, and its file name would never appear.
                       For Each t In form.ReportViewer1.PnlParameter.Controls.OfType(Of DevExpress.XtraEditors.TextEdit)()
                           If t.Text = "" Then t.Text = "1"
                       Next
                       form.ReportViewer1.BtnView.PerformClick()
                       ' The report name does not always follow the menu item. For example,
                       ' mnuPSR20A shows PSR20_Report, mnuSTICKER1 shows Sticker_Report, and
                       ' mnuAPR27B shows APR27B_FORM_ALL_Report.
                       Assert.Contains("Report: " & report & ".rpt", Shown(form))
                   Finally
                       form.Close()
                   End Try
               End Sub)
    End Sub
End Class
