' Opens the store module's screens as child windows inside this MDI main window, one handler per
' DevExpress bar item, each running on that item's ItemClick. Report items follow one pattern:
' build a fresh report object, then pass it with a code string, an empty Hashtable and the item's
' caption to a new ReportViewerForm. Other items construct their own form directly and then
' disable the menu item that opened it. Beyond the new child, the handlers touch only this form,
' used as MdiParent, and the Enabled flag of the clicked item. STP03 and STP14 first ask the user
' through msgQA and open their form only on a Yes answer.
Partial Public Class mainMenu
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Report pattern, repeated by the STR handlers below. Every click creates its own Hashtable,
    ''' report and viewer, so no parameters or report state carry over from one viewer to the next.
    ''' </summary>
    Private Sub mnuSTR13_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTR13.ItemClick
        ' objp is created empty and nothing is added to it, so the viewer receives no parameter
        ' entries from this handler.
        Dim objp As New Hashtable
        Dim report = New STR13_Report()
        ' The first argument repeats the report's code, here "STR13", and the fourth is the item's
        ' current Caption, read at click time. Renaming the menu item therefore changes the text
        ' handed to the viewer without touching this code.
        Dim f = New ReportViewerForm("STR13", report, objp, mnuSTR13.Caption)
        ' MdiParent must be assigned before Show so the viewer opens inside this window, not as a
        ' separate top-level window. WinForms throws ArgumentException on this assignment if this
        ' form is not an MDI container.
        f.MdiParent = Me
        ' Unlike the form-opening handlers further down, report handlers leave the menu item
        ' enabled, so each further click opens another independent viewer.
        f.Show()

    End Sub

    ''' <summary>
    ''' When copying a report handler, change the report class, the code string and the caption's
    ''' menu item together. Otherwise the viewer gets a code that does not match the report object
    ''' it was given.
    ''' </summary>
    Private Sub mnuSTR14_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTR14.ItemClick
        Dim objp As New Hashtable
        Dim report = New STR14_Report()
        Dim f = New ReportViewerForm("STR14", report, objp, mnuSTR14.Caption)
        f.MdiParent = Me
        f.Show()

    End Sub
    Private Sub mnuSTR15_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTR15.ItemClick
        Dim objp As New Hashtable
        Dim report = New STR15_Report()
        Dim f = New ReportViewerForm("STR15", report, objp, mnuSTR15.Caption)
        f.MdiParent = Me
        f.Show()

    End Sub

    Private Sub mnuSTR16_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTR16.ItemClick
        Dim objp As New Hashtable
        Dim report = New STR16_Report()
        Dim f = New ReportViewerForm("STR16", report, objp, mnuSTR16.Caption)
        f.MdiParent = Me
        f.Show()

    End Sub

    Private Sub mnuSTR17_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTR17.ItemClick
        Dim objp As New Hashtable
        Dim report = New STR17_Report()
        Dim f = New ReportViewerForm("STR17", report, objp, mnuSTR17.Caption)
        f.MdiParent = Me
        f.Show()

    End Sub

    ''' <summary>
    ''' Because STR18_Report is constructed here on every click, two open STR18 viewers never share
    ''' one report instance.
    ''' </summary>
    Private Sub mnuSTR18_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTR18.ItemClick
        Dim objp As New Hashtable
        Dim report = New STR18_Report()
        Dim f = New ReportViewerForm("STR18", report, objp, mnuSTR18.Caption)
        f.MdiParent = Me
        f.Show()

    End Sub

    Private Sub mnuSTR19_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTR19.ItemClick
        Dim objp As New Hashtable
        Dim report = New STR19_Report()
        Dim f = New ReportViewerForm("STR19", report, objp, mnuSTR19.Caption)
        f.MdiParent = Me
        f.Show()

    End Sub

    Private Sub mnuSTR20_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTR20.ItemClick
        Dim objp As New Hashtable
        Dim report = New STR20_Report()
        Dim f = New ReportViewerForm("STR20", report, objp, mnuSTR20.Caption)
        f.MdiParent = Me
        f.Show()

    End Sub

    ''' <summary>
    ''' STR21 breaks the run of report handlers. It constructs its own STR21 form instead of going
    ''' through ReportViewerForm, so it follows the single-instance rule of the form-opening
    ''' handlers.
    ''' </summary>
    Private Sub mnuSTR21_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTR21.ItemClick
        Dim F As STR21 = New STR21
        F.MdiParent = Me
        F.Show()
        ' Disabling comes only after Show returns, so if the constructor or Show throws, the item
        ' stays enabled and can be tried again. While disabled the item can't be clicked, which
        ' keeps a second STR21 window from opening; this class never sets Enabled back to True.
        mnuSTR21.Enabled = False
    End Sub

    Private Sub mnuSTR22_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTR22.ItemClick
        Dim objp As New Hashtable
        Dim report = New STR22_Report()
        Dim f = New ReportViewerForm("STR22", report, objp, mnuSTR22.Caption)
        f.MdiParent = Me
        f.Show()

    End Sub

    Private Sub mnuSTR23_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTR23.ItemClick
        Dim objp As New Hashtable
        Dim report = New STR23_Report()
        Dim f = New ReportViewerForm("STR23", report, objp, mnuSTR23.Caption)
        f.MdiParent = Me
        f.Show()

    End Sub

    Private Sub mnuSTR24_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTR24.ItemClick

        Dim objp As New Hashtable
        Dim report = New STR24_Report()
        Dim f = New ReportViewerForm("STR24", report, objp, mnuSTR24.Caption)
        f.MdiParent = Me
        f.Show()

    End Sub

    Private Sub mnuSTR25_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTR25.ItemClick
        Dim objp As New Hashtable
        Dim report = New STR25_Report()
        Dim f = New ReportViewerForm("STR25", report, objp, mnuSTR25.Caption)
        f.MdiParent = Me
        f.Show()
    End Sub

    ''' <summary>
    ''' The code string keeps the letter suffix exactly as in the class name, STR25A_Report with
    ''' "STR25A", so it stays distinct from the plain STR25 report above.
    ''' </summary>
    Private Sub mnuSTR25A_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTR25A.ItemClick
        Dim objp As New Hashtable
        Dim report = New STR25A_Report()
        Dim f = New ReportViewerForm("STR25A", report, objp, mnuSTR25A.Caption)
        f.MdiParent = Me
        f.Show()
    End Sub

    Private Sub mnuSTR26_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTR26.ItemClick
        Dim objp As New Hashtable
        Dim report = New STR26_Report()
        Dim f = New ReportViewerForm("STR26", report, objp, mnuSTR26.Caption)
        f.MdiParent = Me
        f.Show()
    End Sub

    Private Sub mnuSTR27_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTR27.ItemClick
        Dim objp As New Hashtable
        Dim report = New STR27_Report()
        Dim f = New ReportViewerForm("STR27", report, objp, mnuSTR27.Caption)
        f.MdiParent = Me
        f.Show()
    End Sub

    ''' <summary>
    ''' This is a separate menu item from mnuSTR27 with its own report class and code, "STR27B".
    ''' Opening one has no effect on the other.
    ''' </summary>
    Private Sub mnuSTR27B_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTR27B.ItemClick
        Dim objp As New Hashtable
        Dim report = New STR27B_Report()
        Dim f = New ReportViewerForm("STR27B", report, objp, mnuSTR27B.Caption)
        f.MdiParent = Me
        f.Show()
    End Sub

    Private Sub mnuSTR28_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTR28.ItemClick

        Dim objp As New Hashtable
        Dim report = New STR28_Report()
        Dim f = New ReportViewerForm("STR28", report, objp, mnuSTR28.Caption)
        f.MdiParent = Me
        f.Show()
    End Sub



    ''' <summary>
    ''' The STR report codes jump from STR28 to STR31 here. STR29 is handled further down as its own
    ''' form, not through the report viewer.
    ''' </summary>
    Private Sub mnuSTR31_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTR31.ItemClick
        Dim objp As New Hashtable
        Dim report = New STR31_Report()
        Dim f = New ReportViewerForm("STR31", report, objp, mnuSTR31.Caption)
        f.MdiParent = Me
        f.Show()
    End Sub

    Private Sub mnuSTR32_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTR32.ItemClick
        Dim objp As New Hashtable
        Dim report = New STR32_Report()
        Dim f = New ReportViewerForm("STR32", report, objp, mnuSTR32.Caption)
        f.MdiParent = Me
        f.Show()
    End Sub

    Private Sub mnuSTR33_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTR33.ItemClick
        Dim objp As New Hashtable
        Dim report = New STR33_Report()
        Dim f = New ReportViewerForm("STR33", report, objp, mnuSTR33.Caption)
        f.MdiParent = Me
        f.Show()
    End Sub

    Private Sub mnuSTR34_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTR34.ItemClick
        Dim objp As New Hashtable
        Dim report = New STR34_Report()
        Dim f = New ReportViewerForm("STR34", report, objp, mnuSTR34.Caption)
        f.MdiParent = Me
        f.Show()
    End Sub

    Private Sub mnuSTR36_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTR36.ItemClick
        Dim objp As New Hashtable
        Dim report = New STR36_Report()
        Dim f = New ReportViewerForm("STR36", report, objp, mnuSTR36.Caption)
        f.MdiParent = Me
        f.Show()
    End Sub

    Private Sub mnuSTR38_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTR38.ItemClick
        Dim objp As New Hashtable
        Dim report = New STR38_Report()
        Dim f = New ReportViewerForm("STR38", report, objp, mnuSTR38.Caption)
        f.MdiParent = Me
        f.Show()
    End Sub

    Private Sub mnuSTR39_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTR39.ItemClick
        Dim objp As New Hashtable
        Dim report = New STR39_Report()
        Dim f = New ReportViewerForm("STR39", report, objp, mnuSTR39.Caption)
        f.MdiParent = Me
        f.Show()
    End Sub

    Private Sub mnuSTR40_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTR40.ItemClick
        Dim objp As New Hashtable
        Dim report = New STR40_Report()
        Dim f = New ReportViewerForm("STR40", report, objp, mnuSTR40.Caption)
        f.MdiParent = Me
        f.Show()
    End Sub

    Private Sub mnuSTR41_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTR41.ItemClick
        Dim objp As New Hashtable
        Dim report = New STR41_Report()
        Dim f = New ReportViewerForm("STR41", report, objp, mnuSTR41.Caption)
        f.MdiParent = Me
        f.Show()
    End Sub

    ''' <summary>
    ''' The STR50 to STR54 handlers differ only in class, code and menu item. Any change to the
    ''' viewer's constructor arguments has to be repeated in each of them and in every other report
    ''' handler above.
    ''' </summary>
    Private Sub mnuSTR50_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTR50.ItemClick
        Dim objp As New Hashtable
        Dim report = New STR50_Report()
        Dim f = New ReportViewerForm("STR50", report, objp, mnuSTR50.Caption)
        f.MdiParent = Me
        f.Show()
    End Sub

    Private Sub mnuSTR51_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTR51.ItemClick
        Dim objp As New Hashtable
        Dim report = New STR51_Report()
        Dim f = New ReportViewerForm("STR51", report, objp, mnuSTR51.Caption)
        f.MdiParent = Me
        f.Show()
    End Sub

    Private Sub mnuSTR52_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTR52.ItemClick
        Dim objp As New Hashtable
        Dim report = New STR52_Report()
        Dim f = New ReportViewerForm("STR52", report, objp, mnuSTR52.Caption)
        f.MdiParent = Me
        f.Show()
    End Sub

    Private Sub mnuSTR53_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTR53.ItemClick
        Dim objp As New Hashtable
        Dim report = New STR53_Report()
        Dim f = New ReportViewerForm("STR53", report, objp, mnuSTR53.Caption)
        f.MdiParent = Me
        f.Show()
    End Sub

    Private Sub mnuSTR54_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTR54.ItemClick
        Dim objp As New Hashtable
        Dim report = New STR54_Report()
        Dim f = New ReportViewerForm("STR54", report, objp, mnuSTR54.Caption)
        f.MdiParent = Me
        f.Show()
    End Sub

    ''' <summary>
    ''' First of the form-opening handlers outside the STR reports. The form is created with its
    ''' parameterless constructor and shown as an MDI child. Its menu item is then disabled, so only
    ''' one CHG_MY window can be opened from this item at a time.
    ''' </summary>
    Private Sub mnuCHG_MY_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCHG_MY.ItemClick
        Dim F As CHG_MY = New CHG_MY
        F.MdiParent = Me
        F.Show()
        mnuCHG_MY.Enabled = False
    End Sub


    Private Sub mnuCOP01_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCOP01.ItemClick
        Dim F As COP01 = New COP01
        F.MdiParent = Me
        F.Show()
        mnuCOP01.Enabled = False
    End Sub


    ''' <summary>
    ''' COST, COST01, COST02, COST10 and COSTX each have their own menu item and are disabled
    ''' independently. Opening one leaves the others clickable.
    ''' </summary>
    Private Sub mnuCOST_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCOST.ItemClick
        Dim F As COST = New COST
        F.MdiParent = Me
        F.Show()
        mnuCOST.Enabled = False
    End Sub

    Private Sub mnuCOST01_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCOST01.ItemClick
        Dim F As COST01 = New COST01
        F.MdiParent = Me
        F.Show()
        mnuCOST01.Enabled = False
    End Sub
    Private Sub mnuCOST02_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCOST02.ItemClick
        Dim F As COST02 = New COST02
        F.MdiParent = Me
        F.Show()
        mnuCOST02.Enabled = False
    End Sub

    Private Sub mnuCOST10_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCOST10.ItemClick
        Dim F As COST10 = New COST10
        F.MdiParent = Me
        F.Show()
        mnuCOST10.Enabled = False

    End Sub
    Private Sub mnuCOSTX_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCOSTX.ItemClick
        Dim F As COSTX = New COSTX
        F.MdiParent = Me
        F.Show()
        mnuCOSTX.Enabled = False

    End Sub

    ''' <summary>
    ''' INIT opens straight away on a click, with no confirmation prompt, unlike STP03 and STP14
    ''' below.
    ''' </summary>
    Private Sub mnuINIT_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuINIT.ItemClick
        Dim F As INIT = New INIT
        F.MdiParent = Me
        F.Show()
        mnuINIT.Enabled = False
    End Sub

    ''' <summary>
    ''' STD00 through STD19 share the form pattern exactly. The class created and the item disabled
    ''' must name the same entry, or a click would lock a different menu item than the one whose
    ''' form is open.
    ''' </summary>
    Private Sub mnuSTD00_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTD00.ItemClick
        Dim F As STD00 = New STD00
        F.MdiParent = Me
        F.Show()
        mnuSTD00.Enabled = False
    End Sub
    Private Sub mnuPSF03_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPSF03.ItemClick
        Dim F As PSF03 = New PSF03
        F.MdiParent = Me
        F.Show()
        mnuPSF03.Enabled = False
    End Sub

    Private Sub mnuSTD01_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTD01.ItemClick
        Dim F As STD01 = New STD01
        F.MdiParent = Me
        F.Show()
        mnuSTD01.Enabled = False
    End Sub

    Private Sub mnuSTD01A_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTD01A.ItemClick
        Dim F As STD01A = New STD01A
        F.MdiParent = Me
        F.Show()
        mnuSTD01A.Enabled = False
    End Sub

    Private Sub mnuSTD02_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTD02.ItemClick
        Dim F As STD02 = New STD02
        F.MdiParent = Me
        F.Show()
        mnuSTD02.Enabled = False
    End Sub

    Private Sub mnuSTD03_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTD03.ItemClick
        Dim F As STD03 = New STD03
        F.MdiParent = Me
        F.Show()
        mnuSTD03.Enabled = False
    End Sub

    Private Sub mnuSTD04_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTD04.ItemClick
        Dim F As STD04 = New STD04
        F.MdiParent = Me
        F.Show()
        mnuSTD04.Enabled = False
    End Sub

    Private Sub mnuSTD05_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTD05.ItemClick
        Dim F As STD05 = New STD05
        F.MdiParent = Me
        F.Show()
        mnuSTD05.Enabled = False
    End Sub

    Private Sub mnuSTD06_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTD06.ItemClick
        Dim F As STD06 = New STD06
        F.MdiParent = Me
        F.Show()
        mnuSTD06.Enabled = False
    End Sub

    Private Sub mnuSTD07_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTD07.ItemClick
        Dim F As STD07 = New STD07
        F.MdiParent = Me
        F.Show()
        mnuSTD07.Enabled = False
    End Sub

    Private Sub mnuSTD08_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTD08.ItemClick
        Dim F As STD08 = New STD08
        F.MdiParent = Me
        F.Show()
        mnuSTD08.Enabled = False
    End Sub

    Private Sub mnuSTD09_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTD09.ItemClick
        Dim F As STD09 = New STD09
        F.MdiParent = Me
        F.Show()
        mnuSTD09.Enabled = False
    End Sub

    Private Sub mnuSTD10_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTD10.ItemClick
        Dim F As STD10 = New STD10
        F.MdiParent = Me
        F.Show()
        mnuSTD10.Enabled = False
    End Sub

    Private Sub mnuSTD11_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTD11.ItemClick
        Dim F As STD11 = New STD11
        F.MdiParent = Me
        F.Show()
        mnuSTD11.Enabled = False
    End Sub
    Private Sub mnuSTD12_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTD12.ItemClick
        Dim F As STD12 = New STD12
        F.MdiParent = Me
        F.Show()
        mnuSTD12.Enabled = False
    End Sub
    Private Sub mnuSTD13_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTD13.ItemClick
        Dim F As STD13 = New STD13
        F.MdiParent = Me
        F.Show()
        mnuSTD13.Enabled = False

    End Sub
    ''' <summary>
    ''' STD13X is a separate form and menu item from STD13. Disabling one leaves the other usable,
    ''' so both windows can be open at once.
    ''' </summary>
    Private Sub mnuSTD13X_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTD13X.ItemClick
        Dim F As STD13X = New STD13X
        F.MdiParent = Me
        F.Show()
        mnuSTD13X.Enabled = False

    End Sub

    Private Sub mnuSTD14_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTD14.ItemClick
        Dim F As STD14 = New STD14
        F.MdiParent = Me
        F.Show()
        mnuSTD14.Enabled = False

    End Sub
    Private Sub mnuSTD15_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTD15.ItemClick
        Dim F As STD15 = New STD15
        F.MdiParent = Me
        F.Show()
        mnuSTD15.Enabled = False

    End Sub

    Private Sub mnuSTD16_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTD16.ItemClick
        Dim F As STD16 = New STD16
        F.MdiParent = Me
        F.Show()
        mnuSTD16.Enabled = False

    End Sub

    Private Sub mnuSTD17_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTD17.ItemClick
        Dim F As STD17 = New STD17
        F.MdiParent = Me
        F.Show()
        mnuSTD17.Enabled = False

    End Sub
    Private Sub mnuSTD18_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTD18.ItemClick
        Dim F As STD18 = New STD18
        F.MdiParent = Me
        F.Show()
        mnuSTD18.Enabled = False

    End Sub
    Private Sub mnuSTD19_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTD19.ItemClick
        Dim F As STD19 = New STD19
        F.MdiParent = Me
        F.Show()
        mnuSTD19.Enabled = False

    End Sub

    ''' <summary>
    ''' Start of the STP handlers. Most open directly, but STP03 and STP14 are gated by a
    ''' confirmation question.
    ''' </summary>
    Private Sub mnuSTP01_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTP01.ItemClick
        Dim F As STP01 = New STP01
        F.MdiParent = Me
        F.Show()
        mnuSTP01.Enabled = False

    End Sub
    Private Sub mnuSTP02_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTP02.ItemClick
        Dim F As STP02 = New STP02
        F.MdiParent = Me
        F.Show()
        mnuSTP02.Enabled = False

    End Sub

    ''' <summary>
    ''' msgQA's result is compared with DialogResult.Yes, and only Yes continues. Any other result
    ''' returns without creating STP03 and leaves the item enabled, so the user can come back once
    ''' the prerequisites are done.
    ''' </summary>
    Private Sub mnuSTP03_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTP03.ItemClick
        ' The Thai prompt asks the user to confirm two things: goods-received data has already
        ' been entered, and general-ledger account codes have been assigned and checked. It says
        ' to close the screen if either is not done, and otherwise to go on and enter the
        ' receiving date.
        If msgQA("ก่อนจะทำงานโปรแกรมนี้ได้นั้นควรพิจารณา 2 ข้อคือ " & vbCrLf & _
          "1) ได้กรอกข้อมูลรับของ จากส่วนการรับของเรียบร้อยแล้ว " & vbCrLf & _
          "2) ได้ลงรหัสบัญชีแยกประเภท และตรวจเรียบร้อยแล้ว " & vbCrLf & _
          "เมื่อตรวจแล้วว่ายังปฎิบัติไม่ครบ(ให้ปิดหน้าจอนี้) ถ้าเรียบร้อยแล้ว(ให้กรอกวันที่รับของได้)") = DialogResult.Yes Then
            ' Creating the form and disabling the item both sit inside the If, so declining the
            ' prompt changes nothing at all.
            Dim F As STP03 = New STP03
            F.MdiParent = Me
            F.Show()
            mnuSTP03.Enabled = False
        End If

    End Sub

    Private Sub mnuSTP04_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTP04.ItemClick
        Dim F As STP04 = New STP04
        F.MdiParent = Me
        F.Show()
        mnuSTP04.Enabled = False

    End Sub

    Private Sub mnuSTP05_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTP05.ItemClick
        Dim F As STP05 = New STP05
        F.MdiParent = Me
        F.Show()
        mnuSTP05.Enabled = False

    End Sub

    Private Sub mnuSTP06_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTP06.ItemClick
        Dim F As STP06 = New STP06
        F.MdiParent = Me
        F.Show()
        mnuSTP06.Enabled = False

    End Sub
    Private Sub mnuSTP07_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTP07.ItemClick
        Dim F As STP07 = New STP07
        F.MdiParent = Me
        F.Show()
        mnuSTP07.Enabled = False

    End Sub
    Private Sub mnuSTP08S_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTP08S.ItemClick
        Dim F As STP08S = New STP08S
        F.MdiParent = Me
        F.Show()
        mnuSTP08S.Enabled = False

    End Sub
    Private Sub mnuSTP09_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTP09.ItemClick
        Dim F As STP09 = New STP09
        F.MdiParent = Me
        F.Show()
        mnuSTP09.Enabled = False

    End Sub
    Private Sub mnuSTP10_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTP10.ItemClick
        Dim F As STP10 = New STP10
        F.MdiParent = Me
        F.Show()
        mnuSTP10.Enabled = False

    End Sub

    Private Sub mnuSTP11_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTP11.ItemClick
        Dim F As STP11 = New STP11
        F.MdiParent = Me
        F.Show()
        mnuSTP11.Enabled = False
    End Sub

    ''' <summary>
    ''' STP11_1 is its own form and menu item, separate from STP11 above; each is disabled on its
    ''' own.
    ''' </summary>
    Private Sub mnuSTP11_1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTP11_1.ItemClick
        Dim F As STP11_1 = New STP11_1
        F.MdiParent = Me
        F.Show()
        mnuSTP11_1.Enabled = False
    End Sub

    Private Sub mnuSTP13_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTP13.ItemClick
        Dim F As STP13 = New STP13
        F.MdiParent = Me
        F.Show()
        mnuSTP13.Enabled = False

    End Sub
    ''' <summary>
    ''' Like STP03, this handler opens its form only after the user confirms through msgQA. A
    ''' non-Yes answer leaves both the form unopened and the menu item enabled.
    ''' </summary>
    Private Sub mnuSTP14_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTP14.ItemClick
        ' The prompt warns that this operation clears all receiving and issuing data. It asks the
        ' user to make sure that year-end reports are printed, opening balances are entered and
        ' the stock-check summary is printed first, and to close the screen if not.
        If msgQA("ก่อนจะเรียกใช้การทำงานนี้ควรตรวจดูเสียก่อนว่า " & vbCrLf & _
           "1) พิมพ์รายงานปลายปีต่างๆ เรียบร้อยแล้ว " & vbCrLf & _
           "2) กรอกยอดยกมาต้นปีเรียบร้อยแล้ว " & vbCrLf & _
           "3) พิมพ์สรุปการตรวจเช็ค STOCK เรียบร้อยแล้ว " & vbCrLf & _
           "การทำงานนี้จะล้างข้อมูลการรับ,จ่ายทั้งหมด เมื่อตรวจแล้วว่ายังปฎิบัติไม่ครบ(ให้ปิดหน้าจอนี้) ") = DialogResult.Yes Then
            ' Only a Yes answer reaches this block. STP14 is then opened as an MDI child and its
            ' item disabled, the same as the ungated forms.
            Dim F As STP14 = New STP14
            F.MdiParent = Me
            F.Show()
            mnuSTP14.Enabled = False
        End If

    End Sub
    Private Sub mnuSTP16_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTP16.ItemClick
        Dim F As STP16 = New STP16
        F.MdiParent = Me
        F.Show()
        mnuSTP16.Enabled = False

    End Sub

    ''' <summary>
    ''' STR29 is opened as its own form rather than through ReportViewerForm. Unlike its
    ''' neighbouring STR report items, its menu item is disabled after one click.
    ''' </summary>
    Private Sub mnuSTR29_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTR29.ItemClick
        Dim F As STR29 = New STR29
        F.MdiParent = Me
        F.Show()
        mnuSTR29.Enabled = False
    End Sub

    ''' <summary>
    ''' CALENDAR uses the same form pattern. Its menu item stays disabled for as long as nothing
    ''' sets Enabled back to True.
    ''' </summary>
    Private Sub mnuCALENDAR_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCALENDAR.ItemClick
        Dim F As CALENDAR = New CALENDAR
        F.MdiParent = Me
        F.Show()
        mnuCALENDAR.Enabled = False
    End Sub

    ''' <summary>
    ''' STP00 follows the same form pattern. Its place after STP16 shows that handler order in this
    ''' class does not follow the menu numbering; each Handles clause binds by item, so order has no
    ''' effect on behaviour.
    ''' </summary>
    Private Sub mnuSTP00_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTP00.ItemClick
        Dim F As STP00 = New STP00
        F.MdiParent = Me
        F.Show()
        mnuSTP00.Enabled = False
    End Sub
End Class
