Partial Class REF06
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lblScreenName = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.TextEdit9 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.TextEdit8 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.tbxNONIMAL_WEIGHT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.TextEdit6 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.CCODE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.tbxPROCESS = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.tbxPART_NAME2 = New DevExpress.XtraEditors.TextEdit
        Me.tbxPART_NAME1 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.tbxPART_NUMBER = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.tbxPART_CODE = New DevExpress.XtraEditors.TextEdit
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl
        Me.TextEdit76 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl
        Me.tbxFROM_CODE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl
        Me.TextEdit74 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl
        Me.tbxLAST_PCS = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl
        Me.tbxLAST_WT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl
        Me.tbxLAST_SIZE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl
        Me.tbxCUT_TIME6 = New DevExpress.XtraEditors.TextEdit
        Me.tbxCUT_TIME5 = New DevExpress.XtraEditors.TextEdit
        Me.tbxCUT_TIME4 = New DevExpress.XtraEditors.TextEdit
        Me.tbxCUT_TIME3 = New DevExpress.XtraEditors.TextEdit
        Me.tbxCUT_TIME2 = New DevExpress.XtraEditors.TextEdit
        Me.tbxCUT_TIME1 = New DevExpress.XtraEditors.TextEdit
        Me.tbxLOC_TIME6 = New DevExpress.XtraEditors.TextEdit
        Me.tbxLOC_TIME5 = New DevExpress.XtraEditors.TextEdit
        Me.tbxLOC_TIME4 = New DevExpress.XtraEditors.TextEdit
        Me.tbxLOC_TIME3 = New DevExpress.XtraEditors.TextEdit
        Me.tbxLOC_TIME2 = New DevExpress.XtraEditors.TextEdit
        Me.tbxLOC_TIME1 = New DevExpress.XtraEditors.TextEdit
        Me.tbxCUT_SPH6 = New DevExpress.XtraEditors.TextEdit
        Me.tbxCUT_SPH5 = New DevExpress.XtraEditors.TextEdit
        Me.tbxCUT_SPH4 = New DevExpress.XtraEditors.TextEdit
        Me.tbxCUT_SPH3 = New DevExpress.XtraEditors.TextEdit
        Me.tbxCUT_SPH2 = New DevExpress.XtraEditors.TextEdit
        Me.tbxCUT_SPH1 = New DevExpress.XtraEditors.TextEdit
        Me.tbxCUT_PCS6 = New DevExpress.XtraEditors.TextEdit
        Me.tbxCUT_PCS5 = New DevExpress.XtraEditors.TextEdit
        Me.tbxCUT_PCS4 = New DevExpress.XtraEditors.TextEdit
        Me.tbxCUT_PCS3 = New DevExpress.XtraEditors.TextEdit
        Me.tbxCUT_PCS2 = New DevExpress.XtraEditors.TextEdit
        Me.tbxCUT_PCS1 = New DevExpress.XtraEditors.TextEdit
        Me.tbxCUT_WT6 = New DevExpress.XtraEditors.TextEdit
        Me.tbxCUT_WT5 = New DevExpress.XtraEditors.TextEdit
        Me.tbxCUT_WT4 = New DevExpress.XtraEditors.TextEdit
        Me.tbxCUT_WT3 = New DevExpress.XtraEditors.TextEdit
        Me.tbxCUT_WT2 = New DevExpress.XtraEditors.TextEdit
        Me.tbxCUT_WT1 = New DevExpress.XtraEditors.TextEdit
        Me.tbxCUT_MC6 = New DevExpress.XtraEditors.TextEdit
        Me.tbxCUT_MC5 = New DevExpress.XtraEditors.TextEdit
        Me.tbxCUT_MC4 = New DevExpress.XtraEditors.TextEdit
        Me.tbxCUT_MC3 = New DevExpress.XtraEditors.TextEdit
        Me.tbxCUT_MC2 = New DevExpress.XtraEditors.TextEdit
        Me.tbxCUT_MC1 = New DevExpress.XtraEditors.TextEdit
        Me.tbxCUT_SIZE6 = New DevExpress.XtraEditors.TextEdit
        Me.tbxCUT_SIZE5 = New DevExpress.XtraEditors.TextEdit
        Me.tbxCUT_SIZE4 = New DevExpress.XtraEditors.TextEdit
        Me.tbxCUT_SIZE3 = New DevExpress.XtraEditors.TextEdit
        Me.tbxCUT_SIZE2 = New DevExpress.XtraEditors.TextEdit
        Me.tbxCUT_SIZE1 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit28 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit27 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit26 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit25 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit24 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit23 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit22 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit21 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit20 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit19 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit18 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit17 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit16 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit15 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl
        Me.tbxTHICKNESS = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl
        Me.tbxSPEC = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl
        Me.TextEdit12 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl
        Me.tbxBASE_THICKNESS = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl
        Me.tbxBASE_SPEC = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.XtraScrollableControl1 = New DevExpress.XtraEditors.XtraScrollableControl
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.LabelControl37 = New DevExpress.XtraEditors.LabelControl
        Me.TextEdit80 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl38 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl36 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl
        Me.tbxSETDWN10 = New DevExpress.XtraEditors.TextEdit
        Me.tbxPS_TIME10 = New DevExpress.XtraEditors.TextEdit
        Me.tbxSETUP10 = New DevExpress.XtraEditors.TextEdit
        Me.tbxPS_SPH10 = New DevExpress.XtraEditors.TextEdit
        Me.tbxPS_MC10 = New DevExpress.XtraEditors.TextEdit
        Me.tbxDIE10 = New DevExpress.XtraEditors.TextEdit
        Me.tbxPRO10 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit154 = New DevExpress.XtraEditors.TextEdit
        Me.tbxSETDWN9 = New DevExpress.XtraEditors.TextEdit
        Me.tbxSETDWN8 = New DevExpress.XtraEditors.TextEdit
        Me.tbxPS_TIME9 = New DevExpress.XtraEditors.TextEdit
        Me.tbxPS_TIME8 = New DevExpress.XtraEditors.TextEdit
        Me.tbxSETUP9 = New DevExpress.XtraEditors.TextEdit
        Me.tbxSETUP8 = New DevExpress.XtraEditors.TextEdit
        Me.tbxPS_SPH9 = New DevExpress.XtraEditors.TextEdit
        Me.tbxPS_SPH8 = New DevExpress.XtraEditors.TextEdit
        Me.tbxPS_MC9 = New DevExpress.XtraEditors.TextEdit
        Me.tbxPS_MC8 = New DevExpress.XtraEditors.TextEdit
        Me.tbxDIE9 = New DevExpress.XtraEditors.TextEdit
        Me.tbxDIE8 = New DevExpress.XtraEditors.TextEdit
        Me.tbxPRO9 = New DevExpress.XtraEditors.TextEdit
        Me.tbxPRO8 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit169 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit170 = New DevExpress.XtraEditors.TextEdit
        Me.tbxSETDWN7 = New DevExpress.XtraEditors.TextEdit
        Me.tbxPS_TIME7 = New DevExpress.XtraEditors.TextEdit
        Me.tbxSETUP7 = New DevExpress.XtraEditors.TextEdit
        Me.tbxPS_SPH7 = New DevExpress.XtraEditors.TextEdit
        Me.tbxPS_MC7 = New DevExpress.XtraEditors.TextEdit
        Me.tbxDIE7 = New DevExpress.XtraEditors.TextEdit
        Me.tbxPRO7 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit146 = New DevExpress.XtraEditors.TextEdit
        Me.tbxSETDWN6 = New DevExpress.XtraEditors.TextEdit
        Me.tbxSETDWN5 = New DevExpress.XtraEditors.TextEdit
        Me.tbxSETDWN4 = New DevExpress.XtraEditors.TextEdit
        Me.tbxSETDWN3 = New DevExpress.XtraEditors.TextEdit
        Me.tbxSETDWN2 = New DevExpress.XtraEditors.TextEdit
        Me.tbxSETDWN1 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit134 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit131 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit77 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl
        Me.TextEdit78 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl
        Me.TextEdit79 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl
        Me.tbxPS_TIME6 = New DevExpress.XtraEditors.TextEdit
        Me.tbxPS_TIME5 = New DevExpress.XtraEditors.TextEdit
        Me.tbxPS_TIME4 = New DevExpress.XtraEditors.TextEdit
        Me.tbxPS_TIME3 = New DevExpress.XtraEditors.TextEdit
        Me.tbxPS_TIME2 = New DevExpress.XtraEditors.TextEdit
        Me.tbxPS_TIME1 = New DevExpress.XtraEditors.TextEdit
        Me.tbxSETUP6 = New DevExpress.XtraEditors.TextEdit
        Me.tbxSETUP5 = New DevExpress.XtraEditors.TextEdit
        Me.tbxSETUP4 = New DevExpress.XtraEditors.TextEdit
        Me.tbxSETUP3 = New DevExpress.XtraEditors.TextEdit
        Me.tbxSETUP2 = New DevExpress.XtraEditors.TextEdit
        Me.tbxSETUP1 = New DevExpress.XtraEditors.TextEdit
        Me.tbxPS_SPH6 = New DevExpress.XtraEditors.TextEdit
        Me.tbxPS_SPH5 = New DevExpress.XtraEditors.TextEdit
        Me.tbxPS_SPH4 = New DevExpress.XtraEditors.TextEdit
        Me.tbxPS_SPH3 = New DevExpress.XtraEditors.TextEdit
        Me.tbxPS_SPH2 = New DevExpress.XtraEditors.TextEdit
        Me.tbxPS_SPH1 = New DevExpress.XtraEditors.TextEdit
        Me.tbxPS_MC6 = New DevExpress.XtraEditors.TextEdit
        Me.tbxPS_MC5 = New DevExpress.XtraEditors.TextEdit
        Me.tbxPS_MC4 = New DevExpress.XtraEditors.TextEdit
        Me.tbxPS_MC3 = New DevExpress.XtraEditors.TextEdit
        Me.tbxPS_MC2 = New DevExpress.XtraEditors.TextEdit
        Me.tbxPS_MC1 = New DevExpress.XtraEditors.TextEdit
        Me.tbxDIE6 = New DevExpress.XtraEditors.TextEdit
        Me.tbxDIE5 = New DevExpress.XtraEditors.TextEdit
        Me.tbxDIE4 = New DevExpress.XtraEditors.TextEdit
        Me.tbxDIE3 = New DevExpress.XtraEditors.TextEdit
        Me.tbxDIE2 = New DevExpress.XtraEditors.TextEdit
        Me.tbxDIE1 = New DevExpress.XtraEditors.TextEdit
        Me.tbxPRO6 = New DevExpress.XtraEditors.TextEdit
        Me.tbxPRO5 = New DevExpress.XtraEditors.TextEdit
        Me.tbxPRO4 = New DevExpress.XtraEditors.TextEdit
        Me.tbxPRO3 = New DevExpress.XtraEditors.TextEdit
        Me.tbxPRO2 = New DevExpress.XtraEditors.TextEdit
        Me.tbxPRO1 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit125 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit126 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit127 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit128 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit129 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit130 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit132 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit133 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit135 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit136 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit137 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit138 = New DevExpress.XtraEditors.TextEdit
        Me.DataSet1 = New System.Data.DataSet
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.tbxUPDATE_DATE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl34 = New DevExpress.XtraEditors.LabelControl
        Me.tbxUSER_ID = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl35 = New DevExpress.XtraEditors.LabelControl
        Me.btnSAVE = New DevExpress.XtraEditors.SimpleButton
        Me.btnCANCEL = New DevExpress.XtraEditors.SimpleButton
        Me.btnCLEAR = New DevExpress.XtraEditors.SimpleButton
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.TextEdit9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxNONIMAL_WEIGHT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CCODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxPROCESS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxPART_NAME2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxPART_NAME1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxPART_NUMBER.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxPART_CODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.TextEdit76.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxFROM_CODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit74.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxLAST_PCS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxLAST_WT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxLAST_SIZE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxCUT_TIME6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxCUT_TIME5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxCUT_TIME4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxCUT_TIME3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxCUT_TIME2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxCUT_TIME1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxLOC_TIME6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxLOC_TIME5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxLOC_TIME4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxLOC_TIME3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxLOC_TIME2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxLOC_TIME1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxCUT_SPH6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxCUT_SPH5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxCUT_SPH4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxCUT_SPH3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxCUT_SPH2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxCUT_SPH1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxCUT_PCS6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxCUT_PCS5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxCUT_PCS4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxCUT_PCS3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxCUT_PCS2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxCUT_PCS1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxCUT_WT6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxCUT_WT5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxCUT_WT4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxCUT_WT3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxCUT_WT2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxCUT_WT1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxCUT_MC6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxCUT_MC5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxCUT_MC4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxCUT_MC3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxCUT_MC2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxCUT_MC1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxCUT_SIZE6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxCUT_SIZE5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxCUT_SIZE4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxCUT_SIZE3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxCUT_SIZE2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxCUT_SIZE1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit28.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit27.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit26.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit25.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit24.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit23.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit22.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit21.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit20.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit19.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit18.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit17.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit16.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit15.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxTHICKNESS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxSPEC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxBASE_THICKNESS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxBASE_SPEC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraScrollableControl1.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.TextEdit80.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxSETDWN10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxPS_TIME10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxSETUP10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxPS_SPH10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxPS_MC10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxDIE10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxPRO10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit154.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxSETDWN9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxSETDWN8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxPS_TIME9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxPS_TIME8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxSETUP9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxSETUP8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxPS_SPH9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxPS_SPH8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxPS_MC9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxPS_MC8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxDIE9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxDIE8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxPRO9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxPRO8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit169.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit170.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxSETDWN7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxPS_TIME7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxSETUP7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxPS_SPH7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxPS_MC7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxDIE7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxPRO7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit146.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxSETDWN6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxSETDWN5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxSETDWN4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxSETDWN3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxSETDWN2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxSETDWN1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit134.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit131.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit77.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit78.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit79.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxPS_TIME6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxPS_TIME5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxPS_TIME4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxPS_TIME3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxPS_TIME2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxPS_TIME1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxSETUP6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxSETUP5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxSETUP4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxSETUP3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxSETUP2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxSETUP1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxPS_SPH6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxPS_SPH5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxPS_SPH4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxPS_SPH3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxPS_SPH2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxPS_SPH1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxPS_MC6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxPS_MC5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxPS_MC4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxPS_MC3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxPS_MC2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxPS_MC1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxDIE6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxDIE5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxDIE4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxDIE3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxDIE2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxDIE1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxPRO6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxPRO5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxPRO4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxPRO3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxPRO2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxPRO1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit125.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit126.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit127.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit128.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit129.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit130.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit132.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit133.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit135.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit136.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit137.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit138.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.tbxUPDATE_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxUSER_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.header_bg
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.lblScreenName)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(879, 70)
        Me.Panel1.TabIndex = 1
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = My.Resources.Resources.header_logo
        Me.PictureBox1.Location = New System.Drawing.Point(809, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'lblScreenName
        '
        Me.lblScreenName.Appearance.Font = New System.Drawing.Font("Browallia New", 24.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScreenName.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblScreenName.Appearance.Options.UseFont = True
        Me.lblScreenName.Appearance.Options.UseForeColor = True
        Me.lblScreenName.Location = New System.Drawing.Point(23, 16)
        Me.lblScreenName.Name = "lblScreenName"
        Me.lblScreenName.Size = New System.Drawing.Size(369, 41)
        Me.lblScreenName.TabIndex = 0
        Me.lblScreenName.Text = "REF06  โปรแกรมกรอกชิ้นส่วนงานปั๊ม"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.TextEdit9)
        Me.PanelControl1.Controls.Add(Me.LabelControl10)
        Me.PanelControl1.Controls.Add(Me.TextEdit8)
        Me.PanelControl1.Controls.Add(Me.LabelControl11)
        Me.PanelControl1.Controls.Add(Me.LabelControl9)
        Me.PanelControl1.Controls.Add(Me.tbxNONIMAL_WEIGHT)
        Me.PanelControl1.Controls.Add(Me.LabelControl8)
        Me.PanelControl1.Controls.Add(Me.TextEdit6)
        Me.PanelControl1.Controls.Add(Me.LabelControl7)
        Me.PanelControl1.Controls.Add(Me.CCODE)
        Me.PanelControl1.Controls.Add(Me.LabelControl6)
        Me.PanelControl1.Controls.Add(Me.tbxPROCESS)
        Me.PanelControl1.Controls.Add(Me.LabelControl5)
        Me.PanelControl1.Controls.Add(Me.LabelControl4)
        Me.PanelControl1.Controls.Add(Me.tbxPART_NAME2)
        Me.PanelControl1.Controls.Add(Me.tbxPART_NAME1)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.tbxPART_NUMBER)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.tbxPART_CODE)
        Me.PanelControl1.Location = New System.Drawing.Point(3, 6)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(851, 173)
        Me.PanelControl1.TabIndex = 2
        Me.PanelControl1.Text = "PanelControl1"
        '
        'TextEdit9
        '
        Me.TextEdit9.Location = New System.Drawing.Point(561, 138)
        Me.TextEdit9.Name = "TextEdit9"
        Me.TextEdit9.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit9.Properties.Appearance.Options.UseFont = True
        Me.TextEdit9.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TextEdit9.Size = New System.Drawing.Size(81, 24)
        Me.TextEdit9.TabIndex = 49
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseTextOptions = True
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl10.Location = New System.Drawing.Point(513, 141)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(42, 16)
        Me.LabelControl10.TabIndex = 48
        Me.LabelControl10.Text = "ลำดับ :"
        '
        'TextEdit8
        '
        Me.TextEdit8.Location = New System.Drawing.Point(388, 138)
        Me.TextEdit8.Name = "TextEdit8"
        Me.TextEdit8.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit8.Properties.Appearance.Options.UseFont = True
        Me.TextEdit8.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TextEdit8.Size = New System.Drawing.Size(81, 24)
        Me.TextEdit8.TabIndex = 47
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseTextOptions = True
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl11.Location = New System.Drawing.Point(278, 141)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(103, 16)
        Me.LabelControl11.TabIndex = 46
        Me.LabelControl11.Text = "จำนวนชิ้นต่อคัน :"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseTextOptions = True
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl9.Location = New System.Drawing.Point(222, 141)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(28, 16)
        Me.LabelControl9.TabIndex = 45
        Me.LabelControl9.Text = "KGS."
        '
        'tbxNONIMAL_WEIGHT
        '
        Me.tbxNONIMAL_WEIGHT.Location = New System.Drawing.Point(135, 138)
        Me.tbxNONIMAL_WEIGHT.Name = "tbxNONIMAL_WEIGHT"
        Me.tbxNONIMAL_WEIGHT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxNONIMAL_WEIGHT.Properties.Appearance.Options.UseFont = True
        Me.tbxNONIMAL_WEIGHT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.tbxNONIMAL_WEIGHT.Size = New System.Drawing.Size(81, 24)
        Me.tbxNONIMAL_WEIGHT.TabIndex = 44
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseTextOptions = True
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl8.Location = New System.Drawing.Point(25, 141)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(104, 16)
        Me.LabelControl8.TabIndex = 43
        Me.LabelControl8.Text = "น้ำหนักต่อ 1 ชิ้น :"
        '
        'TextEdit6
        '
        Me.TextEdit6.Location = New System.Drawing.Point(561, 110)
        Me.TextEdit6.Name = "TextEdit6"
        Me.TextEdit6.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit6.Properties.Appearance.Options.UseFont = True
        Me.TextEdit6.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TextEdit6.Size = New System.Drawing.Size(105, 24)
        Me.TextEdit6.TabIndex = 42
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseTextOptions = True
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl7.Location = New System.Drawing.Point(494, 113)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(61, 16)
        Me.LabelControl7.TabIndex = 41
        Me.LabelControl7.Text = "โปรเจคต์ :"
        '
        'CCODE
        '
        Me.CCODE.Location = New System.Drawing.Point(388, 110)
        Me.CCODE.Name = "CCODE"
        Me.CCODE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.CCODE.Properties.Appearance.Options.UseFont = True
        Me.CCODE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CCODE.Size = New System.Drawing.Size(60, 24)
        Me.CCODE.TabIndex = 40
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseTextOptions = True
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl6.Location = New System.Drawing.Point(316, 113)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(66, 16)
        Me.LabelControl6.TabIndex = 39
        Me.LabelControl6.Text = "ของลูกค้า :"
        '
        'tbxPROCESS
        '
        Me.tbxPROCESS.Location = New System.Drawing.Point(222, 110)
        Me.tbxPROCESS.Name = "tbxPROCESS"
        Me.tbxPROCESS.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxPROCESS.Properties.Appearance.Options.UseFont = True
        Me.tbxPROCESS.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.tbxPROCESS.Size = New System.Drawing.Size(60, 24)
        Me.tbxPROCESS.TabIndex = 38
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseTextOptions = True
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl5.Location = New System.Drawing.Point(24, 113)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(192, 16)
        Me.LabelControl5.TabIndex = 37
        Me.LabelControl5.Text = "จำนวน Process งานปั๊มทั้งหมด :"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.Location = New System.Drawing.Point(24, 73)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(84, 16)
        Me.LabelControl4.TabIndex = 36
        Me.LabelControl4.Text = "ชื่อภาษาไทย :"
        '
        'tbxPART_NAME2
        '
        Me.tbxPART_NAME2.Location = New System.Drawing.Point(114, 70)
        Me.tbxPART_NAME2.Name = "tbxPART_NAME2"
        Me.tbxPART_NAME2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxPART_NAME2.Properties.Appearance.Options.UseFont = True
        Me.tbxPART_NAME2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.tbxPART_NAME2.Size = New System.Drawing.Size(425, 24)
        Me.tbxPART_NAME2.TabIndex = 35
        '
        'tbxPART_NAME1
        '
        Me.tbxPART_NAME1.Location = New System.Drawing.Point(114, 42)
        Me.tbxPART_NAME1.Name = "tbxPART_NAME1"
        Me.tbxPART_NAME1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxPART_NAME1.Properties.Appearance.Options.UseFont = True
        Me.tbxPART_NAME1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.tbxPART_NAME1.Size = New System.Drawing.Size(425, 24)
        Me.tbxPART_NAME1.TabIndex = 34
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.Location = New System.Drawing.Point(25, 45)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(83, 16)
        Me.LabelControl3.TabIndex = 33
        Me.LabelControl3.Text = "PART NAME :"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.Location = New System.Drawing.Point(298, 17)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(98, 16)
        Me.LabelControl1.TabIndex = 32
        Me.LabelControl1.Text = "PART NUMBER :"
        '
        'tbxPART_NUMBER
        '
        Me.tbxPART_NUMBER.Location = New System.Drawing.Point(402, 14)
        Me.tbxPART_NUMBER.Name = "tbxPART_NUMBER"
        Me.tbxPART_NUMBER.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxPART_NUMBER.Properties.Appearance.Options.UseFont = True
        Me.tbxPART_NUMBER.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.tbxPART_NUMBER.Size = New System.Drawing.Size(137, 24)
        Me.tbxPART_NUMBER.TabIndex = 31
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.Location = New System.Drawing.Point(28, 17)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(80, 16)
        Me.LabelControl2.TabIndex = 30
        Me.LabelControl2.Text = "PART CODE :"
        '
        'tbxPART_CODE
        '
        Me.tbxPART_CODE.Location = New System.Drawing.Point(114, 14)
        Me.tbxPART_CODE.Name = "tbxPART_CODE"
        Me.tbxPART_CODE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxPART_CODE.Properties.Appearance.Options.UseFont = True
        Me.tbxPART_CODE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.tbxPART_CODE.Size = New System.Drawing.Size(137, 24)
        Me.tbxPART_CODE.TabIndex = 29
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.BackColor = System.Drawing.Color.Silver
        Me.GroupControl1.AppearanceCaption.BackColor2 = System.Drawing.Color.Silver
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.Options.UseBackColor = True
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.LabelControl28)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

End Class
