' Runs the main MDI window of the application. At load the window hides itself, applies the
' "Black" skin and shows the server selection dialog modally. It then sets the shared SQL
' connection string, the accounting month and year from today's date, the status-bar captions and
' user permissions, in that order. Changing server repeats the dialog, connection, caption and
' permission steps after clearing the open tabs, but ACC_MONTH and ACC_YEAR keep the values set at
' load. Form menu items open a single MDI child and disable a menu item, while report items open a
' new ReportViewerForm on every click.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraTabbedMdi
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports System.Drawing
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports System.Globalization


Partial Public Class mainMenu
    Inherits System.Windows.Forms.Form

    Private Sub mainMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The window stays hidden while the modal server dialog runs, so no empty main form is on
        ' screen before a server is chosen.
        Me.Hide()
        DefaultLookAndFeel1.LookAndFeel.SkinName = "Black"
        Me.Icon = My.Resources.Icon
        ' ShowDialog blocks until the dialog closes, so the connection string on the next line is
        ' read only after the user has finished with it. Moving that read above this call would
        ' run it before any choice is made.
        selectServerForm.ShowDialog()
        ' sqlconn is shared by the whole form, and SqlConnection rejects a new ConnectionString
        ' while it is open, so it must be closed whenever this line or the one in the
        ' change-server handler runs.
        sqlconn.ConnectionString = Configuration.GetAccSqlConnString()
        ' Month is always 1 to 12, and the round trip through ToString and CInt returns the same
        ' integer, for example 7 becomes "7" and then 7 again.
        Dim Month As Integer = CInt(Date.Today.Month.ToString)
        ' DateTime.Year always uses the Gregorian calendar whatever the current culture, and
        ' formatting an integer with en-US culture only produces plain digits, so CInt gets back
        ' the same number.
        Dim Year As Integer = CInt(Date.Today.Year.ToString(New Globalization.CultureInfo("en-US")))

        ' These are the only assignments to ACC_MONTH and ACC_YEAR in this file. Neither a server
        ' change nor a date rollover while the program runs updates them, and the STR04 report
        ' reads ACC_YEAR.
        ACC_MONTH = Month
        ACC_YEAR = Year
        '*****Initial Bar item *****'
        barLblMonth.Caption = ACC_MONTH.ToString
        barLblYear.Caption = ACC_YEAR.ToString
        Me.WindowState = FormWindowState.Maximized
        ' loadInitialInfo reads the Configuration values at call time, so it has to run after the
        ' dialog above. It also rewrites the month and year captions set just before.
        loadInitialInfo()

        ' Permissions are applied last, after the connection and status bar reflect the chosen
        ' server.
        Me.SetUserPermission()

    End Sub

    ''' <summary>
    ''' Repeats the connection part of Load for a new server, without resetting the accounting month
    ''' and year.
    ''' </summary>
    Private Sub mnuChangeServer_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuChangeServer.ItemClick
        ' Only a Yes answer proceeds. Any other result leaves the tabs, the menus and the
        ' connection exactly as they were.
        If msgQA("งานที่กำลังกระทำอยู่จะไม่ถูกเซฟ ต้องการเปลี่ยนเซิฟเวอร์หรือไม่?") = Windows.Forms.DialogResult.Yes Then
            ' The open tabs are cleared before the server dialog is shown, so no child window from
            ' the previous session is left open once the new connection string takes effect.
            Me.XtraTabbedMdiManager1.Pages.Clear()
            releaseAllMenu()
            ' After the dialog this handler re-reads the connection string, refreshes the status
            ' bar and applies permissions again, as Load does.
            selectServerForm.ShowDialog()
            ' The same closed-connection precondition as in Load applies here. A connection left
            ' open by a child form would make this assignment throw.
            sqlconn.ConnectionString = Configuration.GetAccSqlConnString()
            loadInitialInfo()
            Me.SetUserPermission()
        End If
    End Sub

    Private Sub cmbTheme_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTheme.EditValueChanged
        ' EditValue is an Object, so VB compares it as a string, and an unset (Nothing) value
        ' counts as equal to "". An empty or unset selection therefore leaves the current skin in
        ' place, and only a non-empty value reaches CStr.
        If cmbTheme.EditValue <> "" Then
            DefaultLookAndFeel1.LookAndFeel.SkinName = CStr(cmbTheme.EditValue)
        End If
    End Sub

    Private Sub mnuExit_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuExit.ItemClick
        ' End stops the process at once without raising FormClosing or disposing the open child
        ' forms. Any unsaved work in the tabs is therefore lost without further prompts, which is
        ' why confirmation is asked first.
        If msgQA("งานที่กำลังกระทำอยู่จะไม่ถูกเซฟ ต้องการออกจากโปรแกรมหรือไม่?") = Windows.Forms.DialogResult.Yes Then
            End
        End If
    End Sub
    ''' <summary>
    ''' Shared by Load and the change-server handler to refresh the status bar from the current
    ''' Configuration values. The two trailing spaces pad the server description from the next bar
    ''' item.
    ''' </summary>
    Private Sub loadInitialInfo()
        Me.barLblSlctServer.Caption = Configuration.CFDescription & "  "
        Me.barLblLoginUser.Caption = Configuration.LoginUser
        ' Application.ProductVersion comes from the executing assembly's version attributes, not
        ' from the database.
        Me.barLblversion.Caption = Application.ProductVersion
        ' Setting Maximized here as well keeps the window maximized after a server change, not
        ' only after Load.
        Me.WindowState = FormWindowState.Maximized
        '*****Initial Bar item *****'
        barLblMonth.Caption = ACC_MONTH.ToString
        barLblYear.Caption = ACC_YEAR.ToString
    End Sub

#Region " Reference "

    ''' <summary>
    ''' Opens the form as an MDI child, which the tabbed MDI manager shows as a tab. It then
    ''' disables the menu item so this item cannot open a second copy. Nothing in this file sets the
    ''' item back to Enabled directly.
    ''' </summary>
    Private Sub mnuPED00_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPED00.ItemClick
        Dim aForm As New PED00()
        aForm.MdiParent = Me
        aForm.Show()
        Me.mnuPED00.Enabled = False
    End Sub

    ''' <summary>
    ''' Same open-once pattern as mnuPED00, with the item disabled only after Show has returned.
    ''' </summary>
    Private Sub mnuPED01_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPED01.ItemClick
        Dim aForm As New PED01()
        aForm.MdiParent = Me
        aForm.Show()
        Me.mnuPED01.Enabled = False
    End Sub

    ''' <summary>
    ''' A new form instance is created on each call, but the disabled item stops the handler from
    ''' running again until the item is re-enabled.
    ''' </summary>
    Private Sub mnuREF03_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuREF03.ItemClick
        Dim aForm As New REF03()
        aForm.MdiParent = Me
        aForm.Show()
        Me.mnuREF03.Enabled = False
    End Sub

    Private Sub mnuREF05_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuREF05.ItemClick
        Dim aForm As New REF05()
        aForm.MdiParent = Me
        aForm.Show()
        Me.mnuREF05.Enabled = False
    End Sub
    Private Sub mnuREF06_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuREF06.ItemClick
        Dim aForm As New REF06()
        aForm.MdiParent = Me
        aForm.Show()
        Me.mnuREF06.Enabled = False
    End Sub
    Private Sub mnuREF07_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuREF07.ItemClick
        Dim aForm As New REF07()
        aForm.MdiParent = Me
        aForm.Show()
        Me.mnuREF07.Enabled = False
    End Sub

    ''' <summary>
    ''' Same open-once pattern. The form is parented to Me before Show, so it opens inside the main
    ''' window rather than as a separate window.
    ''' </summary>
    Private Sub mnuREF13_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuREF13.ItemClick
        Dim aForm As New REF13()
        aForm.MdiParent = Me
        aForm.Show()
        Me.mnuREF13.Enabled = False
    End Sub
 
    Private Sub mnuREF17_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuREF17.ItemClick
        Dim aForm As New REF17()
        aForm.MdiParent = Me
        aForm.Show()
        Me.mnuREF17.Enabled = False
    End Sub

    Private Sub mnuREF22_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuREF22.ItemClick
        Dim aForm As New REF22()
        aForm.MdiParent = Me
        aForm.Show()
        Me.mnuREF22.Enabled = False
    End Sub
    ''' <summary>
    ''' Same pattern for STF01. Disabling mnuSTF01 does not affect mnuSTF02, so both forms can be
    ''' open at once.
    ''' </summary>
    Private Sub mnuSTF01_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTF01.ItemClick
        Dim aForm As New STF01()
        aForm.MdiParent = Me
        aForm.Show()
        Me.mnuSTF01.Enabled = False
    End Sub
    Private Sub mnuSTF02_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTF02.ItemClick
        Dim aForm As New STF02()
        aForm.MdiParent = Me
        aForm.Show()
        Me.mnuSTF02.Enabled = False
    End Sub
#End Region

#Region " Procurement "
    ''' <summary>
    ''' The handler's name starts with nav, but the Handles clause binds it to mnuPSP02A. VB wires
    ''' events through Handles, not through the method name.
    ''' </summary>
    Private Sub navPSP02A_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPSP02A.ItemClick
        Dim aForm As New PSP02A()
        aForm.MdiParent = Me
        aForm.Show()
        Me.mnuPSP02A.Enabled = False
    End Sub
#End Region

#Region " Committee "

    ''' <summary>
    ''' Report pattern: an empty Hashtable means no parameters are passed, a fresh report object is
    ''' built for each click, the string names the report, and the menu caption becomes the viewer
    ''' title. No menu item is disabled, so repeated clicks open separate viewers.
    ''' </summary>
    Private Sub mnuAPR00_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAPR00.ItemClick
        Dim objHash As New Hashtable
        Dim objRpt As New APR00_Report
        Dim frm As New ReportViewerForm("APR00", objRpt, objHash, mnuAPR00.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

#End Region

#Region " Storage "

    Private Sub mnuSTR02_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTR02.ItemClick
        ' A new report instance per click means that two open STR02 viewers never hold the same
        ' report object.
        Dim objHash As New Hashtable
        Dim objRpt As New STR02_Report
        Dim frm As New ReportViewerForm("STR02", objRpt, objHash, mnuSTR02.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    ''' <summary>
    ''' Same report pattern with no parameters. The viewer title follows whatever text
    ''' mnuSTR01.Caption has at click time.
    ''' </summary>
    Private Sub mnuSTR01_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTR01.ItemClick
        Dim objHash As New Hashtable
        Dim objRpt As New STR01_Report
        Dim frm As New ReportViewerForm("STR01", objRpt, objHash, mnuSTR01.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuSTR01A_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTR01A.ItemClick
        Dim objHash As New Hashtable
        Dim objRpt As New STR01A_Report
        Dim frm As New ReportViewerForm("STR01A", objRpt, objHash, mnuSTR01A.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuSTR01B_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTR01B.ItemClick
        Dim objHash As New Hashtable
        Dim objRpt As New STR01B_Report
        Dim frm As New ReportViewerForm("STR01B", objRpt, objHash, mnuSTR01B.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuSTR12_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTR12.ItemClick
        Dim objHash As New Hashtable
        Dim objRpt As New STR12_Report
        Dim frm As New ReportViewerForm("STR12", objRpt, objHash, mnuSTR12.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuSTR35_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTR35.ItemClick
        Dim objHash As New Hashtable
        Dim objRpt As New STR35_Report
        Dim frm As New ReportViewerForm("STR35", objRpt, objHash, mnuSTR35.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub


    ''' <summary>
    ''' Placed in the Storage region, but it follows the same report pattern with the code "COST12".
    ''' </summary>
    Private Sub mnuCOST12_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCOST12.ItemClick
        Dim objHash As New Hashtable
        Dim objRpt As New COST12_Report
        Dim frm As New ReportViewerForm("COST12", objRpt, objHash, mnuCOST12.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuSTR22C_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTR22C.ItemClick
        Dim objHash As New Hashtable
        Dim objRpt As New STR22C_Report
        Dim frm As New ReportViewerForm("STR22C", objRpt, objHash, mnuSTR22C.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    ''' <summary>
    ''' Same report pattern. The viewer becomes an MDI child, so it also appears as a tab and is
    ''' removed by the Pages.Clear step when the server changes.
    ''' </summary>
    Private Sub mnuRER02_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuRER02.ItemClick
        Dim objHash As New Hashtable
        Dim objRpt As New RER02_Report
        Dim frm As New ReportViewerForm("RER02", objRpt, objHash, mnuRER02.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuRER04_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuRER04.ItemClick
        Dim objHash As New Hashtable
        Dim objRpt As New RER04_Report
        Dim frm As New ReportViewerForm("RER04", objRpt, objHash, mnuRER04.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

#End Region

#Region " Procurement "

    ''' <summary>
    ''' Procurement reports follow the same pattern: an empty parameter table, a new report object
    ''' and the menu caption as the title.
    ''' </summary>
    Private Sub mnuPSR02_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPSR02.ItemClick
        Dim objHash As New Hashtable
        Dim objRpt As New PSR02_Report
        Dim frm As New ReportViewerForm("PSR02", objRpt, objHash, mnuPSR02.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuPSR03_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPSR03.ItemClick
        Dim objHash As New Hashtable
        Dim objRpt As New PSR03_Report
        Dim frm As New ReportViewerForm("PSR03", objRpt, objHash, mnuPSR03.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuPSR11_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPSR11.ItemClick
        Dim objHash As New Hashtable
        Dim objRpt As New PSR11_Report
        Dim frm As New ReportViewerForm("PSR11", objRpt, objHash, mnuPSR11.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuPSR12_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPSR12.ItemClick
        Dim objHash As New Hashtable
        Dim objRpt As New PSR12_Report
        Dim frm As New ReportViewerForm("PSR12", objRpt, objHash, mnuPSR12.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuPSR12B_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPSR12B.ItemClick
        Dim objHash As New Hashtable
        Dim objRpt As New PSR12B_Report
        Dim frm As New ReportViewerForm("PSR12B", objRpt, objHash, mnuPSR12B.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuPSR13_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPSR13.ItemClick
        Dim objHash As New Hashtable
        Dim objRpt As New PSR13_Report
        Dim frm As New ReportViewerForm("PSR13", objRpt, objHash, mnuPSR13.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    ''' <summary>
    ''' The PSR14A to PSR14D handlers differ only in the report class, code string and caption they
    ''' pass.
    ''' </summary>
    Private Sub mnuPSR14A_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPSR14A.ItemClick
        Dim objHash As New Hashtable
        Dim objRpt As New PSR14A_Report
        Dim frm As New ReportViewerForm("PSR14A", objRpt, objHash, mnuPSR14A.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuPSR14B_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPSR14B.ItemClick
        Dim objHash As New Hashtable
        Dim objRpt As New PSR14B_Report
        Dim frm As New ReportViewerForm("PSR14B", objRpt, objHash, mnuPSR14B.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuPSR14C_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPSR14C.ItemClick
        Dim objHash As New Hashtable
        Dim objRpt As New PSR14C_Report
        Dim frm As New ReportViewerForm("PSR14C", objRpt, objHash, mnuPSR14C.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    ''' <summary>
    ''' The handler's name starts with nav, but Handles binds it to mnuPSR14D, as with navPSP02A.
    ''' </summary>
    Private Sub navPSR14D_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPSR14D.ItemClick
        Dim objHash As New Hashtable
        Dim objRpt As New PSR14D_Report

        Dim frm As New ReportViewerForm("PSR14D", objRpt, objHash, mnuPSR14D.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    ''' <summary>
    ''' Same report pattern, with no parameters taken from ACC_MONTH or ACC_YEAR.
    ''' </summary>
    Private Sub mnuPSR15_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPSR15.ItemClick
        Dim objHash As New Hashtable
        Dim objRpt As New PSR15_Report

        Dim frm As New ReportViewerForm("PSR15", objRpt, objHash, mnuPSR15.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuPSR16_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPSR16.ItemClick
        Dim objHash As New Hashtable
        Dim objRpt As New PSR16_Report

        Dim frm As New ReportViewerForm("PSR16", objRpt, objHash, mnuPSR16.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuPSR17_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPSR17.ItemClick
        Dim objHash As New Hashtable
        Dim objRpt As New PSR17_Report

        Dim frm As New ReportViewerForm("PSR17", objRpt, objHash, mnuPSR17.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuPSR18_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPSR18.ItemClick
        Dim objHash As New Hashtable
        Dim objRpt As New PSR18_Report

        Dim frm As New ReportViewerForm("PSR18", objRpt, objHash, mnuPSR18.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuPSR19_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPSR19.ItemClick
        Dim objHash As New Hashtable
        Dim objRpt As New PSR19_Report

        Dim frm As New ReportViewerForm("PSR19", objRpt, objHash, mnuPSR19.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    ''' <summary>
    ''' The item name ends in A, but the report class and code string used are PSR20_Report and
    ''' "PSR20". Only the caption comes from mnuPSR20A.
    ''' </summary>
    Private Sub mnuPSR20A_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPSR20A.ItemClick
        Dim objHash As New Hashtable
        Dim objRpt As New PSR20_Report
        Dim frm As New ReportViewerForm("PSR20", objRpt, objHash, mnuPSR20A.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuPSR22_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPSR22.ItemClick
        Dim objHash As New Hashtable
        Dim objRpt As New PSR22_Report

        Dim frm As New ReportViewerForm("PSR22", objRpt, objHash, mnuPSR22.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuPSR24_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPSR24.ItemClick
        Dim objHash As New Hashtable
        Dim objRpt As New PSR24_Report

        Dim frm As New ReportViewerForm("PSR24", objRpt, objHash, mnuPSR24.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuPSR26_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPSR26.ItemClick
        Dim objHash As New Hashtable
        Dim objRpt As New PSR26_Report

        Dim frm As New ReportViewerForm("PSR26", objRpt, objHash, mnuPSR26.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuPSR27_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPSR27.ItemClick
        Dim objHash As New Hashtable
        Dim objRpt As New PSR27_Report

        Dim frm As New ReportViewerForm("PSR27", objRpt, objHash, mnuPSR27.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    ''' <summary>
    ''' PSR28, PSR28A and PSR28B each build their own report class and code, so they open
    ''' independent viewers.
    ''' </summary>
    Private Sub mnuPSR28_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPSR28.ItemClick
        Dim objHash As New Hashtable
        Dim objRpt As New PSR28_Report

        Dim frm As New ReportViewerForm("PSR28", objRpt, objHash, mnuPSR28.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuPSR28A_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPSR28A.ItemClick
        Dim objHash As New Hashtable
        Dim objRpt As New PSR28A_Report

        Dim frm As New ReportViewerForm("PSR28A", objRpt, objHash, mnuPSR28A.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuPSR28B_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPSR28B.ItemClick
        Dim objHash As New Hashtable
        Dim objRpt As New PSR28B_Report

        Dim frm As New ReportViewerForm("PSR28B", objRpt, objHash, mnuPSR28B.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub


    ''' <summary>
    ''' Opens Sticker_Report under the code "STICKER" with the mnuSTICKER caption as the title.
    ''' </summary>
    Private Sub mnuSTICKER_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTICKER.ItemClick
        Dim objHash As New Hashtable
        Dim objRpt As New Sticker_Report
        Dim frm As New ReportViewerForm("STICKER", objRpt, objHash, mnuSTICKER.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub
    ''' <summary>
    ''' Builds the same report class, code and title as the mnuSTICKER handler, so both menu items
    ''' produce identical viewers.
    ''' </summary>
    Private Sub mnuSTICKER1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTICKER1.ItemClick
        Dim objHash As New Hashtable
        Dim objRpt As New Sticker_Report
        Dim frm As New ReportViewerForm("STICKER", objRpt, objHash, mnuSTICKER.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub
#End Region

#Region " Transactions "

    ''' <summary>
    ''' Opens STR29 as a single MDI child, and then disables the mnuSTR29 item rather than the item
    ''' that raised this event.
    ''' </summary>
    Private Sub mnuSTR29_1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTR29_1.ItemClick
        Dim aForm As New STR29()
        aForm.MdiParent = Me
        aForm.Show()
        Me.mnuSTR29.Enabled = False
    End Sub
#End Region

#Region " Storage "
    ''' <summary>
    ''' Same report pattern for STR03 and its A and X variants, each with its own report class and
    ''' code.
    ''' </summary>
    Private Sub mnuSTR03_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTR03.ItemClick
        Dim objHash As New Hashtable
        Dim objRpt As New STR03_Report
        Dim frm As New ReportViewerForm("STR03", objRpt, objHash, mnuSTR03.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuSTR03A_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTR03A.ItemClick
        Dim objHash As New Hashtable
        Dim objRpt As New STR03A_Report
        Dim frm As New ReportViewerForm("STR03A", objRpt, objHash, mnuSTR03A.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub
    Private Sub mnuSTR03X_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTR03X.ItemClick
        Dim objHash As New Hashtable
        Dim objRpt As New STR03X_Report
        Dim frm As New ReportViewerForm("STR03X", objRpt, objHash, mnuSTR03X.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub


    ''' <summary>
    ''' This is the only report in the file that is given a parameter.
    ''' </summary>
    Private Sub mnuSTR04_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTR04.ItemClick
        Dim objHash As New Hashtable
        ' The "YEAR" value is ACC_YEAR as decimal text, fixed at load and unchanged by later
        ' server switches. Hashtable.Add throws on a duplicate key, which cannot happen because
        ' the table is new on every click.
        objHash.Add("YEAR", ACC_YEAR.ToString)
        Dim objRpt As New STR04_Report
        Dim frm As New ReportViewerForm("STR04", objRpt, objHash, mnuSTR04.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    ''' <summary>
    ''' STR04A gets no YEAR entry, unlike STR04, so its parameter table stays empty.
    ''' </summary>
    Private Sub mnuSTR04A_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTR04A.ItemClick
        Dim objHash As New Hashtable
        Dim objRpt As New STR04A_Report
        Dim frm As New ReportViewerForm("STR04A", objRpt, objHash, mnuSTR04A.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuSTR05_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTR05.ItemClick
        Dim objHash As New Hashtable
        Dim objRpt As New STR05_Report
        Dim frm As New ReportViewerForm("STR05", objRpt, objHash, mnuSTR05.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    ''' <summary>
    ''' Same report pattern, with the caption of mnuSTR05B passed as the viewer title.
    ''' </summary>
    Private Sub mnuSTR05B_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTR05B.ItemClick
        Dim objHash As New Hashtable
        Dim objRpt As New STR05B_Report
        Dim frm As New ReportViewerForm("STR05B", objRpt, objHash, mnuSTR05B.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuSTR06_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTR06.ItemClick
        Dim objHash As New Hashtable
        Dim objRpt As New STR06_Report
        Dim frm As New ReportViewerForm("STR06", objRpt, objHash, mnuSTR06.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuSTR07_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTR07.ItemClick
        Dim objHash As New Hashtable
        Dim objRpt As New STR07_Report
        Dim frm As New ReportViewerForm("STR07", objRpt, objHash, mnuSTR07.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuSTR08_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTR08.ItemClick
        Dim objHash As New Hashtable
        Dim objRpt As New STR08_Report
        Dim frm As New ReportViewerForm("STR08", objRpt, objHash, mnuSTR08.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuSTR09_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTR09.ItemClick
        Dim objHash As New Hashtable
        Dim objRpt As New STR09_Report
        Dim frm As New ReportViewerForm("STR09", objRpt, objHash, mnuSTR09.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub
    ''' <summary>
    ''' The code string "STR09_1" matches the report class name up to its _Report suffix, as in the
    ''' other report handlers.
    ''' </summary>
    Private Sub mnuSTR09_1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTR09_1.ItemClick
        Dim objHash As New Hashtable
        Dim objRpt As New STR09_1_Report
        Dim frm As New ReportViewerForm("STR09_1", objRpt, objHash, mnuSTR09_1.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuSTR10_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTR10.ItemClick
        Dim objHash As New Hashtable
        Dim objRpt As New STR10_Report
        Dim frm As New ReportViewerForm("STR10", objRpt, objHash, mnuSTR10.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    ''' <summary>
    ''' Same report pattern, the last one in the Storage region. Each click adds another viewer tab,
    ''' and these tabs are removed only by closing them or by a server change.
    ''' </summary>
    Private Sub mnuSTR11_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSTR11.ItemClick
        Dim objHash As New Hashtable
        Dim objRpt As New STR11_Report
        Dim frm As New ReportViewerForm("STR11", objRpt, objHash, mnuSTR11.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

#End Region

End Class
