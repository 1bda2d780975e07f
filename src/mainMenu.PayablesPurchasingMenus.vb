' Menu handlers on the main MDI form for the payables and purchasing screens, in two patterns.
' Form items create a new child form, attach it to this window through MdiParent, show it
' modelessly and then disable their own menu item. Report items build a fresh Hashtable of
' parameters, create a new report object and pass both, with a report code and the item's caption,
' to a ReportViewerForm child, leaving the item enabled. ACC_YEAR and ACC_MONTH, the shared
' accounting period, are read at click time to fill report parameters. The help item opens a PDF
' through Process.Start.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Partial Public Class mainMenu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each click builds a new APD02 instance rather than reusing one, so the form starts from its
    ''' constructor state every time.
    ''' </summary>
    Private Sub mnuAPD02_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAPD02.ItemClick
        Dim frm As New APD02
        ' Setting MdiParent makes the form a child inside this window. WinForms throws an
        ' ArgumentException here unless mainMenu is an MDI container.
        frm.MdiParent = Me
        ' Show is modeless and returns at once, so the handler finishes while the child stays
        ' open.
        frm.Show()
        ' The item is disabled only after Show succeeds, so a constructor or Show failure leaves
        ' it clickable. This handler never re-enables it, so the item stays greyed out until other
        ' code sets Enabled back to True.
        mnuAPD02.Enabled = False
    End Sub
    Private Sub mnuAPD03_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAPD03.ItemClick
        Dim frm As New APD03
        frm.MdiParent = Me
        frm.Show()
        mnuAPD03.Enabled = False
    End Sub

    Private Sub mnuAPD04_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAPD04.ItemClick
        Dim frm As New APD04
        frm.MdiParent = Me
        frm.Show()
        mnuAPD04.Enabled = False
    End Sub

    Private Sub mnuAPD05_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAPD05.ItemClick
        Dim frm As New APD05
        frm.MdiParent = Me
        frm.Show()
        mnuAPD05.Enabled = False
    End Sub

    ''' <summary>
    ''' The APP handlers repeat the create, attach, show and disable sequence, each disabling only
    ''' the item that was clicked.
    ''' </summary>
    Private Sub mnuAPP02_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAPP02.ItemClick
        Dim frm As New APP02
        frm.MdiParent = Me
        frm.Show()
        mnuAPP02.Enabled = False
    End Sub
    Private Sub mnuAPP03_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAPP03.ItemClick
        Dim frm As New APP03
        frm.MdiParent = Me
        frm.Show()
        mnuAPP03.Enabled = False
    End Sub
    Private Sub mnuAPP04_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAPP04.ItemClick
        Dim frm As New APP04
        frm.MdiParent = Me
        frm.Show()
        mnuAPP04.Enabled = False
    End Sub
    Private Sub mnuAPP05_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAPP05.ItemClick
        Dim frm As New APP05
        frm.MdiParent = Me
        frm.Show()
        mnuAPP05.Enabled = False
    End Sub

    Private Sub mnuAPP07_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAPP07.ItemClick
        Dim frm As New APP07
        frm.MdiParent = Me
        frm.Show()
        mnuAPP07.Enabled = False
    End Sub

    Private Sub mnuAPP11_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAPP11.ItemClick
        Dim frm As New APP11
        frm.MdiParent = Me
        frm.Show()
        mnuAPP11.Enabled = False
    End Sub

    Private Sub mnuAPP12_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAPP12.ItemClick
        Dim frm As New APP12
        frm.MdiParent = Me
        frm.Show()
        mnuAPP12.Enabled = False
    End Sub

    ''' <summary>
    ''' The variable name differs from the other handlers, but the steps and the disabling of
    ''' mnuBEGIN are the same.
    ''' </summary>
    Private Sub mnuBEGIN_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuBEGIN.ItemClick
        Dim frmBEGIN As New BEGIN
        frmBEGIN.MdiParent = Me
        frmBEGIN.Show()
        mnuBEGIN.Enabled = False

    End Sub

    ''' <summary>
    ''' Report handler pattern: a parameter table, a report object and a viewer child. The viewer
    ''' does not disable the menu item.
    ''' </summary>
    Private Sub mnuAPR03_1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAPR03_1.ItemClick
        ' The table stays empty for this report, so the viewer receives no parameter entries.
        Dim _ParamList As New Hashtable
        Dim _Report As New APR03_1_Report
        ' The first argument is a report code matching the handler's suffix. The last argument is
        ' the menu item's caption, so renaming the item's caption changes what is passed.
        Dim _View As New ReportViewerForm("APR03_1", _Report, _ParamList, mnuAPR03_1.Caption)
        _View.MdiParent = Me
        ' Because mnuAPR03_1 stays enabled, each further click opens another independent viewer
        ' with its own report instance.
        _View.Show()
    End Sub

    ''' <summary>
    ''' APR07 is the only report here whose parameter keys carry an "@" prefix.
    ''' </summary>
    Private Sub mnuAPR07_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAPR07.ItemClick
        Dim _ParamList As New Hashtable
        ' Hashtable keys are matched as written, so "@YEAR" and "YEAR" are different keys.
        ' Changing the spelling changes what the receiving code finds.
        _ParamList.Add("@YEAR", ACC_YEAR)
        _ParamList.Add("@MONTH", ACC_MONTH)
        Dim _Report As New APR07_Report
        Dim _View As New ReportViewerForm("APR07", _Report, _ParamList, mnuAPR07.Caption)
        _View.MdiParent = Me
        _View.Show()
    End Sub

    Private Sub mnuAPR16A_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAPR16A.ItemClick
        Dim _ParamList As New Hashtable
        Dim _Report As New APR16A_Report
        Dim _View As New ReportViewerForm("APR16A", _Report, _ParamList, mnuAPR16A.Caption)
        _View.MdiParent = Me
        _View.Show()
    End Sub

    Private Sub mnuAPR16B_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAPR16B.ItemClick
        Dim _ParamList As New Hashtable
        Dim _Report As New APR16B_Report
        Dim _View As New ReportViewerForm("APR16B", _Report, _ParamList, mnuAPR16B.Caption)
        _View.MdiParent = Me
        _View.Show()
    End Sub

    Private Sub mnuAPR17_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAPR17.ItemClick
        Dim _ParamList As New Hashtable
        Dim _Report As New APR17_Report
        Dim _View As New ReportViewerForm("APR17", _Report, _ParamList, mnuAPR17.Caption)
        _View.MdiParent = Me
        _View.Show()
    End Sub

    Private Sub mnuAPR26_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAPR26.ItemClick
        Dim _ParamList As New Hashtable
        Dim _Report As New APR26_Report
        Dim _View As New ReportViewerForm("APR26", _Report, _ParamList, mnuAPR26.Caption)
        _View.MdiParent = Me
        _View.Show()
    End Sub

    Private Sub mnuAPR27B_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAPR27B.ItemClick
        Dim _ParamList As New Hashtable
        Dim _Report As New APR27B_FORM_ALL_Report
        Dim _View As New ReportViewerForm("APR27B", _Report, _ParamList, mnuAPR27B.Caption)
        _View.MdiParent = Me
        _View.Show()
    End Sub

    ''' <summary>
    ''' YEAR and MONTH are copied from the shared period at the moment of the click. Changing the
    ''' period afterwards is not reflected in the Add calls already made.
    ''' </summary>
    Private Sub mnuAPR03_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAPR03.ItemClick
        Dim _ParamList As New Hashtable
        ' Hashtable.Add throws on a duplicate key. Each click creates a new table, so the two keys
        ' are added only once.
        _ParamList.Add("YEAR", ACC_YEAR)
        _ParamList.Add("MONTH", ACC_MONTH)
        Dim _Report As New APR03_Report
        Dim _View As New ReportViewerForm("APR03", _Report, _ParamList, mnuAPR03.Caption)
        _View.MdiParent = Me
        _View.Show()
    End Sub

    Private Sub mnuAPR04_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAPR04.ItemClick
        Dim _ParamList As New Hashtable
        _ParamList.Add("YEAR", ACC_YEAR)
        _ParamList.Add("MONTH", ACC_MONTH)
        Dim _Report As New APR04_Report
        Dim _View As New ReportViewerForm("APR04", _Report, _ParamList, mnuAPR04.Caption)
        _View.MdiParent = Me
        _View.Show()
    End Sub

    Private Sub mnuAPR05_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAPR05.ItemClick
        Dim _ParamList As New Hashtable
        _ParamList.Add("YEAR", ACC_YEAR)
        _ParamList.Add("MONTH", ACC_MONTH)
        Dim _Report As New APR05_Report
        Dim _View As New ReportViewerForm("APR05", _Report, _ParamList, mnuAPR05.Caption)
        _View.MdiParent = Me
        _View.Show()
    End Sub

    Private Sub mnuAPR06_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAPR06.ItemClick
        ' APR06 builds a single DATE string instead of separate YEAR and MONTH entries.
        Dim _ParamList As New Hashtable
        ' DATE is a two-digit day, then a two-digit month, then the year with no padding. The day
        ' comes from the system clock, capped at the last day of the period month, but the month and year come from the accounting period. For
        ' example, day 7 with ACC_MONTH 11 and ACC_YEAR 1234 gives "07111234". A year of fewer
        ' than four digits makes the string shorter.
        _ParamList.Add("DATE", Math.Min(Date.Now.Day, Date.DaysInMonth(ACC_YEAR, ACC_MONTH)).ToString("00") + ACC_MONTH.ToString("00") + ACC_YEAR.ToString)
        Dim _Report As New APR06_Report
        Dim _View As New ReportViewerForm("APR06", _Report, _ParamList, mnuAPR06.Caption)
        _View.MdiParent = Me
        _View.Show()
    End Sub

    Private Sub mnuAPR07B_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAPR07B.ItemClick
        Dim _ParamList As New Hashtable
        _ParamList.Add("YEAR", ACC_YEAR)
        _ParamList.Add("MONTH", ACC_MONTH)
        Dim _Report As New APR07B_Report
        Dim _View As New ReportViewerForm("APR07B", _Report, _ParamList, mnuAPR07B.Caption)
        _View.MdiParent = Me
        _View.Show()
    End Sub

    ''' <summary>
    ''' APR08 builds the same DATE string as APR06, from the same clock day and accounting period.
    ''' </summary>
    Private Sub mnuAPR08_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAPR08.ItemClick
        Dim _ParamList As New Hashtable
        ' Example of the cap: on the 31st of the month with ACC_MONTH 2 and ACC_YEAR 1234,
        ' DaysInMonth returns 28, giving "28021234". DaysInMonth throws
        ' ArgumentOutOfRangeException if ACC_MONTH is outside 1 to 12 or ACC_YEAR is outside 1 to
        ' 9999, so the click then fails before any report is created.
        _ParamList.Add("DATE", Math.Min(Date.Now.Day, Date.DaysInMonth(ACC_YEAR, ACC_MONTH)).ToString("00") + ACC_MONTH.ToString("00") + ACC_YEAR.ToString)
        Dim _Report As New APR08_Report
        Dim _View As New ReportViewerForm("APR08", _Report, _ParamList, mnuAPR08.Caption)
        _View.MdiParent = Me
        _View.Show()
    End Sub

    Private Sub mnuAPR08B_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAPR08B.ItemClick
        Dim _ParamList As New Hashtable
        _ParamList.Add("YEAR", ACC_YEAR)
        _ParamList.Add("MONTH", ACC_MONTH)
        Dim _Report As New APR08B_Report
        Dim _View As New ReportViewerForm("APR08B", _Report, _ParamList, mnuAPR08B.Caption)
        _View.MdiParent = Me
        _View.Show()
    End Sub

    Private Sub mnuAPR09_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAPR09.ItemClick
        Dim _ParamList As New Hashtable
        ' APR09 shares the DATE format with APR06 and APR08. A change to the format has to be made
        ' in each handler, because the expression is repeated, not shared.
        _ParamList.Add("DATE", Math.Min(Date.Now.Day, Date.DaysInMonth(ACC_YEAR, ACC_MONTH)).ToString("00") + ACC_MONTH.ToString("00") + ACC_YEAR.ToString)
        Dim _Report As New APR09_Report
        Dim _View As New ReportViewerForm("APR09", _Report, _ParamList, mnuAPR09.Caption)
        _View.MdiParent = Me
        _View.Show()
    End Sub

    Private Sub mnuAPR09A_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAPR09A.ItemClick
        Dim _ParamList As New Hashtable
        ' Same DATE expression again for APR09A. On the 15th with ACC_MONTH 4 and ACC_YEAR 1234,
        ' DaysInMonth gives 30, so the day stays 15 and the string is "15041234".
        _ParamList.Add("DATE", Math.Min(Date.Now.Day, Date.DaysInMonth(ACC_YEAR, ACC_MONTH)).ToString("00") + ACC_MONTH.ToString("00") + ACC_YEAR.ToString)
        Dim _Report As New APR09A_Report
        Dim _View As New ReportViewerForm("APR09A", _Report, _ParamList, mnuAPR09A.Caption)
        _View.MdiParent = Me
        _View.Show()
    End Sub

    ''' <summary>
    ''' Like APR03_1, APR16A, APR16B, APR17, APR26 and APR27B, this report is opened with an empty
    ''' parameter table.
    ''' </summary>
    Private Sub mnuAPR11_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAPR11.ItemClick
        Dim _ParamList As New Hashtable
        Dim _Report As New APR11_Report
        Dim _View As New ReportViewerForm("APR11", _Report, _ParamList, mnuAPR11.Caption)
        _View.MdiParent = Me
        _View.Show()
    End Sub

    Private Sub mnuAPR19_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAPR19.ItemClick
        Dim _ParamList As New Hashtable
        ' Visual Basic is case-insensitive, so the lowercase add calls the same Hashtable.Add as
        ' the other handlers.
        _ParamList.add("YEAR", ACC_YEAR)
        _ParamList.add("MONTH", ACC_MONTH)
        Dim _Report As New APR19_Report
        Dim _View As New ReportViewerForm("APR19", _Report, _ParamList, mnuAPR19.Caption)
        _View.MdiParent = Me
        _View.Show()
    End Sub

    ''' <summary>
    ''' The sender is typed System.Object here, which is the same type as Object in the other
    ''' handlers. The body follows the form pattern.
    ''' </summary>
    Private Sub mnuPAYTABLE_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPAYTABLE.ItemClick
        Dim frm As New PAYTABLE
        frm.MdiParent = Me
        frm.Show()
        mnuPAYTABLE.Enabled = False
    End Sub

    ''' <summary>
    ''' PERIOD is opened the same way. This handler only opens it and disables the item.
    ''' </summary>
    Private Sub mnuPERIOD_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPERIOD.ItemClick
        Dim frm As New PERIOD
        frm.MdiParent = Me
        frm.Show()
        mnuPERIOD.Enabled = False
    End Sub

    ''' <summary>
    ''' The PSD handlers follow the form pattern, one menu item per form type.
    ''' </summary>
    Private Sub mnuPSD00_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPSD00.ItemClick
        Dim frm As New PSD00
        frm.MdiParent = Me
        frm.Show()
        mnuPSD00.Enabled = False
    End Sub

    Private Sub mnuPSD01_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPSD01.ItemClick
        Dim frm As New PSD01
        frm.MdiParent = Me
        frm.Show()
        mnuPSD01.Enabled = False
    End Sub

    Private Sub mnuPSD02_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPSD02.ItemClick
        Dim frm As New PSD02
        frm.MdiParent = Me
        frm.Show()
        mnuPSD02.Enabled = False
    End Sub

    Private Sub mnuPSD03_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPSD03.ItemClick
        Dim frm As New PSD03
        frm.MdiParent = Me
        frm.Show()
        mnuPSD03.Enabled = False
    End Sub

    Private Sub mnuPSD04_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPSD04.ItemClick
        Dim frm As New PSD04
        frm.MdiParent = Me
        frm.Show()
        mnuPSD04.Enabled = False
    End Sub

    Private Sub mnuPSD05_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPSD05.ItemClick
        Dim frm As New PSD05
        frm.MdiParent = Me
        frm.Show()
        mnuPSD05.Enabled = False
    End Sub

    Private Sub mnuPSD06_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPSD06.ItemClick
        Dim frm As New PSD06
        frm.MdiParent = Me
        frm.Show()
        mnuPSD06.Enabled = False
    End Sub

    Private Sub mnuPSD08_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPSD08.ItemClick
        Dim frm As New PSD08
        frm.MdiParent = Me
        frm.Show()
        mnuPSD08.Enabled = False
    End Sub

    ''' <summary>
    ''' The PSF handlers use the same create, attach, show and disable steps.
    ''' </summary>
    Private Sub mnuPSF01_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPSF01.ItemClick
        Dim frm As New PSF01
        frm.MdiParent = Me
        frm.Show()
        mnuPSF01.Enabled = False
    End Sub

    Private Sub mnuPSF02_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPSF02.ItemClick
        Dim frm As New PSF02
        frm.MdiParent = Me
        frm.Show()
        mnuPSF02.Enabled = False
    End Sub

    Private Sub mnuPSF04_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPSF04.ItemClick
        Dim frm As New PSF04
        frm.MdiParent = Me
        frm.Show()
        mnuPSF04.Enabled = False
    End Sub

    Private Sub mnuPSF05_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPSF05.ItemClick
        Dim frm As New PSF05
        frm.MdiParent = Me
        frm.Show()
        mnuPSF05.Enabled = False
    End Sub

    Private Sub mnuPSF06_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPSF06.ItemClick
        Dim frm As New PSF06
        frm.MdiParent = Me
        frm.Show()
        mnuPSF06.Enabled = False
    End Sub

    ''' <summary>
    ''' The PSP handlers, with PSAP among them, follow the form pattern as well.
    ''' </summary>
    Private Sub mnuPSP01_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPSP01.ItemClick
        Dim frm As New PSP01
        frm.MdiParent = Me
        frm.Show()
        mnuPSP01.Enabled = False
    End Sub

    ''' <summary>
    ''' mnuPSAP is disabled after its form is shown, as with the other form items.
    ''' </summary>
    Private Sub mnuPSAP_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPSAP.ItemClick
        Dim frm As New PSAP
        frm.MdiParent = Me
        frm.Show()
        mnuPSAP.Enabled = False
    End Sub

    Private Sub mnuPSP02_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPSP02.ItemClick
        Dim frm As New PSP02
        frm.MdiParent = Me
        frm.Show()
        mnuPSP02.Enabled = False
    End Sub

    Private Sub mnuPSP03_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPSP03.ItemClick
        Dim frm As New PSP03
        frm.MdiParent = Me
        frm.Show()
        mnuPSP03.Enabled = False
    End Sub

    Private Sub mnuPSP04_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPSP04.ItemClick
        Dim frm As New PSP04
        frm.MdiParent = Me
        frm.Show()
        mnuPSP04.Enabled = False
    End Sub

    Private Sub mnuPSP05_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPSP05.ItemClick
        Dim frm As New PSP05
        frm.MdiParent = Me
        frm.Show()
        mnuPSP05.Enabled = False
    End Sub

    Private Sub mnuPSP07_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPSP07.ItemClick
        ' The form type created here is PSP_07, with an underscore, while the menu item is
        ' mnuPSP07. Renaming either must keep the two wired together.
        Dim frm As New PSP_07
        frm.MdiParent = Me
        frm.Show()
        mnuPSP07.Enabled = False
    End Sub

    Private Sub mnuPSP08_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPSP08.ItemClick
        Dim frm As New PSP08
        frm.MdiParent = Me
        frm.Show()
        mnuPSP08.Enabled = False
    End Sub

    ''' <summary>
    ''' Last of the PSP form handlers, with the same create, attach, show and disable steps.
    ''' </summary>
    Private Sub mnuPSP09_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPSP09.ItemClick
        Dim frm As New PSP09
        frm.MdiParent = Me
        frm.Show()
        mnuPSP09.Enabled = False
    End Sub

    ''' <summary>
    ''' The help item opens a document instead of a child form, and it is never disabled.
    ''' </summary>
    Private Sub mnuHelp_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuHelp.ItemClick
        Try
            ' Only a bare file name is given, so it is resolved relative to the process's current
            ' working directory, which need not be the executable's folder.
            System.Diagnostics.Process.Start("PURCHASE_DOC.pdf")
        Catch ex As Exception
            ' Any exception from Process.Start, such as a missing file, is shown as a message box
            ' with the exception text. The click then ends without crashing the application.
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
