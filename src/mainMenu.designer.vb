Partial Class mainMenu
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.BarManager1 = New DevExpress.XtraBars.BarManager(components)
		Me.Bar2 = New DevExpress.XtraBars.Bar
		Me.mnuGroupMasterData = New DevExpress.XtraBars.BarSubItem
		Me.BarSubItem2 = New DevExpress.XtraBars.BarSubItem
		Me.BarSubItem12 = New DevExpress.XtraBars.BarSubItem
		Me.mnuCALENDAR = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTD03 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTD04 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTD05 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTD06 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTD09 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTD14 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTD15 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTD16 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTD17 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTD18 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTD19 = New DevExpress.XtraBars.BarButtonItem
		Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuREF22 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTP00 = New DevExpress.XtraBars.BarButtonItem
		Me.BarSubItem13 = New DevExpress.XtraBars.BarSubItem
		Me.mnuSTD00 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTD01 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTD01A = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTD02 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTD07 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTD08 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTD10 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTD11 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTD12 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTD13 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTD13X = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTF01 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTF02 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuRER02 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuRER04 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuAPR00 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTICKER = New DevExpress.XtraBars.BarButtonItem
		Me.mnuCOST12 = New DevExpress.XtraBars.BarButtonItem
		Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem
		Me.mnuSTR01 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTR01A = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTR01B = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTR02 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTR12 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTR22C = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTR35 = New DevExpress.XtraBars.BarButtonItem
		Me.BarSubItem28 = New DevExpress.XtraBars.BarSubItem
		Me.mnuREF03 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuREF05 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuREF06 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuREF07 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuREF13 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuREF17 = New DevExpress.XtraBars.BarButtonItem
		Me.BarSubItem11 = New DevExpress.XtraBars.BarSubItem
		Me.mnuPERIOD = New DevExpress.XtraBars.BarButtonItem
		Me.mnuPAYTABLE = New DevExpress.XtraBars.BarButtonItem
		Me.mnuPSF01 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuPSF02 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuPSF03 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuPSF04 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuPSF05 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuPSF06 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuPSD01 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuPSD02 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuPSD03 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuPSD04 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuPSD05 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuPSD06 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuPSD08 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuPSP02A = New DevExpress.XtraBars.BarButtonItem
		Me.BarSubItem14 = New DevExpress.XtraBars.BarSubItem
		Me.BarSubItem15 = New DevExpress.XtraBars.BarSubItem
		Me.mnuPED00 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuPED01 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuGroupPurchase = New DevExpress.XtraBars.BarSubItem
		Me.BarSubItem16 = New DevExpress.XtraBars.BarSubItem
		Me.mnuSTP16 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuPSP01 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuPSAP = New DevExpress.XtraBars.BarButtonItem
		Me.mnuPSP01B = New DevExpress.XtraBars.BarButtonItem
		Me.mnuPSR15 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuPSR16 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuPSR17 = New DevExpress.XtraBars.BarButtonItem
		Me.BarSubItem17 = New DevExpress.XtraBars.BarSubItem
		Me.mnuPSP02 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuPSP03 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuPSP08 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuPSR11 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuPSR12 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuPSR12B = New DevExpress.XtraBars.BarButtonItem
		Me.mnuPSR19 = New DevExpress.XtraBars.BarButtonItem
		Me.BarSubItem18 = New DevExpress.XtraBars.BarSubItem
		Me.mnuPSD00 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuPSP07 = New DevExpress.XtraBars.BarButtonItem
		Me.BarSubItem19 = New DevExpress.XtraBars.BarSubItem
		Me.mnuPSR02 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuPSR03 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuPSR13 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuPSR14A = New DevExpress.XtraBars.BarButtonItem
		Me.mnuPSR14B = New DevExpress.XtraBars.BarButtonItem
		Me.mnuPSR14D = New DevExpress.XtraBars.BarButtonItem
		Me.mnuPSR14C = New DevExpress.XtraBars.BarButtonItem
		Me.mnuPSR20A = New DevExpress.XtraBars.BarButtonItem
		Me.mnuPSR22 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuPSR24 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuPSR26 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuPSR27 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuPSR28 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuPSR28A = New DevExpress.XtraBars.BarButtonItem
		Me.mnuPSR28B = New DevExpress.XtraBars.BarButtonItem
		Me.BarSubItem20 = New DevExpress.XtraBars.BarSubItem
		Me.mnuPSP09 = New DevExpress.XtraBars.BarButtonItem
		Me.BarSubItem21 = New DevExpress.XtraBars.BarSubItem
		Me.mnuPSP04 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuPSR18 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuPSP05 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuGroupStore = New DevExpress.XtraBars.BarSubItem
		Me.mnuSubStore1 = New DevExpress.XtraBars.BarSubItem
		Me.mnuSTP01 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTP02 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTP03 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTR03 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTR03X = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTR04 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTR06 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTR07 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTR08 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTICKER1 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTR54 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTR05 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTR05B = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSubStore2 = New DevExpress.XtraBars.BarSubItem
		Me.mnuSTP04 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTP05 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTP06 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTP07 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTP08S = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTR09 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTR09_1 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTR11 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTR10 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSubStore3 = New DevExpress.XtraBars.BarSubItem
		Me.mnuSTR16 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTR31 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTR19 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTR21 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuPAIB = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTR04A = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTR17 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTR18 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSubStore5 = New DevExpress.XtraBars.BarSubItem
		Me.mnuSTR13 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTR14 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTR15 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTR20 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTR22 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTR23 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTR25 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTR25A = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTR26 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTR27 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTR36 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTR38 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTR41 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTR49 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTR50 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTR51 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTR53 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTR03A = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTR24 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTR27B = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTR29_1 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTR32 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTR52 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTR28 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTR33 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTR39 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTR40 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSubStore6 = New DevExpress.XtraBars.BarSubItem
		Me.mnuSTR29 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTP08 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTP09 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTP10 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTP13 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTP11 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTP11_1 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTR34 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSTP14 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuSubStore7 = New DevExpress.XtraBars.BarSubItem
		Me.mnuCOP01 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuCOST = New DevExpress.XtraBars.BarButtonItem
		Me.mnuCOST01 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuCOST02 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuCOST10 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuCOSTX = New DevExpress.XtraBars.BarButtonItem
		Me.BarSubItem27 = New DevExpress.XtraBars.BarSubItem
		Me.mnuAPD02 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuAPD03 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuAPD04 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuAPD05 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuAPP02 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuAPP03 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuAPP04 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuAPP05 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuAPP07 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuAPP11 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuAPP12 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuBEGIN = New DevExpress.XtraBars.BarButtonItem
		Me.BarSubItem3 = New DevExpress.XtraBars.BarSubItem
		Me.mnuAPR03 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuAPR03_1 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuAPR04 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuAPR05 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuAPR06 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuAPR07 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuAPR07B = New DevExpress.XtraBars.BarButtonItem
		Me.mnuAPR08 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuAPR08B = New DevExpress.XtraBars.BarButtonItem
		Me.mnuAPR09 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuAPR09A = New DevExpress.XtraBars.BarButtonItem
		Me.mnuAPR11 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuAPR16A = New DevExpress.XtraBars.BarButtonItem
		Me.mnuAPR17 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuAPR19 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuAPR26 = New DevExpress.XtraBars.BarButtonItem
		Me.mnuAPR27B = New DevExpress.XtraBars.BarButtonItem
		Me.mnuGroupOption = New DevExpress.XtraBars.BarSubItem
		Me.mnuCHG_MY = New DevExpress.XtraBars.BarButtonItem
		Me.mnuINIT = New DevExpress.XtraBars.BarButtonItem
		Me.mnuChangeServer = New DevExpress.XtraBars.BarButtonItem
		Me.Bar3 = New DevExpress.XtraBars.Bar
		Me.cmbTheme = New DevExpress.XtraBars.BarEditItem
		Me.RepositoryItemComboBox3 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox
		Me.BarStaticItem3 = New DevExpress.XtraBars.BarStaticItem
		Me.BarStaticItem2 = New DevExpress.XtraBars.BarStaticItem
		Me.barLblSlctServer = New DevExpress.XtraBars.BarStaticItem
		Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem
		Me.barLblLoginUser = New DevExpress.XtraBars.BarStaticItem
		Me.BarStaticItem8 = New DevExpress.XtraBars.BarStaticItem
		Me.barLblversion = New DevExpress.XtraBars.BarStaticItem
		Me.Bar1 = New DevExpress.XtraBars.Bar
		Me.BarStaticItem7 = New DevExpress.XtraBars.BarStaticItem
		Me.barLblMonth = New DevExpress.XtraBars.BarStaticItem
		Me.BarStaticItem6 = New DevExpress.XtraBars.BarStaticItem
		Me.barLblYear = New DevExpress.XtraBars.BarStaticItem
		Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
		Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
		Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
		Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
		Me.imgColSmall = New DevExpress.Utils.ImageCollection(Me.components)
		Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem
		Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox
		Me.BarListItem1 = New DevExpress.XtraBars.BarListItem
		Me.mnuExit = New DevExpress.XtraBars.BarButtonItem
		Me.BarStaticItem4 = New DevExpress.XtraBars.BarStaticItem
		Me.BarLinkContainerItem1 = New DevExpress.XtraBars.BarLinkContainerItem
		Me.BarLargeButtonItem1 = New DevExpress.XtraBars.BarLargeButtonItem
		Me.BarStaticItem5 = New DevExpress.XtraBars.BarStaticItem
		Me.BarSubItem5 = New DevExpress.XtraBars.BarSubItem
		Me.BarEditItem2 = New DevExpress.XtraBars.BarEditItem
		Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
		Me.BarSubItem7 = New DevExpress.XtraBars.BarSubItem
		Me.BarSubItem8 = New DevExpress.XtraBars.BarSubItem
		Me.BarSubItem10 = New DevExpress.XtraBars.BarSubItem
		Me.mnuPSF03A = New DevExpress.XtraBars.BarButtonItem
		Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem
		Me.BarButtonItem19 = New DevExpress.XtraBars.BarButtonItem
		Me.BarButtonItem30 = New DevExpress.XtraBars.BarButtonItem
		Me.BarCheckItem1 = New DevExpress.XtraBars.BarCheckItem
		Me.BarButtonItem45 = New DevExpress.XtraBars.BarButtonItem
		Me.BarButtonItem92 = New DevExpress.XtraBars.BarButtonItem
		Me.BarSubItem29 = New DevExpress.XtraBars.BarSubItem
		Me.mnuSubStore4 = New DevExpress.XtraBars.BarSubItem
		Me.mnuHelp = New DevExpress.XtraBars.BarButtonItem
		Me.RepositoryItemComboBox2 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox
		Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
		Me.RepositoryItemTextEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
		Me.XtraTabbedMdiManager1 = New DevExpress.XtraTabbedMdi.XtraTabbedMdiManager(Me.components)
		Me.mnuAPR16B = New DevExpress.XtraBars.BarButtonItem
		CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RepositoryItemComboBox3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.imgColSmall, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RepositoryItemComboBox2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RepositoryItemTextEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.XtraTabbedMdiManager1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'BarManager1
		'
		Me.BarManager1.AllowCustomization = False
		Me.BarManager1.AllowMoveBarOnToolbar = False
		Me.BarManager1.AllowQuickCustomization = False
		Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar2, Me.Bar3, Me.Bar1})
		Me.BarManager1.DockControls.Add(Me.barDockControlTop)
		Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
		Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
		Me.BarManager1.DockControls.Add(Me.barDockControlRight)
		Me.BarManager1.Form = Me
		Me.BarManager1.Images = Me.imgColSmall
		Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.mnuGroupMasterData, Me.BarSubItem2, Me.mnuPED00, Me.mnuGroupOption, Me.mnuChangeServer, Me.barLblSlctServer, Me.barLblLoginUser, Me.BarStaticItem1, Me.BarStaticItem2, Me.mnuPED01, Me.BarEditItem1, Me.BarStaticItem3, Me.mnuREF03, Me.mnuREF05, Me.mnuREF06, Me.mnuREF07, Me.mnuREF13, Me.mnuREF17, Me.BarListItem1, Me.cmbTheme, Me.mnuREF22, Me.mnuExit, Me.BarStaticItem4, Me.BarLinkContainerItem1, Me.BarLargeButtonItem1, Me.BarStaticItem5, Me.mnuSTF01, Me.mnuSTF02, Me.mnuGroupStore, Me.BarSubItem5, Me.mnuCHG_MY, Me.BarEditItem2, Me.mnuCOP01, Me.mnuCOST, Me.mnuCOST01, Me.barLblMonth, Me.barLblYear, Me.BarStaticItem7, Me.BarStaticItem6, Me.mnuCOST02, Me.mnuCOSTX, Me.mnuCOST10, Me.mnuINIT, Me.mnuSTD00, Me.mnuSTP08, Me.mnuPSF03, Me.mnuSTD01, Me.mnuSTD01A, Me.mnuSTD02, Me.mnuSTD03, Me.mnuSTD04, Me.mnuSTD05, Me.mnuSTD06, Me.mnuSTD07, Me.mnuSTD08, Me.mnuSTD09, Me.mnuSTD10, Me.mnuSTD11, Me.mnuSTD12, Me.mnuSTD13, Me.mnuSTD13X, Me.mnuSTD14, Me.mnuSTD15, Me.mnuSTD16, Me.mnuSTD17, Me.mnuSTD18, Me.mnuSubStore7, Me.BarSubItem7, Me.BarSubItem8, Me.mnuSTD19, Me.mnuSTP01, Me.mnuSTP02, Me.mnuSTP03, Me.mnuSTP04, Me.mnuSTP05, Me.mnuSTP06, Me.mnuSTP07, Me.mnuSTP08S, Me.mnuSTP09, Me.mnuSTP10, Me.mnuSTP14, Me.mnuSTP16, Me.mnuGroupPurchase, Me.BarSubItem10, Me.mnuAPD02, Me.mnuAPD03, Me.mnuAPD04, Me.mnuAPP02, Me.mnuAPP03, Me.mnuAPP04, Me.mnuAPP05, Me.mnuAPP07, Me.mnuAPP11, Me.mnuAPP12, Me.mnuPAYTABLE, Me.mnuPERIOD, Me.mnuPSD00, Me.mnuPSD01, Me.mnuPSD02, Me.mnuPSD03, Me.mnuPSD04, Me.mnuPSD05, Me.mnuPSD06, Me.mnuPSD08, Me.mnuPSF01, Me.mnuPSF02, Me.mnuPSF03A, Me.mnuPSF06, Me.mnuPSP01, Me.mnuPSP04, Me.BarSubItem11, Me.BarSubItem12, Me.BarSubItem13, Me.BarSubItem14, Me.BarSubItem15, Me.mnuCALENDAR, Me.BarButtonItem2, Me.mnuAPR00, Me.mnuSTR02, Me.mnuSTR01, Me.mnuSTR01A, Me.mnuSTICKER, Me.BarButtonItem8, Me.mnuSTR12, Me.mnuSTR35, Me.mnuCOST12, Me.mnuSTR22C, Me.mnuRER02, Me.mnuRER04, Me.mnuPSF04, Me.mnuPSF05, Me.mnuPSR02, Me.mnuPSR03, Me.BarSubItem16, Me.BarSubItem17, Me.BarSubItem18, Me.BarSubItem19, Me.BarButtonItem19, Me.BarSubItem20, Me.BarSubItem21, Me.mnuPSP01B, Me.mnuPSR15, Me.mnuPSR16, Me.mnuPSR17, Me.mnuPSP02, Me.mnuPSP08, Me.mnuPSR11, Me.mnuPSR12, Me.mnuPSR12B, Me.mnuPSR19, Me.BarButtonItem30, Me.mnuPSP07, Me.mnuPSR13, Me.mnuPSR14A, Me.BarCheckItem1, Me.mnuPSR28, Me.mnuPSR14B, Me.mnuPSR14C, Me.mnuPSR22, Me.mnuPSR20A, Me.mnuPSR26, Me.mnuPSR24, Me.mnuPSR27, Me.mnuPSP09, Me.mnuPSR18, Me.mnuPSP05, Me.mnuSubStore6, Me.mnuSubStore1, Me.BarButtonItem45, Me.mnuSubStore2, Me.mnuSubStore3, Me.mnuSubStore5, Me.mnuSTR29, Me.mnuSTP13, Me.mnuSTP11, Me.mnuSTR34, Me.mnuSTR03, Me.mnuSTR04, Me.mnuSTR05, Me.mnuSTR05B, Me.mnuSTR06, Me.mnuSTR07, Me.mnuSTR08, Me.mnuSTR03X, Me.mnuSTR09, Me.mnuSTR10, Me.mnuSTR11, Me.mnuSTR16, Me.mnuSTR17, Me.mnuSTR18, Me.mnuSTR19, Me.mnuSTR21, Me.mnuSTR31, Me.mnuPAIB, Me.mnuSTR04A, Me.mnuSTR13, Me.mnuSTR14, Me.mnuSTR15, Me.mnuSTR03A, Me.mnuSTR22, Me.mnuSTR23, Me.mnuSTR24, Me.mnuSTR25, Me.mnuSTR26, Me.mnuSTR27, Me.mnuSTR28, Me.mnuSTR29_1, Me.mnuSTR20, Me.mnuSTR49, Me.mnuSTR50, Me.mnuSTR32, Me.mnuSTR27B, Me.mnuSTR33, Me.mnuSTR36, Me.mnuSTR38, Me.mnuSTR40, Me.mnuSTR39, Me.mnuSTR41, Me.BarButtonItem92, Me.BarSubItem27, Me.BarSubItem28, Me.BarSubItem29, Me.mnuPSP03, Me.mnuSubStore4, Me.mnuSTICKER1, Me.mnuSTR51, Me.mnuSTR52, Me.mnuSTR53, Me.mnuHelp, Me.mnuPSR14D, Me.mnuSTR09_1, Me.BarSubItem1, Me.mnuSTR54, Me.mnuPSR28A, Me.mnuPSR28B, Me.mnuSTP00, Me.mnuPSAP, Me.BarSubItem3, Me.mnuAPR07, Me.mnuAPR16A, Me.mnuAPR17, Me.mnuAPR26, Me.mnuAPR03, Me.mnuAPR04, Me.mnuAPR05, Me.mnuAPR06, Me.mnuAPR07B, Me.mnuAPR08, Me.mnuAPR09, Me.mnuAPR09A, Me.mnuAPR19, Me.mnuPSP02A, Me.mnuBEGIN, Me.mnuSTP11_1, Me.mnuSTR01B, Me.mnuAPR11, Me.mnuAPR08B, Me.mnuAPR03_1, Me.BarStaticItem8, Me.barLblversion, Me.mnuSTR25A, Me.mnuAPD05, Me.mnuAPR27B, Me.mnuAPR16B})
		Me.BarManager1.MainMenu = Me.Bar2
		Me.BarManager1.MaxItemId = 279
		Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemComboBox1, Me.RepositoryItemComboBox2, Me.RepositoryItemComboBox3, Me.RepositoryItemTextEdit1, Me.RepositoryItemTextEdit2, Me.RepositoryItemTextEdit3})
		Me.BarManager1.ShowScreenTipsInToolbars = False
		Me.BarManager1.StatusBar = Me.Bar3
		'
		'Bar2
		'
		Me.Bar2.BarName = "Custom 3"
		Me.Bar2.DockCol = 0
		Me.Bar2.DockRow = 0
		Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
		Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuGroupMasterData, True), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuGroupPurchase, True), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuGroupStore, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem27, True), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuGroupOption), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem5)})
		Me.Bar2.OptionsBar.AllowQuickCustomization = False
		Me.Bar2.OptionsBar.DisableCustomization = True
		Me.Bar2.OptionsBar.MultiLine = True
		Me.Bar2.OptionsBar.UseWholeRow = True
		Me.Bar2.Text = "Custom 3"
		'
		'mnuGroupMasterData
		'
		Me.mnuGroupMasterData.Caption = "MASTER DATA"
		Me.mnuGroupMasterData.Id = 0
		Me.mnuGroupMasterData.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem2, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem11), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPED00), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPED01)})
		Me.mnuGroupMasterData.Name = "mnuGroupMasterData"
		Me.mnuGroupMasterData.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mnuGroupMasterData.UseOwnFont = True
		'
		'BarSubItem2
		'
		Me.BarSubItem2.Caption = "Store System (ระบบงาน STORE)"
		Me.BarSubItem2.Id = 1
		Me.BarSubItem2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem12), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem13), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem28, True)})
		Me.BarSubItem2.Name = "BarSubItem2"
		Me.BarSubItem2.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BarSubItem2.UseOwnFont = True
		'
		'BarSubItem12
		'
		Me.BarSubItem12.Caption = "Manage Master Data (จัดการแฟ้มข้อมูลหลัก)"
		Me.BarSubItem12.Id = 124
		Me.BarSubItem12.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCALENDAR), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTD03), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTD04), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTD05), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTD06), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTD09), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTD14), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTD15), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTD16), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTD17), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTD18), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTD19), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuREF22), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTP00)})
		Me.BarSubItem12.Name = "BarSubItem12"
		Me.BarSubItem12.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BarSubItem12.UseOwnFont = True
		'
		'mnuCALENDAR
		'
		Me.mnuCALENDAR.Caption = "CALENDAR Transfer Store Data History (แฟ้มวันที่โอน)"
		Me.mnuCALENDAR.Id = 128
		Me.mnuCALENDAR.Name = "mnuCALENDAR"
		Me.mnuCALENDAR.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mnuCALENDAR.UseOwnFont = True
		'
		'mnuSTD03
		'
		Me.mnuSTD03.Caption = "STD03 Receiving Goods from Supplier (แฟ้มรับสินค้าจากผู้ขาย)"
		Me.mnuSTD03.Id = 60
		Me.mnuSTD03.Name = "mnuSTD03"
		Me.mnuSTD03.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mnuSTD03.UseOwnFont = True
		'
		'mnuSTD04
		'
		Me.mnuSTD04.Caption = "STD04 General Supply (Except private supply) (แฟ้มสินค้าทั่วไป (ยกเว้นของใช้ส่ว" & _
		"นตัว))"
		Me.mnuSTD04.Id = 61
		Me.mnuSTD04.Name = "mnuSTD04"
		Me.mnuSTD04.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mnuSTD04.UseOwnFont = True
		'
		'mnuSTD05
		'
		Me.mnuSTD05.Caption = "STD05 Personal Supply (แฟ้มของใช้ส่วนตัว)"
		Me.mnuSTD05.Id = 62
		Me.mnuSTD05.Name = "mnuSTD05"
		Me.mnuSTD05.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mnuSTD05.UseOwnFont = True
		'
		'mnuSTD06
		'
		Me.mnuSTD06.Caption = "STD06 Withdraw Supply Reference (แฟ้มใบเบิกต่างๆ)"
		Me.mnuSTD06.Id = 63
		Me.mnuSTD06.Name = "mnuSTD06"
		Me.mnuSTD06.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mnuSTD06.UseOwnFont = True
		'
		'mnuSTD09
		'
		Me.mnuSTD09.Caption = "STD09 Purchase Requesting Reference (แฟ้มรายการขอซื้อ)"
		Me.mnuSTD09.Id = 66
		Me.mnuSTD09.Name = "mnuSTD09"
		Me.mnuSTD09.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mnuSTD09.UseOwnFont = True
		'
		'mnuSTD14
		'
		Me.mnuSTD14.Caption = "STD14 Special Purchase Requesting (แฟ้มเก็บของสั่งซื้อพิเศษยกมาปลายปี)"
		Me.mnuSTD14.Id = 72
		Me.mnuSTD14.Name = "mnuSTD14"
		Me.mnuSTD14.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mnuSTD14.UseOwnFont = True
		'
		'mnuSTD15
		'
		Me.mnuSTD15.Caption = "STD15 Store Receiving Reference (แฟ้มรับสินค้า (HEADER))"
		Me.mnuSTD15.Id = 73
		Me.mnuSTD15.Name = "mnuSTD15"
		Me.mnuSTD15.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mnuSTD15.UseOwnFont = True
		'
		'mnuSTD16
		'
		Me.mnuSTD16.Caption = "STD16 Special General Supply Purchase Order Ledger (แฟ้ม LEDGER สั่งซื้อพิเศษของใ" & _
		"ช้ทั่วไป)"
		Me.mnuSTD16.Id = 74
		Me.mnuSTD16.Name = "mnuSTD16"
		Me.mnuSTD16.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mnuSTD16.UseOwnFont = True
		'
		'mnuSTD17
		'
		Me.mnuSTD17.Caption = "STD17 Personal Ledger Reference (แฟ้ม LEDGER ของใช้ส่วนตัว)"
		Me.mnuSTD17.Id = 75
		Me.mnuSTD17.Name = "mnuSTD17"
		Me.mnuSTD17.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mnuSTD17.UseOwnFont = True
		'
		'mnuSTD18
		'
		Me.mnuSTD18.Caption = "STD18 Personal Supply Receive-Withdraw (แฟ้มเก็บรายการ รับ-จ่าย ของใช้ส่วนตัว)"
		Me.mnuSTD18.Id = 76
		Me.mnuSTD18.Name = "mnuSTD18"
		Me.mnuSTD18.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mnuSTD18.UseOwnFont = True
		'
		'mnuSTD19
		'
		Me.mnuSTD19.Caption = "STD19 แฟ้มอ้างอิงประมวลผลของใช้ส่วนตัว ปจด. "
		Me.mnuSTD19.Id = 80
		Me.mnuSTD19.Name = "mnuSTD19"
		Me.mnuSTD19.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mnuSTD19.UseOwnFont = True
		Me.mnuSTD19.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
		'
		'BarButtonItem2
		'
		Me.BarButtonItem2.Caption = "REF01  แฟ้มอ้างอิงรหัสเครื่องจักร"
		Me.BarButtonItem2.Id = 129
		Me.BarButtonItem2.Name = "BarButtonItem2"
		Me.BarButtonItem2.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BarButtonItem2.UseOwnFont = True
		Me.BarButtonItem2.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
		'
		'mnuREF22
		'
		Me.mnuREF22.Caption = "REF22  แฟ้มอ้างอิงกลุ่มเครื่องจักร"
		Me.mnuREF22.Id = 23
		Me.mnuREF22.Name = "mnuREF22"
		Me.mnuREF22.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mnuREF22.UseOwnFont = True
		Me.mnuREF22.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
		'
		'mnuSTP00
		'
		Me.mnuSTP00.Caption = "STP00 Lock and Unlock Previous Store Data System (แฟ้มแก้ไขเดือนที่ LOCK แล้ว ขอ" & _
		"งข้อมูลหมวด STORE)"
		Me.mnuSTP00.Id = 250
		Me.mnuSTP00.Name = "mnuSTP00"
		Me.mnuSTP00.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mnuSTP00.UseOwnFont = True
		'
		'BarSubItem13
		'
		Me.BarSubItem13.Caption = "Manage Reference Data (จัดการแฟ้มข้อมูลอ้างอิง)"
		Me.BarSubItem13.Id = 125
		Me.BarSubItem13.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTD00), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTD01, True), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTD01A), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTD02), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTD07), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTD08), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTD10), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTD11), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.mnuSTD12, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTD13), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTD13X), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTF01), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTF02), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuRER02), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuRER04), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAPR00), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTICKER), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCOST12)})
		Me.BarSubItem13.Name = "BarSubItem13"
		Me.BarSubItem13.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BarSubItem13.UseOwnFont = True
		'
		'mnuSTD00
		'
		Me.mnuSTD00.Caption = "STD00 Account Ledger Reference Code (รหัสบัญชีแยกประเภท)"
		Me.mnuSTD00.Id = 54
		Me.mnuSTD00.Name = "mnuSTD00"
		Me.mnuSTD00.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mnuSTD00.UseOwnFont = True
		'
		'mnuSTD01
		'
		Me.mnuSTD01.Caption = "STD01 Product Reference Code (แฟ้มอ้างอิงรหัสสินค้า)"
		Me.mnuSTD01.Id = 57
		Me.mnuSTD01.Name = "mnuSTD01"
		Me.mnuSTD01.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mnuSTD01.UseOwnFont = True
		'
		'mnuSTD01A
		'
		Me.mnuSTD01A.Caption = "STD01A Product Reference Code Update (แฟ้มรหัสสินค้า)"
		Me.mnuSTD01A.Id = 58
		Me.mnuSTD01A.Name = "mnuSTD01A"
		Me.mnuSTD01A.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mnuSTD01A.UseOwnFont = True
		'
		'mnuSTD02
		'
		Me.mnuSTD02.Caption = "STD02 Product Group (กลุ่มรหัสสินค้า)"
		Me.mnuSTD02.Id = 59
		Me.mnuSTD02.Name = "mnuSTD02"
		Me.mnuSTD02.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mnuSTD02.UseOwnFont = True
		'
		'mnuSTD07
		'
		Me.mnuSTD07.Caption = "STD07 Tempory Supply Reference (แฟ้มของใช้ชั่วคราว)"
		Me.mnuSTD07.Id = 64
		Me.mnuSTD07.Name = "mnuSTD07"
		Me.mnuSTD07.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mnuSTD07.UseOwnFont = True
		'
		'mnuSTD08
		'
		Me.mnuSTD08.Caption = "STD08 Subcontract Reference (แฟ้มรับเหมา)"
		Me.mnuSTD08.Id = 65
		Me.mnuSTD08.Name = "mnuSTD08"
		Me.mnuSTD08.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mnuSTD08.UseOwnFont = True
		'
		'mnuSTD10
		'
		Me.mnuSTD10.Caption = "STD10 Ware House Reference (แฟ้ม Ware House)"
		Me.mnuSTD10.Id = 67
		Me.mnuSTD10.Name = "mnuSTD10"
		Me.mnuSTD10.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mnuSTD10.UseOwnFont = True
		'
		'mnuSTD11
		'
		Me.mnuSTD11.Caption = "STD11 General Supply (Last 5 records) (แฟ้มสินค้าทั่วไป (เก็บราคาก่อนหลังสุด 5 รา" & _
		"ยการ))"
		Me.mnuSTD11.Id = 68
		Me.mnuSTD11.Name = "mnuSTD11"
		Me.mnuSTD11.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mnuSTD11.UseOwnFont = True
		'
		'mnuSTD12
		'
		Me.mnuSTD12.Caption = "STD12 Monthly Store Transferring (From STR29: Monthly Process) (แฟ้มอ้างอิงการโอน" & _
		"ข้อมูลเข้า STORE ประจำเดือน)"
		Me.mnuSTD12.Id = 69
		Me.mnuSTD12.Name = "mnuSTD12"
		Me.mnuSTD12.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mnuSTD12.UseOwnFont = True
		'
		'mnuSTD13
		'
		Me.mnuSTD13.Caption = "STD13 General Supplies Reference Group (แฟ้มจัดกลุ่มวัสดุสิ้นเปลือง)"
		Me.mnuSTD13.Id = 70
		Me.mnuSTD13.Name = "mnuSTD13"
		Me.mnuSTD13.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mnuSTD13.UseOwnFont = True
		'
		'mnuSTD13X
		'
		Me.mnuSTD13X.Caption = "STD13X General Supplies Reference Group II (โปรแกรมกรอกจัดกลุ่มวัสดุ)"
		Me.mnuSTD13X.Id = 71
		Me.mnuSTD13X.Name = "mnuSTD13X"
		Me.mnuSTD13X.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mnuSTD13X.UseOwnFont = True
		Me.mnuSTD13X.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
		'
		InitializeComponentPart2()
		InitializeComponentPart3()
		InitializeComponentPart4()

	End Sub
#End Region

End Class
