Partial Class PSP02
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblScreenName = New DevExpress.XtraEditors.LabelControl
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.TbxPONO_from_request = New EVREREX.textboxSearchPFRF
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl
        Me.BtnAdd = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.TbxLastNo = New DevExpress.XtraEditors.TextEdit
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.TbxBLDate = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl34 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl
        Me.ChkTaxOnly = New DevExpress.XtraEditors.CheckEdit
        Me.TbxPS_CODE = New EVREREX.textboxSearchPFRF
        Me.TbxPS_NO = New EVREREX.textboxSearchPFRF
        Me.TbxVCode = New EVREREX.textboxSearchPFRF
        Me.TbxStampNo = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl
        Me.TbxVName2 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl
        Me.TbxREM = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.TbxPS_NAME = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl
        Me.ChkCASH_FLAG = New DevExpress.XtraEditors.CheckEdit
        Me.TbxVAT_NO = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl
        Me.TbxVAT_PCT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl
        Me.ChkREFUND_FLAG = New DevExpress.XtraEditors.CheckEdit
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl
        Me.ChkVAT_FLAG = New DevExpress.XtraEditors.CheckEdit
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl
        Me.TbxVCREDIT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl
        Me.TbxINV_DATE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl
        Me.TbxVAT_REFNO = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl
        Me.TbxDO_NO = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.ChkSERVICE_FLAG = New DevExpress.XtraEditors.CheckEdit
        Me.TbxVName = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.TbxDUE_DATE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.TbxPS_DATE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.btnCLEAR = New DevExpress.XtraEditors.SimpleButton
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.tbxUPDATE_DATE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.tbxUSER_ID = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.btnSAVE = New DevExpress.XtraEditors.SimpleButton
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.DataSet1 = New System.Data.DataSet
        Me.DataTable1 = New System.Data.DataTable
        Me.DataColumn1 = New System.Data.DataColumn
        Me.DataColumn2 = New System.Data.DataColumn
        Me.DataColumn3 = New System.Data.DataColumn
        Me.DataColumn4 = New System.Data.DataColumn
        Me.DataColumn5 = New System.Data.DataColumn
        Me.DataColumn6 = New System.Data.DataColumn
        Me.DataColumn7 = New System.Data.DataColumn
        Me.DataColumn8 = New System.Data.DataColumn
        Me.DataColumn9 = New System.Data.DataColumn
        Me.DataColumn10 = New System.Data.DataColumn
        Me.DataColumn11 = New System.Data.DataColumn
        Me.DataColumn12 = New System.Data.DataColumn
        Me.DataColumn13 = New System.Data.DataColumn
        Me.DataColumn14 = New System.Data.DataColumn
        Me.DataColumn15 = New System.Data.DataColumn
        Me.DataColumn16 = New System.Data.DataColumn
        Me.DataColumn33 = New System.Data.DataColumn
        Me.DataColumn34 = New System.Data.DataColumn
        Me.DataColumn35 = New System.Data.DataColumn
        Me.DataColumn39 = New System.Data.DataColumn
        Me.DataColumn41 = New System.Data.DataColumn
        Me.DataColumn42 = New System.Data.DataColumn
        Me.DataColumn43 = New System.Data.DataColumn
        Me.DataColumn47 = New System.Data.DataColumn
        Me.DataColumn49 = New System.Data.DataColumn
        Me.DataColumn51 = New System.Data.DataColumn
        Me.DataColumn53 = New System.Data.DataColumn
        Me.DataColumn63 = New System.Data.DataColumn
        Me.DataColumn69 = New System.Data.DataColumn
        Me.DataColumn70 = New System.Data.DataColumn
        Me.DataTable2 = New System.Data.DataTable
        Me.DataColumn17 = New System.Data.DataColumn
        Me.DataColumn18 = New System.Data.DataColumn
        Me.DataColumn19 = New System.Data.DataColumn
        Me.DataColumn20 = New System.Data.DataColumn
        Me.DataColumn21 = New System.Data.DataColumn
        Me.DataColumn22 = New System.Data.DataColumn
        Me.DataColumn23 = New System.Data.DataColumn
        Me.DataColumn24 = New System.Data.DataColumn
        Me.DataColumn25 = New System.Data.DataColumn
        Me.DataColumn26 = New System.Data.DataColumn
        Me.DataColumn27 = New System.Data.DataColumn
        Me.DataColumn28 = New System.Data.DataColumn
        Me.DataColumn29 = New System.Data.DataColumn
        Me.DataColumn30 = New System.Data.DataColumn
        Me.DataColumn31 = New System.Data.DataColumn
        Me.DataColumn32 = New System.Data.DataColumn
        Me.DataColumn36 = New System.Data.DataColumn
        Me.DataColumn37 = New System.Data.DataColumn
        Me.DataColumn38 = New System.Data.DataColumn
        Me.DataColumn40 = New System.Data.DataColumn
        Me.DataColumn44 = New System.Data.DataColumn
        Me.DataColumn45 = New System.Data.DataColumn
        Me.DataColumn46 = New System.Data.DataColumn
        Me.DataColumn48 = New System.Data.DataColumn
        Me.DataColumn50 = New System.Data.DataColumn
        Me.DataColumn52 = New System.Data.DataColumn
        Me.DataColumn71 = New System.Data.DataColumn
        Me.DataTable3 = New System.Data.DataTable
        Me.DataColumn54 = New System.Data.DataColumn
        Me.DataColumn55 = New System.Data.DataColumn
        Me.DataColumn56 = New System.Data.DataColumn
        Me.DataColumn57 = New System.Data.DataColumn
        Me.DataColumn58 = New System.Data.DataColumn
        Me.DataColumn59 = New System.Data.DataColumn
        Me.DataColumn60 = New System.Data.DataColumn
        Me.DataColumn61 = New System.Data.DataColumn
        Me.DataColumn62 = New System.Data.DataColumn
        Me.DataColumn64 = New System.Data.DataColumn
        Me.DataColumn65 = New System.Data.DataColumn
        Me.DataColumn66 = New System.Data.DataColumn
        Me.DataColumn67 = New System.Data.DataColumn
        Me.DataColumn68 = New System.Data.DataColumn
        Me.DataColumn72 = New System.Data.DataColumn
        Me.DataColumn73 = New System.Data.DataColumn
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colITEM = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPO_ITEM = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colACODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.repACode = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.colANAME = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPRODUCT_CODE1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.repPCODE = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.colPNAME = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPSIZE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPQTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResDecimal2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colPUNIT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.repUnit = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colBAMT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDISCOUNT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPCT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colGCODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPPRC1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResDecimal6 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.ResInt = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.ResDate = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.ResChecker = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.ResPO = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.ResACCODE = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.RepPNAME = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.TbxSpecialDiscount = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.TbxTOTAL_AMT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.TbxVAT_AMT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.TbxDISCOUNT_BF_VAT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.TbxPS_AMT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl
        Me.btnCANCEL = New DevExpress.XtraEditors.SimpleButton
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl
        Me.SplitContainerControl2 = New DevExpress.XtraEditors.SplitContainerControl
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl
        Me.BtnSearch = New DevExpress.XtraEditors.SimpleButton
        Me.TbxPONo = New EVREREX.textboxSearchPFRF
        Me.BtnSelectAll = New DevExpress.XtraEditors.SimpleButton
        Me.BtnSelect = New DevExpress.XtraEditors.SimpleButton
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPRODUCT_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colGCODE1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colACODE1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colANAME1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPPRC = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepDecimal6 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.RepositoryItemTextEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.RepositoryItemTextEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.RepositoryItemTextEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.RepositoryItemTextEdit6 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.BtnSearchByINV = New DevExpress.XtraEditors.SimpleButton
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLastNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.TbxBLDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkTaxOnly.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxStampNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVName2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxREM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPS_NAME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkCASH_FLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVAT_NO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVAT_PCT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkREFUND_FLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkVAT_FLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVCREDIT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxINV_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVAT_REFNO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDO_NO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkSERVICE_FLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDUE_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPS_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.tbxUPDATE_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxUSER_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repACode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repPCODE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResDecimal2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repUnit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResDecimal6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResInt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResChecker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResPO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResACCODE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepPNAME, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.TbxSpecialDiscount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTOTAL_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVAT_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDISCOUNT_BF_VAT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPS_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl2.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepDecimal6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.header_bg
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.lblScreenName)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.TbxPONO_from_request)
        Me.Panel1.Controls.Add(Me.LabelControl27)
        Me.Panel1.Controls.Add(Me.BtnAdd)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1016, 45)
        Me.Panel1.TabIndex = 0
        '
        'lblScreenName
        '
        Me.lblScreenName.Appearance.Font = New System.Drawing.Font("Browallia New", 24.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScreenName.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblScreenName.Appearance.Options.UseFont = True
        Me.lblScreenName.Appearance.Options.UseForeColor = True
        Me.lblScreenName.Location = New System.Drawing.Point(23, 3)
        Me.lblScreenName.Name = "lblScreenName"
        Me.lblScreenName.Size = New System.Drawing.Size(444, 41)
        Me.lblScreenName.TabIndex = 0
        Me.lblScreenName.Text = "PSP02  กรอกรับจากการสั่งซื้อ, สั่งซ่อม, สั่งทำ"
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = My.Resources.Resources.header_logo
        Me.PictureBox1.Location = New System.Drawing.Point(971, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(45, 44)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'TbxPONO_from_request
        '
        Me.TbxPONO_from_request.Location = New System.Drawing.Point(766, 12)
        Me.TbxPONO_from_request.Name = "TbxPONO_from_request"
        Me.TbxPONO_from_request.Size = New System.Drawing.Size(116, 22)
        Me.TbxPONO_from_request.TabIndex = 16
        Me.TbxPONO_from_request.Visible = False
        '
        'LabelControl27
        '
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl27.Appearance.Options.UseFont = True
        Me.LabelControl27.Appearance.Options.UseTextOptions = True
        Me.LabelControl27.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl27.Location = New System.Drawing.Point(692, 15)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(68, 16)
        Me.LabelControl27.TabIndex = 15
        Me.LabelControl27.Text = "เลขที่ P/O :"
        Me.LabelControl27.Visible = False
        '
        'BtnAdd
        '
        Me.BtnAdd.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BtnAdd.Appearance.Options.UseFont = True
        Me.BtnAdd.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.BtnAdd.Image = My.Resources.Resources.add_16x16
        Me.BtnAdd.Location = New System.Drawing.Point(894, 12)
        Me.BtnAdd.Name = "BtnAdd"
        Me.BtnAdd.Size = New System.Drawing.Size(78, 22)
        Me.BtnAdd.TabIndex = 17
        Me.BtnAdd.Text = "ADD"
        Me.BtnAdd.Visible = False
        '
        'LabelControl31
        '
        Me.LabelControl31.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl31.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl31.Appearance.Options.UseFont = True
        Me.LabelControl31.Appearance.Options.UseForeColor = True
        Me.LabelControl31.Appearance.Options.UseTextOptions = True
        Me.LabelControl31.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl31.Location = New System.Drawing.Point(311, 31)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(295, 16)
        Me.LabelControl31.TabIndex = 8
        Me.LabelControl31.Text = "[กรณีเพิ่มใหม่ ไม่ต้องระบุเลขที่กรอก ระบบจะกำหนดให้]"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseTextOptions = True
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl8.Location = New System.Drawing.Point(483, 7)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(71, 16)
        Me.LabelControl8.TabIndex = 4
        Me.LabelControl8.Text = "เลขหลังสุด :"
        '
        'TbxLastNo
        '
        Me.TbxLastNo.Enabled = False
        Me.TbxLastNo.EnterMoveNextControl = True
        Me.TbxLastNo.Location = New System.Drawing.Point(560, 2)
        Me.TbxLastNo.Name = "TbxLastNo"
        Me.TbxLastNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxLastNo.Properties.Appearance.Options.UseFont = True
        Me.TbxLastNo.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TbxLastNo.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxLastNo.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TbxLastNo.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TbxLastNo.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TbxLastNo.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TbxLastNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxLastNo.Properties.ReadOnly = True
        Me.TbxLastNo.Size = New System.Drawing.Size(95, 24)
        Me.TbxLastNo.TabIndex = 5
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.BtnSearchByINV)
        Me.PanelControl1.Controls.Add(Me.TbxBLDate)
        Me.PanelControl1.Controls.Add(Me.LabelControl34)
        Me.PanelControl1.Controls.Add(Me.LabelControl33)
        Me.PanelControl1.Controls.Add(Me.ChkTaxOnly)
        Me.PanelControl1.Controls.Add(Me.TbxPS_CODE)
        Me.PanelControl1.Controls.Add(Me.TbxPS_NO)
        Me.PanelControl1.Controls.Add(Me.TbxVCode)
        Me.PanelControl1.Controls.Add(Me.LabelControl31)
        Me.PanelControl1.Controls.Add(Me.TbxStampNo)
        Me.PanelControl1.Controls.Add(Me.LabelControl28)
        Me.PanelControl1.Controls.Add(Me.TbxVName2)
        Me.PanelControl1.Controls.Add(Me.LabelControl26)
        Me.PanelControl1.Controls.Add(Me.TbxREM)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.TbxPS_NAME)
        Me.PanelControl1.Controls.Add(Me.LabelControl25)
        Me.PanelControl1.Controls.Add(Me.LabelControl24)
        Me.PanelControl1.Controls.Add(Me.ChkCASH_FLAG)
        Me.PanelControl1.Controls.Add(Me.TbxVAT_NO)
        Me.PanelControl1.Controls.Add(Me.LabelControl23)
        Me.PanelControl1.Controls.Add(Me.LabelControl22)
        Me.PanelControl1.Controls.Add(Me.TbxVAT_PCT)
        Me.PanelControl1.Controls.Add(Me.LabelControl21)
        Me.PanelControl1.Controls.Add(Me.LabelControl20)
        Me.PanelControl1.Controls.Add(Me.ChkREFUND_FLAG)
        Me.PanelControl1.Controls.Add(Me.LabelControl19)
        Me.PanelControl1.Controls.Add(Me.ChkVAT_FLAG)
        Me.PanelControl1.Controls.Add(Me.LabelControl18)
        Me.PanelControl1.Controls.Add(Me.TbxVCREDIT)
        Me.PanelControl1.Controls.Add(Me.LabelControl17)
        Me.PanelControl1.Controls.Add(Me.TbxINV_DATE)
        Me.PanelControl1.Controls.Add(Me.LabelControl16)
        Me.PanelControl1.Controls.Add(Me.TbxVAT_REFNO)
        Me.PanelControl1.Controls.Add(Me.LabelControl15)
        Me.PanelControl1.Controls.Add(Me.TbxDO_NO)
        Me.PanelControl1.Controls.Add(Me.LabelControl14)
        Me.PanelControl1.Controls.Add(Me.LabelControl13)
        Me.PanelControl1.Controls.Add(Me.LabelControl8)
        Me.PanelControl1.Controls.Add(Me.LabelControl11)
        Me.PanelControl1.Controls.Add(Me.ChkSERVICE_FLAG)
        Me.PanelControl1.Controls.Add(Me.TbxLastNo)
        Me.PanelControl1.Controls.Add(Me.TbxVName)
        Me.PanelControl1.Controls.Add(Me.LabelControl5)
        Me.PanelControl1.Controls.Add(Me.TbxDUE_DATE)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Controls.Add(Me.TbxPS_DATE)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Location = New System.Drawing.Point(1, 1)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1000, 214)
        Me.PanelControl1.TabIndex = 0
        Me.PanelControl1.Text = "PanelControl1"
        '
        'TbxBLDate
        '
        Me.TbxBLDate.EnterMoveNextControl = True
        Me.TbxBLDate.Location = New System.Drawing.Point(758, 27)
        Me.TbxBLDate.Name = "TbxBLDate"
        Me.TbxBLDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxBLDate.Properties.Appearance.Options.UseFont = True
        Me.TbxBLDate.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxBLDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxBLDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxBLDate.Size = New System.Drawing.Size(95, 24)
        Me.TbxBLDate.TabIndex = 10
        '
        'LabelControl34
        '
        Me.LabelControl34.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl34.Appearance.Options.UseFont = True
        Me.LabelControl34.Appearance.Options.UseTextOptions = True
        Me.LabelControl34.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl34.Location = New System.Drawing.Point(684, 32)
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.Size = New System.Drawing.Size(69, 16)
        Me.LabelControl34.TabIndex = 9
        Me.LabelControl34.Text = "B/L DATE :"
        '
        'LabelControl33
        '
        Me.LabelControl33.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl33.Appearance.Options.UseFont = True
        Me.LabelControl33.Appearance.Options.UseTextOptions = True
        Me.LabelControl33.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl33.Location = New System.Drawing.Point(716, 108)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Size = New System.Drawing.Size(106, 16)
        Me.LabelControl33.TabIndex = 32
        Me.LabelControl33.Text = "คิดเฉพาะภาษีซื้อ :"
        '
        'ChkTaxOnly
        '
        Me.ChkTaxOnly.Location = New System.Drawing.Point(828, 107)
        Me.ChkTaxOnly.Name = "ChkTaxOnly"
        Me.ChkTaxOnly.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkTaxOnly.Properties.Appearance.Options.UseFont = True
        Me.ChkTaxOnly.Properties.Caption = "ใช่"
        Me.ChkTaxOnly.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.ChkTaxOnly.Size = New System.Drawing.Size(52, 21)
        Me.ChkTaxOnly.TabIndex = 33
        '
        'TbxPS_CODE
        '
        Me.TbxPS_CODE.Location = New System.Drawing.Point(479, 131)
        Me.TbxPS_CODE.Name = "TbxPS_CODE"
        Me.TbxPS_CODE.Size = New System.Drawing.Size(86, 22)
        Me.TbxPS_CODE.TabIndex = 39
        '
        'TbxPS_NO
        '
        Me.TbxPS_NO.Location = New System.Drawing.Point(311, 3)
        Me.TbxPS_NO.Name = "TbxPS_NO"
        Me.TbxPS_NO.Size = New System.Drawing.Size(162, 22)
        Me.TbxPS_NO.TabIndex = 3
        '
        'TbxVCode
        '
        Me.TbxVCode.Location = New System.Drawing.Point(122, 79)
        Me.TbxVCode.Name = "TbxVCode"
        Me.TbxVCode.Size = New System.Drawing.Size(95, 22)
        Me.TbxVCode.TabIndex = 18
        '
        'TbxStampNo
        '
        Me.TbxStampNo.EnterMoveNextControl = True
        Me.TbxStampNo.Location = New System.Drawing.Point(122, 27)
        Me.TbxStampNo.Name = "TbxStampNo"
        Me.TbxStampNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxStampNo.Properties.Appearance.Options.UseFont = True
        Me.TbxStampNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxStampNo.Properties.Mask.EditMask = "([A-Z])([0-9]{2})(0?[1-9]|1[012])([012]?[1-9]|[123]0|31)([0-9]{3})"
        Me.TbxStampNo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxStampNo.Size = New System.Drawing.Size(95, 24)
        Me.TbxStampNo.TabIndex = 7
        '
        'LabelControl28
        '
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl28.Appearance.Options.UseFont = True
        Me.LabelControl28.Appearance.Options.UseTextOptions = True
        Me.LabelControl28.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl28.Location = New System.Drawing.Point(42, 30)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(74, 16)
        Me.LabelControl28.TabIndex = 6
        Me.LabelControl28.Text = "Stamp No. :"
        '
        'TbxVName2
        '
        Me.TbxVName2.EnterMoveNextControl = True
        Me.TbxVName2.Location = New System.Drawing.Point(120, 182)
        Me.TbxVName2.Name = "TbxVName2"
        Me.TbxVName2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxVName2.Properties.Appearance.Options.UseFont = True
        Me.TbxVName2.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TbxVName2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxVName2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TbxVName2.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TbxVName2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TbxVName2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TbxVName2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxVName2.Size = New System.Drawing.Size(760, 24)
        Me.TbxVName2.TabIndex = 46
        '
        'LabelControl26
        '
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl26.Appearance.Options.UseFont = True
        Me.LabelControl26.Appearance.Options.UseTextOptions = True
        Me.LabelControl26.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl26.Location = New System.Drawing.Point(6, 186)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(108, 16)
        Me.LabelControl26.TabIndex = 45
        Me.LabelControl26.Text = "ชื่อบริษัท/ร้านค้า :"
        '
        'TbxREM
        '
        Me.TbxREM.EnterMoveNextControl = True
        Me.TbxREM.Location = New System.Drawing.Point(328, 156)
        Me.TbxREM.Name = "TbxREM"
        Me.TbxREM.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxREM.Properties.Appearance.Options.UseFont = True
        Me.TbxREM.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TbxREM.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxREM.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TbxREM.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TbxREM.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TbxREM.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TbxREM.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxREM.Size = New System.Drawing.Size(552, 24)
        Me.TbxREM.TabIndex = 44
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.Location = New System.Drawing.Point(226, 161)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(96, 16)
        Me.LabelControl2.TabIndex = 43
        Me.LabelControl2.Text = "อธิบายรายการ :"
        '
        'TbxPS_NAME
        '
        Me.TbxPS_NAME.Enabled = False
        Me.TbxPS_NAME.EnterMoveNextControl = True
        Me.TbxPS_NAME.Location = New System.Drawing.Point(571, 130)
        Me.TbxPS_NAME.Name = "TbxPS_NAME"
        Me.TbxPS_NAME.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxPS_NAME.Properties.Appearance.Options.UseFont = True
        Me.TbxPS_NAME.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TbxPS_NAME.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxPS_NAME.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TbxPS_NAME.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TbxPS_NAME.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TbxPS_NAME.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TbxPS_NAME.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxPS_NAME.Size = New System.Drawing.Size(309, 24)
        Me.TbxPS_NAME.TabIndex = 40
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl25.Appearance.Options.UseFont = True
        Me.LabelControl25.Appearance.Options.UseTextOptions = True
        Me.LabelControl25.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl25.Location = New System.Drawing.Point(402, 134)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(71, 16)
        Me.LabelControl25.TabIndex = 38
        Me.LabelControl25.Text = "ประเภทซื้อ :"
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl24.Appearance.Options.UseFont = True
        Me.LabelControl24.Appearance.Options.UseTextOptions = True
        Me.LabelControl24.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl24.Location = New System.Drawing.Point(274, 133)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(46, 16)
        Me.LabelControl24.TabIndex = 36
        Me.LabelControl24.Text = "เงินสด :"
        '
        'ChkCASH_FLAG
        '
        Me.ChkCASH_FLAG.Location = New System.Drawing.Point(326, 130)
        Me.ChkCASH_FLAG.Name = "ChkCASH_FLAG"
        Me.ChkCASH_FLAG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkCASH_FLAG.Properties.Appearance.Options.UseFont = True
        Me.ChkCASH_FLAG.Properties.Caption = "ใช่"
        Me.ChkCASH_FLAG.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.ChkCASH_FLAG.Size = New System.Drawing.Size(52, 21)
        Me.ChkCASH_FLAG.TabIndex = 37
        '
        'TbxVAT_NO
        '
        Me.TbxVAT_NO.EnterMoveNextControl = True
        Me.TbxVAT_NO.Location = New System.Drawing.Point(122, 129)
        Me.TbxVAT_NO.Name = "TbxVAT_NO"
        Me.TbxVAT_NO.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxVAT_NO.Properties.Appearance.Options.UseFont = True
        Me.TbxVAT_NO.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxVAT_NO.Properties.MaxLength = 10
        Me.TbxVAT_NO.Size = New System.Drawing.Size(95, 24)
        Me.TbxVAT_NO.TabIndex = 35
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.Appearance.Options.UseTextOptions = True
        Me.LabelControl23.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl23.Location = New System.Drawing.Point(56, 133)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl23.TabIndex = 34
        Me.LabelControl23.Text = "VAT NO. :"
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Appearance.Options.UseTextOptions = True
        Me.LabelControl22.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl22.Location = New System.Drawing.Point(551, 109)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(14, 16)
        Me.LabelControl22.TabIndex = 29
        Me.LabelControl22.Text = "%"
        '
        'TbxVAT_PCT
        '
        Me.TbxVAT_PCT.EnterMoveNextControl = True
        Me.TbxVAT_PCT.Location = New System.Drawing.Point(479, 105)
        Me.TbxVAT_PCT.Name = "TbxVAT_PCT"
        Me.TbxVAT_PCT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxVAT_PCT.Properties.Appearance.Options.UseFont = True
        Me.TbxVAT_PCT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxVAT_PCT.Properties.Mask.EditMask = "n"
        Me.TbxVAT_PCT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxVAT_PCT.Properties.MaxLength = 10
        Me.TbxVAT_PCT.Size = New System.Drawing.Size(66, 24)
        Me.TbxVAT_PCT.TabIndex = 28
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Appearance.Options.UseTextOptions = True
        Me.LabelControl21.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl21.Location = New System.Drawing.Point(420, 110)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(53, 16)
        Me.LabelControl21.TabIndex = 27
        Me.LabelControl21.Text = "% VAT :"
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Appearance.Options.UseTextOptions = True
        Me.LabelControl20.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl20.Location = New System.Drawing.Point(581, 108)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl20.TabIndex = 30
        Me.LabelControl20.Text = "ขอคืนได้ :"
        '
        'ChkREFUND_FLAG
        '
        Me.ChkREFUND_FLAG.Location = New System.Drawing.Point(644, 107)
        Me.ChkREFUND_FLAG.Name = "ChkREFUND_FLAG"
        Me.ChkREFUND_FLAG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkREFUND_FLAG.Properties.Appearance.Options.UseFont = True
        Me.ChkREFUND_FLAG.Properties.Caption = "ใช่"
        Me.ChkREFUND_FLAG.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.ChkREFUND_FLAG.Size = New System.Drawing.Size(52, 21)
        Me.ChkREFUND_FLAG.TabIndex = 31
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Appearance.Options.UseTextOptions = True
        Me.LabelControl19.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl19.Location = New System.Drawing.Point(272, 108)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(48, 16)
        Me.LabelControl19.TabIndex = 25
        Me.LabelControl19.Text = "มี VAT :"
        '
        'ChkVAT_FLAG
        '
        Me.ChkVAT_FLAG.Location = New System.Drawing.Point(326, 107)
        Me.ChkVAT_FLAG.Name = "ChkVAT_FLAG"
        Me.ChkVAT_FLAG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkVAT_FLAG.Properties.Appearance.Options.UseFont = True
        Me.ChkVAT_FLAG.Properties.Caption = "ใช่"
        Me.ChkVAT_FLAG.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.ChkVAT_FLAG.Size = New System.Drawing.Size(52, 21)
        Me.ChkVAT_FLAG.TabIndex = 26
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Appearance.Options.UseTextOptions = True
        Me.LabelControl18.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl18.Location = New System.Drawing.Point(861, 82)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(16, 16)
        Me.LabelControl18.TabIndex = 22
        Me.LabelControl18.Text = "วัน"
        '
        'TbxVCREDIT
        '
        Me.TbxVCREDIT.EnterMoveNextControl = True
        Me.TbxVCREDIT.Location = New System.Drawing.Point(758, 78)
        Me.TbxVCREDIT.Name = "TbxVCREDIT"
        Me.TbxVCREDIT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxVCREDIT.Properties.Appearance.Options.UseFont = True
        Me.TbxVCREDIT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxVCREDIT.Properties.MaxLength = 10
        Me.TbxVCREDIT.Properties.ReadOnly = True
        Me.TbxVCREDIT.Size = New System.Drawing.Size(95, 24)
        Me.TbxVCREDIT.TabIndex = 21
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Appearance.Options.UseTextOptions = True
        Me.LabelControl17.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl17.Location = New System.Drawing.Point(705, 84)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(47, 16)
        Me.LabelControl17.TabIndex = 20
        Me.LabelControl17.Text = "เครดิต :"
        '
        'TbxINV_DATE
        '
        Me.TbxINV_DATE.EnterMoveNextControl = True
        Me.TbxINV_DATE.Location = New System.Drawing.Point(758, 53)
        Me.TbxINV_DATE.Name = "TbxINV_DATE"
        Me.TbxINV_DATE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxINV_DATE.Properties.Appearance.Options.UseFont = True
        Me.TbxINV_DATE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxINV_DATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxINV_DATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxINV_DATE.Size = New System.Drawing.Size(95, 24)
        Me.TbxINV_DATE.TabIndex = 16
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Appearance.Options.UseTextOptions = True
        Me.LabelControl16.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl16.Location = New System.Drawing.Point(677, 58)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(75, 16)
        Me.LabelControl16.TabIndex = 15
        Me.LabelControl16.Text = "วันที่ใน INV :"
        '
        'TbxVAT_REFNO
        '
        Me.TbxVAT_REFNO.EnterMoveNextControl = True
        Me.TbxVAT_REFNO.Location = New System.Drawing.Point(434, 53)
        Me.TbxVAT_REFNO.Name = "TbxVAT_REFNO"
        Me.TbxVAT_REFNO.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxVAT_REFNO.Properties.Appearance.Options.UseFont = True
        Me.TbxVAT_REFNO.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxVAT_REFNO.Properties.MaxLength = 255
        Me.TbxVAT_REFNO.Size = New System.Drawing.Size(221, 24)
        Me.TbxVAT_REFNO.TabIndex = 14
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Appearance.Options.UseTextOptions = True
        Me.LabelControl15.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl15.Location = New System.Drawing.Point(359, 57)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(69, 16)
        Me.LabelControl15.TabIndex = 13
        Me.LabelControl15.Text = "INV. TAX. :"
        '
        'TbxDO_NO
        '
        Me.TbxDO_NO.EnterMoveNextControl = True
        Me.TbxDO_NO.Location = New System.Drawing.Point(122, 53)
        Me.TbxDO_NO.Name = "TbxDO_NO"
        Me.TbxDO_NO.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxDO_NO.Properties.Appearance.Options.UseFont = True
        Me.TbxDO_NO.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxDO_NO.Properties.MaxLength = 255
        Me.TbxDO_NO.Size = New System.Drawing.Size(221, 24)
        Me.TbxDO_NO.TabIndex = 12
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Appearance.Options.UseTextOptions = True
        Me.LabelControl14.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl14.Location = New System.Drawing.Point(47, 56)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(69, 16)
        Me.LabelControl14.TabIndex = 11
        Me.LabelControl14.Text = "D/O, INV. :"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseTextOptions = True
        Me.LabelControl13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl13.Location = New System.Drawing.Point(233, 6)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl13.TabIndex = 2
        Me.LabelControl13.Text = "เลขที่กรอก :"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseTextOptions = True
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl11.Location = New System.Drawing.Point(45, 161)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(71, 16)
        Me.LabelControl11.TabIndex = 41
        Me.LabelControl11.Text = "งานบริการ :"
        '
        'ChkSERVICE_FLAG
        '
        Me.ChkSERVICE_FLAG.Location = New System.Drawing.Point(122, 158)
        Me.ChkSERVICE_FLAG.Name = "ChkSERVICE_FLAG"
        Me.ChkSERVICE_FLAG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkSERVICE_FLAG.Properties.Appearance.Options.UseFont = True
        Me.ChkSERVICE_FLAG.Properties.Caption = "ใช่"
        Me.ChkSERVICE_FLAG.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.ChkSERVICE_FLAG.Size = New System.Drawing.Size(52, 21)
        Me.ChkSERVICE_FLAG.TabIndex = 42
        '
        'TbxVName
        '
        Me.TbxVName.Enabled = False
        Me.TbxVName.EnterMoveNextControl = True
        Me.TbxVName.Location = New System.Drawing.Point(219, 78)
        Me.TbxVName.Name = "TbxVName"
        Me.TbxVName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxVName.Properties.Appearance.Options.UseFont = True
        Me.TbxVName.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TbxVName.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxVName.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TbxVName.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TbxVName.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TbxVName.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TbxVName.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxVName.Size = New System.Drawing.Size(436, 24)
        Me.TbxVName.TabIndex = 19
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseTextOptions = True
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl5.Location = New System.Drawing.Point(73, 82)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(43, 16)
        Me.LabelControl5.TabIndex = 17
        Me.LabelControl5.Text = "ผู้ขาย :"
        '
        'TbxDUE_DATE
        '
        Me.TbxDUE_DATE.EnterMoveNextControl = True
        Me.TbxDUE_DATE.Location = New System.Drawing.Point(122, 104)
        Me.TbxDUE_DATE.Name = "TbxDUE_DATE"
        Me.TbxDUE_DATE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxDUE_DATE.Properties.Appearance.Options.UseFont = True
        Me.TbxDUE_DATE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxDUE_DATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxDUE_DATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxDUE_DATE.Properties.ReadOnly = True
        Me.TbxDUE_DATE.Size = New System.Drawing.Size(95, 24)
        Me.TbxDUE_DATE.TabIndex = 24
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.Location = New System.Drawing.Point(47, 108)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(69, 16)
        Me.LabelControl3.TabIndex = 23
        Me.LabelControl3.Text = "Due Date :"
        '
        'TbxPS_DATE
        '
        Me.TbxPS_DATE.EnterMoveNextControl = True
        Me.TbxPS_DATE.Location = New System.Drawing.Point(122, 2)
        Me.TbxPS_DATE.Name = "TbxPS_DATE"
        Me.TbxPS_DATE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxPS_DATE.Properties.Appearance.Options.UseFont = True
        Me.TbxPS_DATE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxPS_DATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxPS_DATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxPS_DATE.Size = New System.Drawing.Size(95, 24)
        Me.TbxPS_DATE.TabIndex = 1
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.Location = New System.Drawing.Point(49, 6)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(67, 16)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "วันที่กรอก :"
        '
        'btnCLEAR
        '
        Me.btnCLEAR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCLEAR.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnCLEAR.Appearance.Options.UseFont = True
        Me.btnCLEAR.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnCLEAR.Image = My.Resources.Resources.refresh_32
        Me.btnCLEAR.Location = New System.Drawing.Point(903, 687)
        Me.btnCLEAR.Name = "btnCLEAR"
        Me.btnCLEAR.Size = New System.Drawing.Size(108, 42)
        Me.btnCLEAR.TabIndex = 4
        Me.btnCLEAR.Text = "Clear"
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.tbxUPDATE_DATE)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.tbxUSER_ID)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Location = New System.Drawing.Point(109, 687)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(674, 42)
        Me.GroupControl1.TabIndex = 2
        Me.GroupControl1.Text = "GroupControl1"
        '
        'tbxUPDATE_DATE
        '
        Me.tbxUPDATE_DATE.Enabled = False
        Me.tbxUPDATE_DATE.Location = New System.Drawing.Point(292, 10)
        Me.tbxUPDATE_DATE.Name = "tbxUPDATE_DATE"
        Me.tbxUPDATE_DATE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxUPDATE_DATE.Properties.Appearance.Options.UseFont = True
        Me.tbxUPDATE_DATE.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tbxUPDATE_DATE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxUPDATE_DATE.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbxUPDATE_DATE.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.tbxUPDATE_DATE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.tbxUPDATE_DATE.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.tbxUPDATE_DATE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.tbxUPDATE_DATE.Size = New System.Drawing.Size(107, 24)
        Me.tbxUPDATE_DATE.TabIndex = 3
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseTextOptions = True
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl7.Location = New System.Drawing.Point(205, 13)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(81, 16)
        Me.LabelControl7.TabIndex = 2
        Me.LabelControl7.Text = "Updated at :"
        '
        'tbxUSER_ID
        '
        Me.tbxUSER_ID.Enabled = False
        Me.tbxUSER_ID.Location = New System.Drawing.Point(80, 10)
        Me.tbxUSER_ID.Name = "tbxUSER_ID"
        Me.tbxUSER_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxUSER_ID.Properties.Appearance.Options.UseFont = True
        Me.tbxUSER_ID.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tbxUSER_ID.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxUSER_ID.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbxUSER_ID.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.tbxUSER_ID.Properties.AppearanceDisabled.Options.UseFont = True
        Me.tbxUSER_ID.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.tbxUSER_ID.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.tbxUSER_ID.Size = New System.Drawing.Size(107, 24)
        Me.tbxUSER_ID.TabIndex = 1
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseTextOptions = True
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl6.Location = New System.Drawing.Point(18, 13)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(56, 16)
        Me.LabelControl6.TabIndex = 0
        Me.LabelControl6.Text = "User ID :"
        '
        'btnSAVE
        '
        Me.btnSAVE.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSAVE.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnSAVE.Appearance.Options.UseFont = True
        Me.btnSAVE.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnSAVE.Image = My.Resources.Resources.diskette_32_Green
        Me.btnSAVE.Location = New System.Drawing.Point(789, 687)
        Me.btnSAVE.Name = "btnSAVE"
        Me.btnSAVE.Size = New System.Drawing.Size(108, 42)
        Me.btnSAVE.TabIndex = 3
        Me.btnSAVE.Text = "Save"
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.GridControl1)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(1002, 198)
        Me.GroupControl3.TabIndex = 0
        Me.GroupControl3.Text = "รายละเอียดรายการซื้อ, ซ่อม  (จำนวน item สูงสุด = 99 item)"
        '
        'GridControl1
        '
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(2, 20)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ResInt, Me.ResDecimal2, Me.ResDate, Me.ResChecker, Me.ResPO, Me.repUnit, Me.ResACCODE, Me.repACode, Me.repPCODE, Me.RepPNAME, Me.ResDecimal6})
        Me.GridControl1.Size = New System.Drawing.Size(998, 176)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.UseEmbeddedNavigator = True
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1, Me.DataTable2, Me.DataTable3})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn33, Me.DataColumn34, Me.DataColumn35, Me.DataColumn39, Me.DataColumn41, Me.DataColumn42, Me.DataColumn43, Me.DataColumn47, Me.DataColumn49, Me.DataColumn51, Me.DataColumn53, Me.DataColumn63, Me.DataColumn69, Me.DataColumn70})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "ACODE"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "PNAME"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "PSIZE"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "PQTY"
        Me.DataColumn4.DataType = GetType(Decimal)
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "PUNIT"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "BAMT"
        Me.DataColumn6.DataType = GetType(Decimal)
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "PCT"
        Me.DataColumn7.DataType = GetType(Decimal)
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "PO"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "GCODE"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "ONAME"
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "OSIZE"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "OUNIT"
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "OQTY"
        Me.DataColumn13.DataType = GetType(Decimal)
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "FAMT"
        Me.DataColumn14.DataType = GetType(Decimal)
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "PPRC"
        Me.DataColumn15.DataType = GetType(Decimal)
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "ITEM"
        '
        'DataColumn33
        '
        Me.DataColumn33.ColumnName = "OLDPO"
        '
        'DataColumn34
        '
        Me.DataColumn34.ColumnName = "OLDPQTY"
        Me.DataColumn34.DataType = GetType(Decimal)
        '
        'DataColumn35
        '
        Me.DataColumn35.ColumnName = "OLDITEM"
        '
        'DataColumn39
        '
        Me.DataColumn39.ColumnName = "db_flag"
        '
        'DataColumn41
        '
        Me.DataColumn41.ColumnName = "IP_NO"
        '
        'DataColumn42
        '
        Me.DataColumn42.ColumnName = "REQ_ITEM"
        '
        'DataColumn43
        '
        Me.DataColumn43.ColumnName = "PO_ITEM"
        '
        'DataColumn47
        '
        Me.DataColumn47.ColumnName = "OLDPO_ITEM"
        '
        'DataColumn49
        '
        Me.DataColumn49.ColumnName = "STORE_FLAG"
        '
        'DataColumn51
        '
        Me.DataColumn51.ColumnName = "PCODE"
        '
        'DataColumn53
        '
        Me.DataColumn53.ColumnName = "ANAME"
        '
        'DataColumn63
        '
        Me.DataColumn63.ColumnName = "PRODUCT_CODE"
        '
        'DataColumn69
        '
        Me.DataColumn69.ColumnName = "DISCOUNT"
        Me.DataColumn69.DataType = GetType(Decimal)
        '
        'DataColumn70
        '
        Me.DataColumn70.ColumnName = "NOT_AMT_FLAG"
        '
        'DataTable2
        '
        Me.DataTable2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn20, Me.DataColumn21, Me.DataColumn22, Me.DataColumn23, Me.DataColumn24, Me.DataColumn25, Me.DataColumn26, Me.DataColumn27, Me.DataColumn28, Me.DataColumn29, Me.DataColumn30, Me.DataColumn31, Me.DataColumn32, Me.DataColumn36, Me.DataColumn37, Me.DataColumn38, Me.DataColumn40, Me.DataColumn44, Me.DataColumn45, Me.DataColumn46, Me.DataColumn48, Me.DataColumn50, Me.DataColumn52, Me.DataColumn71})
        Me.DataTable2.TableName = "Table2"
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "ACODE"
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "PNAME"
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "PSIZE"
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "PQTY"
        Me.DataColumn20.DataType = GetType(Decimal)
        '
        'DataColumn21
        '
        Me.DataColumn21.ColumnName = "PUNIT"
        '
        'DataColumn22
        '
        Me.DataColumn22.ColumnName = "BAMT"
        Me.DataColumn22.DataType = GetType(Decimal)
        '
        'DataColumn23
        '
        Me.DataColumn23.ColumnName = "PCT"
        Me.DataColumn23.DataType = GetType(Decimal)
        '
        'DataColumn24
        '
        Me.DataColumn24.ColumnName = "PO"
        '
        'DataColumn25
        '
        Me.DataColumn25.ColumnName = "GCODE"
        '
        'DataColumn26
        '
        Me.DataColumn26.ColumnName = "ONAME"
        '
        'DataColumn27
        '
        Me.DataColumn27.ColumnName = "OSIZE"
        '
        'DataColumn28
        '
        Me.DataColumn28.ColumnName = "OUNIT"
        '
        'DataColumn29
        '
        Me.DataColumn29.ColumnName = "OQTY"
        Me.DataColumn29.DataType = GetType(Decimal)
        '
        'DataColumn30
        '
        Me.DataColumn30.ColumnName = "FAMT"
        Me.DataColumn30.DataType = GetType(Decimal)
        '
        'DataColumn31
        '
        Me.DataColumn31.ColumnName = "PPRC"
        Me.DataColumn31.DataType = GetType(Decimal)
        '
        'DataColumn32
        '
        Me.DataColumn32.ColumnName = "ITEM"
        '
        'DataColumn36
        '
        Me.DataColumn36.ColumnName = "OLDPO"
        '
        'DataColumn37
        '
        Me.DataColumn37.ColumnName = "OLDPQTY"
        Me.DataColumn37.DataType = GetType(Decimal)
        '
        'DataColumn38
        '
        Me.DataColumn38.ColumnName = "OLDITEM"
        '
        'DataColumn40
        '
        Me.DataColumn40.ColumnName = "db_flag"
        '
        'DataColumn44
        '
        Me.DataColumn44.ColumnName = "IP_NO"
        '
        'DataColumn45
        '
        Me.DataColumn45.ColumnName = "REQ_ITEM"
        '
        'DataColumn46
        '
        Me.DataColumn46.ColumnName = "PO_ITEM"
        '
        'DataColumn48
        '
        Me.DataColumn48.ColumnName = "OLDPO_ITEM"
        '
        'DataColumn50
        '
        Me.DataColumn50.ColumnName = "STORE_FLAG"
        '
        'DataColumn52
        '
        Me.DataColumn52.ColumnName = "PCODE"
        '
        'DataColumn71
        '
        Me.DataColumn71.ColumnName = "NOT_AMT_FLAG"
        '
        'DataTable3
        '
        Me.DataTable3.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn54, Me.DataColumn55, Me.DataColumn56, Me.DataColumn57, Me.DataColumn58, Me.DataColumn59, Me.DataColumn60, Me.DataColumn61, Me.DataColumn62, Me.DataColumn64, Me.DataColumn65, Me.DataColumn66, Me.DataColumn67, Me.DataColumn68, Me.DataColumn72, Me.DataColumn73})
        Me.DataTable3.TableName = "Table3"
        '
        'DataColumn54
        '
        Me.DataColumn54.ColumnName = "ITEM"
        '
        'DataColumn55
        '
        Me.DataColumn55.ColumnName = "PO"
        '
        'DataColumn56
        '
        Me.DataColumn56.ColumnName = "PO_ITEM"
        '
        'DataColumn57
        '
        Me.DataColumn57.ColumnName = "PNAME"
        '
        'DataColumn58
        '
        Me.DataColumn58.ColumnName = "PSIZE"
        '
        'DataColumn59
        '
        Me.DataColumn59.ColumnName = "PQTY"
        Me.DataColumn59.DataType = GetType(Decimal)
        '
        'DataColumn60
        '
        Me.DataColumn60.ColumnName = "PUNIT"
        '
        'DataColumn61
        '
        Me.DataColumn61.ColumnName = "BAMT"
        Me.DataColumn61.DataType = GetType(Decimal)
        '
        'DataColumn62
        '
        Me.DataColumn62.ColumnName = "GCODE"
        '
        'DataColumn64
        '
        Me.DataColumn64.ColumnName = "PRODUCT_CODE"
        '
        'DataColumn65
        '
        Me.DataColumn65.ColumnName = "ACODE"
        '
        'DataColumn66
        '
        Me.DataColumn66.ColumnName = "ANAME"
        '
        'DataColumn67
        '
        Me.DataColumn67.ColumnName = "RCV_QTY"
        Me.DataColumn67.DataType = GetType(Decimal)
        '
        'DataColumn68
        '
        Me.DataColumn68.ColumnName = "ORDER_QTY"
        Me.DataColumn68.DataType = GetType(Decimal)
        '
        'DataColumn72
        '
        Me.DataColumn72.ColumnName = "PPRC"
        Me.DataColumn72.DataType = GetType(Decimal)
        '
        'DataColumn73
        '
        Me.DataColumn73.ColumnName = "NOT_AMT_FLAG"
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colITEM, Me.colPO, Me.colPO_ITEM, Me.colACODE, Me.colANAME, Me.colPRODUCT_CODE1, Me.colPNAME, Me.colPSIZE, Me.colPQTY, Me.colPUNIT, Me.colBAMT, Me.colDISCOUNT, Me.colPCT, Me.colGCODE, Me.colPPRC1})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsNavigation.AutoFocusNewRow = True
        Me.GridView1.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView1.OptionsSelection.MultiSelect = True
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'colITEM
        '
        Me.colITEM.FieldName = "ITEM"
        Me.colITEM.Name = "colITEM"
        Me.colITEM.OptionsColumn.AllowEdit = False
        Me.colITEM.OptionsColumn.AllowFocus = False
        Me.colITEM.Visible = True
        Me.colITEM.VisibleIndex = 0
        Me.colITEM.Width = 40
        '
        'colPO
        '
        Me.colPO.Caption = "เลขสั่งซื้อ"
        Me.colPO.FieldName = "PO"
        Me.colPO.Name = "colPO"
        Me.colPO.Visible = True
        Me.colPO.VisibleIndex = 1
        Me.colPO.Width = 100
        '
        'colPO_ITEM
        '
        Me.colPO_ITEM.Caption = "ลำดับเลขที่สั่งซื้อ"
        Me.colPO_ITEM.FieldName = "PO_ITEM"
        Me.colPO_ITEM.Name = "colPO_ITEM"
        Me.colPO_ITEM.Visible = True
        Me.colPO_ITEM.VisibleIndex = 2
        Me.colPO_ITEM.Width = 96
        '
        'colACODE
        '
        Me.colACODE.Caption = "รหัสบัญชี"
        Me.colACODE.ColumnEdit = Me.repACode
        Me.colACODE.FieldName = "ACODE"
        Me.colACODE.Name = "colACODE"
        Me.colACODE.Visible = True
        Me.colACODE.VisibleIndex = 3
        Me.colACODE.Width = 76
        '
        'repACode
        '
        Me.repACode.AutoHeight = False
        Me.repACode.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.repACode.Name = "repACode"
        Me.repACode.NullText = ""
        Me.repACode.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        '
        'colANAME
        '
        Me.colANAME.Caption = "ชื่อบัญชี"
        Me.colANAME.FieldName = "ANAME"
        Me.colANAME.Name = "colANAME"
        Me.colANAME.OptionsColumn.AllowEdit = False
        Me.colANAME.OptionsColumn.AllowFocus = False
        Me.colANAME.Visible = True
        Me.colANAME.VisibleIndex = 4
        '
        'colPRODUCT_CODE1
        '
        Me.colPRODUCT_CODE1.Caption = "รหัสสินค้า"
        Me.colPRODUCT_CODE1.ColumnEdit = Me.repPCODE
        Me.colPRODUCT_CODE1.FieldName = "PRODUCT_CODE"
        Me.colPRODUCT_CODE1.Name = "colPRODUCT_CODE1"
        Me.colPRODUCT_CODE1.Visible = True
        Me.colPRODUCT_CODE1.VisibleIndex = 5
        Me.colPRODUCT_CODE1.Width = 90
        '
        'repPCODE
        '
        Me.repPCODE.AutoHeight = False
        Me.repPCODE.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.repPCODE.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("PRODUCT_CODE", "รหัสสินค้า", 40), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("PNAME", "รายการ", 40), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("PSIZE", "เกรด,ยี่ห้อ", 40)})
        Me.repPCODE.Name = "repPCODE"
        Me.repPCODE.NullText = ""
        '
        'colPNAME
        '
        Me.colPNAME.Caption = "รายการ"
        Me.colPNAME.FieldName = "PNAME"
        Me.colPNAME.Name = "colPNAME"
        Me.colPNAME.Visible = True
        Me.colPNAME.VisibleIndex = 6
        Me.colPNAME.Width = 176
        '
        'colPSIZE
        '
        Me.colPSIZE.Caption = "เกรด, ยี่ห้อ"
        Me.colPSIZE.FieldName = "PSIZE"
        Me.colPSIZE.Name = "colPSIZE"
        Me.colPSIZE.OptionsColumn.AllowEdit = False
        Me.colPSIZE.OptionsColumn.AllowFocus = False
        Me.colPSIZE.Visible = True
        Me.colPSIZE.VisibleIndex = 7
        Me.colPSIZE.Width = 130
        '
        'colPQTY
        '
        Me.colPQTY.Caption = "จำนวน (หน่วยย่อย)"
        Me.colPQTY.ColumnEdit = Me.ResDecimal2
        Me.colPQTY.DisplayFormat.FormatString = "n"
        Me.colPQTY.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPQTY.FieldName = "PQTY"
        Me.colPQTY.Name = "colPQTY"
        Me.colPQTY.Visible = True
        Me.colPQTY.VisibleIndex = 8
        Me.colPQTY.Width = 111
        '
        'ResDecimal2
        '
        Me.ResDecimal2.AutoHeight = False
        Me.ResDecimal2.DisplayFormat.FormatString = "n"
        Me.ResDecimal2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ResDecimal2.Mask.EditMask = "n"
        Me.ResDecimal2.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ResDecimal2.Name = "ResDecimal2"
        '
        'colPUNIT
        '
        Me.colPUNIT.Caption = "หน่วยย่อย"
        Me.colPUNIT.ColumnEdit = Me.repUnit
        Me.colPUNIT.FieldName = "PUNIT"
        Me.colPUNIT.Name = "colPUNIT"
        Me.colPUNIT.OptionsColumn.AllowEdit = False
        Me.colPUNIT.OptionsColumn.AllowFocus = False
        Me.colPUNIT.Visible = True
        Me.colPUNIT.VisibleIndex = 9
        '
        'repUnit
        '
        Me.repUnit.AutoHeight = False
        Me.repUnit.Name = "repUnit"
        '
        'colBAMT
        '
        Me.colBAMT.Caption = "มูลค่าก่อนลด"
        Me.colBAMT.ColumnEdit = Me.ResDecimal2
        Me.colBAMT.DisplayFormat.FormatString = "n"
        Me.colBAMT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBAMT.FieldName = "BAMT"
        Me.colBAMT.Name = "colBAMT"
        Me.colBAMT.Visible = True
        Me.colBAMT.VisibleIndex = 11
        Me.colBAMT.Width = 90
        '
        'colDISCOUNT
        '
        Me.colDISCOUNT.Caption = "ส่วนลด"
        Me.colDISCOUNT.ColumnEdit = Me.ResDecimal2
        Me.colDISCOUNT.DisplayFormat.FormatString = "n"
        Me.colDISCOUNT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDISCOUNT.FieldName = "DISCOUNT"
        Me.colDISCOUNT.Name = "colDISCOUNT"
        Me.colDISCOUNT.Visible = True
        Me.colDISCOUNT.VisibleIndex = 12
        '
        'colPCT
        '
        Me.colPCT.Caption = "%"
        Me.colPCT.ColumnEdit = Me.ResDecimal2
        Me.colPCT.DisplayFormat.FormatString = "n"
        Me.colPCT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPCT.FieldName = "PCT"
        Me.colPCT.Name = "colPCT"
        Me.colPCT.Visible = True
        Me.colPCT.VisibleIndex = 13
        Me.colPCT.Width = 50
        '
        'colGCODE
        '
        Me.colGCODE.Caption = "ของหน่วย"
        Me.colGCODE.FieldName = "GCODE"
        Me.colGCODE.Name = "colGCODE"
        Me.colGCODE.Visible = True
        Me.colGCODE.VisibleIndex = 14
        Me.colGCODE.Width = 95
        '
        'colPPRC1
        '
        Me.colPPRC1.Caption = " ราคา/หน่วยย่อย"
        Me.colPPRC1.ColumnEdit = Me.ResDecimal6
        Me.colPPRC1.DisplayFormat.FormatString = "n6"
        Me.colPPRC1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPPRC1.FieldName = "PPRC"
        Me.colPPRC1.Name = "colPPRC1"
        Me.colPPRC1.Visible = True
        Me.colPPRC1.VisibleIndex = 10
        Me.colPPRC1.Width = 95
        '
        'ResDecimal6
        '
        Me.ResDecimal6.AutoHeight = False
        Me.ResDecimal6.Name = "ResDecimal6"
        '
        'ResInt
        '
        Me.ResInt.AutoHeight = False
        Me.ResInt.Mask.EditMask = "d"
        Me.ResInt.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ResInt.Name = "ResInt"
        '
        'ResDate
        '
        Me.ResDate.AutoHeight = False
        Me.ResDate.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.ResDate.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.ResDate.Mask.ShowPlaceHolders = False
        Me.ResDate.Name = "ResDate"
        '
        'ResChecker
        '
        Me.ResChecker.AutoHeight = False
        Me.ResChecker.Name = "ResChecker"
        Me.ResChecker.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.ResChecker.ValueChecked = CType("*", Object)
        Me.ResChecker.ValueUnchecked = Nothing
        '
        'ResPO
        '
        Me.ResPO.AutoHeight = False
        Me.ResPO.Mask.EditMask = "[A-Z0-9][0-9]{2}/[0-9]{4}-[0-9]"
        Me.ResPO.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.ResPO.Name = "ResPO"
        Me.ResPO.ValidateOnEnterKey = True
        '
        'ResACCODE
        '
        Me.ResACCODE.AutoHeight = False
        Me.ResACCODE.Mask.EditMask = "[0-9]{6}"
        Me.ResACCODE.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.ResACCODE.Mask.ShowPlaceHolders = False
        Me.ResACCODE.Name = "ResACCODE"
        '
        'RepPNAME
        '
        Me.RepPNAME.AutoHeight = False
        Me.RepPNAME.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepPNAME.Name = "RepPNAME"
        Me.RepPNAME.NullText = ""
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.TbxSpecialDiscount)
        Me.GroupControl2.Controls.Add(Me.LabelControl4)
        Me.GroupControl2.Controls.Add(Me.TbxTOTAL_AMT)
        Me.GroupControl2.Controls.Add(Me.LabelControl9)
        Me.GroupControl2.Controls.Add(Me.TbxVAT_AMT)
        Me.GroupControl2.Controls.Add(Me.LabelControl10)
        Me.GroupControl2.Controls.Add(Me.TbxDISCOUNT_BF_VAT)
        Me.GroupControl2.Controls.Add(Me.LabelControl12)
        Me.GroupControl2.Controls.Add(Me.TbxPS_AMT)
        Me.GroupControl2.Controls.Add(Me.LabelControl30)
        Me.GroupControl2.Location = New System.Drawing.Point(5, 647)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.ShowCaption = False
        Me.GroupControl2.Size = New System.Drawing.Size(1006, 34)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "GroupControl2"
        '
        'TbxSpecialDiscount
        '
        Me.TbxSpecialDiscount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TbxSpecialDiscount.EnterMoveNextControl = True
        Me.TbxSpecialDiscount.Location = New System.Drawing.Point(658, 5)
        Me.TbxSpecialDiscount.Name = "TbxSpecialDiscount"
        Me.TbxSpecialDiscount.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxSpecialDiscount.Properties.Appearance.Options.UseFont = True
        Me.TbxSpecialDiscount.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxSpecialDiscount.Properties.Mask.EditMask = "n2"
        Me.TbxSpecialDiscount.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxSpecialDiscount.Properties.Mask.ShowPlaceHolders = False
        Me.TbxSpecialDiscount.Size = New System.Drawing.Size(74, 24)
        Me.TbxSpecialDiscount.TabIndex = 16
        '
        'LabelControl4
        '
        Me.LabelControl4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.Location = New System.Drawing.Point(540, 10)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(114, 16)
        Me.LabelControl4.TabIndex = 15
        Me.LabelControl4.Text = "Special Discount :"
        '
        'TbxTOTAL_AMT
        '
        Me.TbxTOTAL_AMT.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TbxTOTAL_AMT.EnterMoveNextControl = True
        Me.TbxTOTAL_AMT.Location = New System.Drawing.Point(783, 5)
        Me.TbxTOTAL_AMT.Name = "TbxTOTAL_AMT"
        Me.TbxTOTAL_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxTOTAL_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxTOTAL_AMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxTOTAL_AMT.Properties.DisplayFormat.FormatString = "n2"
        Me.TbxTOTAL_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxTOTAL_AMT.Properties.EditFormat.FormatString = "n2"
        Me.TbxTOTAL_AMT.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxTOTAL_AMT.Properties.Mask.EditMask = "n2"
        Me.TbxTOTAL_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxTOTAL_AMT.Properties.MaxLength = 10
        Me.TbxTOTAL_AMT.Properties.ReadOnly = True
        Me.TbxTOTAL_AMT.Size = New System.Drawing.Size(144, 24)
        Me.TbxTOTAL_AMT.TabIndex = 18
        '
        'LabelControl9
        '
        Me.LabelControl9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseTextOptions = True
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl9.Location = New System.Drawing.Point(745, 10)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(32, 16)
        Me.LabelControl9.TabIndex = 17
        Me.LabelControl9.Text = "รวม :"
        '
        'TbxVAT_AMT
        '
        Me.TbxVAT_AMT.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TbxVAT_AMT.EnterMoveNextControl = True
        Me.TbxVAT_AMT.Location = New System.Drawing.Point(455, 5)
        Me.TbxVAT_AMT.Name = "TbxVAT_AMT"
        Me.TbxVAT_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxVAT_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxVAT_AMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxVAT_AMT.Properties.DisplayFormat.FormatString = "n2"
        Me.TbxVAT_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxVAT_AMT.Properties.EditFormat.FormatString = "n2"
        Me.TbxVAT_AMT.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxVAT_AMT.Properties.Mask.EditMask = "n2"
        Me.TbxVAT_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxVAT_AMT.Properties.MaxLength = 10
        Me.TbxVAT_AMT.Size = New System.Drawing.Size(74, 24)
        Me.TbxVAT_AMT.TabIndex = 14
        '
        'LabelControl10
        '
        Me.LabelControl10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseTextOptions = True
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl10.Location = New System.Drawing.Point(390, 10)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(61, 16)
        Me.LabelControl10.TabIndex = 12
        Me.LabelControl10.Text = "เป็น VAT :"
        '
        'TbxDISCOUNT_BF_VAT
        '
        Me.TbxDISCOUNT_BF_VAT.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TbxDISCOUNT_BF_VAT.EnterMoveNextControl = True
        Me.TbxDISCOUNT_BF_VAT.Location = New System.Drawing.Point(299, 5)
        Me.TbxDISCOUNT_BF_VAT.Name = "TbxDISCOUNT_BF_VAT"
        Me.TbxDISCOUNT_BF_VAT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxDISCOUNT_BF_VAT.Properties.Appearance.Options.UseFont = True
        Me.TbxDISCOUNT_BF_VAT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxDISCOUNT_BF_VAT.Properties.DisplayFormat.FormatString = "n2"
        Me.TbxDISCOUNT_BF_VAT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxDISCOUNT_BF_VAT.Properties.EditFormat.FormatString = "n2"
        Me.TbxDISCOUNT_BF_VAT.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxDISCOUNT_BF_VAT.Properties.Mask.EditMask = "n2"
        Me.TbxDISCOUNT_BF_VAT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxDISCOUNT_BF_VAT.Properties.MaxLength = 10
        Me.TbxDISCOUNT_BF_VAT.Size = New System.Drawing.Size(80, 24)
        Me.TbxDISCOUNT_BF_VAT.TabIndex = 13
        '
        'LabelControl12
        '
        Me.LabelControl12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseTextOptions = True
        Me.LabelControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl12.Location = New System.Drawing.Point(173, 10)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(120, 16)
        Me.LabelControl12.TabIndex = 9
        Me.LabelControl12.Text = "ส่วนลดก่อนคิดVAT :"
        '
        'TbxPS_AMT
        '
        Me.TbxPS_AMT.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TbxPS_AMT.EnterMoveNextControl = True
        Me.TbxPS_AMT.Location = New System.Drawing.Point(66, 5)
        Me.TbxPS_AMT.Name = "TbxPS_AMT"
        Me.TbxPS_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxPS_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxPS_AMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxPS_AMT.Properties.DisplayFormat.FormatString = "n2"
        Me.TbxPS_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxPS_AMT.Properties.EditFormat.FormatString = "n2"
        Me.TbxPS_AMT.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxPS_AMT.Properties.Mask.EditMask = "n2"
        Me.TbxPS_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxPS_AMT.Properties.MaxLength = 10
        Me.TbxPS_AMT.Properties.ReadOnly = True
        Me.TbxPS_AMT.Size = New System.Drawing.Size(95, 24)
        Me.TbxPS_AMT.TabIndex = 11
        '
        'LabelControl30
        '
        Me.LabelControl30.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl30.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl30.Appearance.Options.UseFont = True
        Me.LabelControl30.Appearance.Options.UseTextOptions = True
        Me.LabelControl30.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl30.Location = New System.Drawing.Point(11, 10)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(51, 16)
        Me.LabelControl30.TabIndex = 10
        Me.LabelControl30.Text = "เป็นเงิน :"
        '
        'btnCANCEL
        '
        Me.btnCANCEL.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCANCEL.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnCANCEL.Appearance.Options.UseFont = True
        Me.btnCANCEL.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnCANCEL.Image = My.Resources.Resources.Critical32
        Me.btnCANCEL.Location = New System.Drawing.Point(5, 687)
        Me.btnCANCEL.Name = "btnCANCEL"
        Me.btnCANCEL.Size = New System.Drawing.Size(101, 42)
        Me.btnCANCEL.TabIndex = 5
        Me.btnCANCEL.Text = "Cancel"
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainerControl1.Horizontal = False
        Me.SplitContainerControl1.Location = New System.Drawing.Point(5, 50)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.PanelControl1)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.SplitContainerControl2)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1006, 591)
        Me.SplitContainerControl1.SplitterPosition = 217
        Me.SplitContainerControl1.TabIndex = 1
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'SplitContainerControl2
        '
        Me.SplitContainerControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl2.Horizontal = False
        Me.SplitContainerControl2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl2.Name = "SplitContainerControl2"
        '
        'SplitContainerControl2.Panel1
        '
        Me.SplitContainerControl2.Panel1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.LabelControl32)
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.LabelControl29)
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.BtnSearch)
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.TbxPONo)
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.BtnSelectAll)
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.BtnSelect)
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.GridControl2)
        Me.SplitContainerControl2.Panel1.Text = "Panel1"
        '
        'SplitContainerControl2.Panel2
        '
        Me.SplitContainerControl2.Panel2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.GroupControl3)
        Me.SplitContainerControl2.Panel2.Text = "Panel2"
        Me.SplitContainerControl2.Size = New System.Drawing.Size(1002, 364)
        Me.SplitContainerControl2.SplitterPosition = 160
        Me.SplitContainerControl2.TabIndex = 0
        Me.SplitContainerControl2.Text = "SplitContainerControl2"
        '
        'LabelControl32
        '
        Me.LabelControl32.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl32.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl32.Appearance.Options.UseFont = True
        Me.LabelControl32.Appearance.Options.UseForeColor = True
        Me.LabelControl32.Appearance.Options.UseTextOptions = True
        Me.LabelControl32.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl32.Location = New System.Drawing.Point(312, 5)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(184, 16)
        Me.LabelControl32.TabIndex = 3
        Me.LabelControl32.Text = "กรอกรับเป็นหน่วยย่อยเท่านั้นคะ"
        '
        'LabelControl29
        '
        Me.LabelControl29.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl29.Appearance.Options.UseFont = True
        Me.LabelControl29.Appearance.Options.UseTextOptions = True
        Me.LabelControl29.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl29.Location = New System.Drawing.Point(9, 4)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(87, 16)
        Me.LabelControl29.TabIndex = 0
        Me.LabelControl29.Text = "เลขที่ใบสั่งซื้อ :"
        '
        'BtnSearch
        '
        Me.BtnSearch.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BtnSearch.Appearance.Options.UseFont = True
        Me.BtnSearch.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.BtnSearch.Image = My.Resources.Resources.Magnifier2
        Me.BtnSearch.Location = New System.Drawing.Point(224, 1)
        Me.BtnSearch.Name = "BtnSearch"
        Me.BtnSearch.Size = New System.Drawing.Size(78, 22)
        Me.BtnSearch.TabIndex = 2
        Me.BtnSearch.Text = "Search"
        '
        'TbxPONo
        '
        Me.TbxPONo.Location = New System.Drawing.Point(102, 1)
        Me.TbxPONo.Name = "TbxPONo"
        Me.TbxPONo.Size = New System.Drawing.Size(116, 22)
        Me.TbxPONo.TabIndex = 1
        '
        'BtnSelectAll
        '
        Me.BtnSelectAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSelectAll.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSelectAll.Appearance.Options.UseFont = True
        Me.BtnSelectAll.Image = My.Resources.Resources._2downarrow20
        Me.BtnSelectAll.Location = New System.Drawing.Point(969, 94)
        Me.BtnSelectAll.Name = "BtnSelectAll"
        Me.BtnSelectAll.Size = New System.Drawing.Size(33, 30)
        ToolTipTitleItem1.Text = "สำหรับเพิ่มข้อมูลทั้งหมด"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "ปุ่มสำหรับเพิ่มข้อมูลทั้งหมด โดยการกดปุ่มนี้เพื่อเพิ่มข้อมูลทั้งหมดจากตารางด้านบน" & _
            ""
        SuperToolTip2.Items.Add(ToolTipTitleItem1)
        SuperToolTip2.Items.Add(ToolTipItem1)
        Me.BtnSelectAll.SuperTip = SuperToolTip2
        Me.BtnSelectAll.TabIndex = 5
        '
        'BtnSelect
        '
        Me.BtnSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSelect.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSelect.Appearance.Options.UseFont = True
        Me.BtnSelect.Image = My.Resources.Resources._1downarrow20
        Me.BtnSelect.Location = New System.Drawing.Point(969, 130)
        Me.BtnSelect.Name = "BtnSelect"
        Me.BtnSelect.Size = New System.Drawing.Size(32, 30)
        ToolTipTitleItem2.Text = "เพิ่มเฉพาะแถวที่เลือก"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "ปุ่มสำหรับเพิ่มข้อมูลที่ผู้ใช้เลือก โดยการเลือกเฉพาะแถวที่ต้องการในตารางด้านบน แล" & _
            "ะกดปุ่มนี้เพื่อเพิ่มข้อมูล"
        SuperToolTip3.Items.Add(ToolTipTitleItem2)
        SuperToolTip3.Items.Add(ToolTipItem2)
        Me.BtnSelect.SuperTip = SuperToolTip3
        Me.BtnSelect.TabIndex = 6
        '
        'GridControl2
        '
        Me.GridControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl2.DataMember = "Table3"
        Me.GridControl2.DataSource = Me.DataSet1
        Me.GridControl2.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.GridControl2.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.GridControl2.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.GridControl2.EmbeddedNavigator.Name = ""
        Me.GridControl2.Location = New System.Drawing.Point(-2, 26)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit3, Me.RepositoryItemTextEdit1, Me.RepositoryItemTextEdit4, Me.RepositoryItemCheckEdit1, Me.RepositoryItemTextEdit5, Me.RepositoryItemTextEdit2, Me.RepositoryItemTextEdit6, Me.RepositoryItemLookUpEdit1, Me.RepositoryItemLookUpEdit2, Me.RepDecimal6})
        Me.GridControl2.Size = New System.Drawing.Size(967, 134)
        Me.GridControl2.TabIndex = 4
        Me.GridControl2.UseEmbeddedNavigator = True
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView2.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView2.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView2.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn9, Me.GridColumn10, Me.colPRODUCT_CODE, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.colGCODE1, Me.colACODE1, Me.colANAME1, Me.colPPRC})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsCustomization.AllowFilter = False
        Me.GridView2.OptionsCustomization.AllowGroup = False
        Me.GridView2.OptionsNavigation.AutoFocusNewRow = True
        Me.GridView2.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView2.OptionsSelection.MultiSelect = True
        Me.GridView2.OptionsView.ColumnAutoWidth = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.OptionsView.ShowIndicator = False
        '
        'GridColumn1
        '
        Me.GridColumn1.FieldName = "ITEM"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowFocus = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 40
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "เลขสั่งซื้อ"
        Me.GridColumn9.FieldName = "PO"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 1
        Me.GridColumn9.Width = 100
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "ลำดับเลขที่สั่งซื้อ"
        Me.GridColumn10.FieldName = "PO_ITEM"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 2
        Me.GridColumn10.Width = 96
        '
        'colPRODUCT_CODE
        '
        Me.colPRODUCT_CODE.Caption = "รหัสสินค้า"
        Me.colPRODUCT_CODE.FieldName = "PRODUCT_CODE"
        Me.colPRODUCT_CODE.Name = "colPRODUCT_CODE"
        Me.colPRODUCT_CODE.Visible = True
        Me.colPRODUCT_CODE.VisibleIndex = 5
        Me.colPRODUCT_CODE.Width = 90
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "รายการ"
        Me.GridColumn3.FieldName = "PNAME"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 6
        Me.GridColumn3.Width = 173
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "เกรด, ยี่ห้อ"
        Me.GridColumn4.FieldName = "PSIZE"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 7
        Me.GridColumn4.Width = 130
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "จำนวน (หน่วยย่อย)"
        Me.GridColumn5.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.GridColumn5.FieldName = "PQTY"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 8
        Me.GridColumn5.Width = 109
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.DisplayFormat.FormatString = "n"
        Me.RepositoryItemTextEdit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemTextEdit1.Mask.EditMask = "n"
        Me.RepositoryItemTextEdit1.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "หน่วยย่อย"
        Me.GridColumn6.ColumnEdit = Me.RepositoryItemTextEdit2
        Me.GridColumn6.FieldName = "PUNIT"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 9
        '
        'RepositoryItemTextEdit2
        '
        Me.RepositoryItemTextEdit2.AutoHeight = False
        Me.RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "มูลค่าก่อนลด"
        Me.GridColumn7.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.GridColumn7.FieldName = "BAMT"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 11
        Me.GridColumn7.Width = 90
        '
        'colGCODE1
        '
        Me.colGCODE1.Caption = "ของหน่วย"
        Me.colGCODE1.FieldName = "GCODE"
        Me.colGCODE1.Name = "colGCODE1"
        Me.colGCODE1.Visible = True
        Me.colGCODE1.VisibleIndex = 12
        '
        'colACODE1
        '
        Me.colACODE1.Caption = "รหัสบัญชี"
        Me.colACODE1.FieldName = "ACODE"
        Me.colACODE1.Name = "colACODE1"
        Me.colACODE1.Visible = True
        Me.colACODE1.VisibleIndex = 3
        '
        'colANAME1
        '
        Me.colANAME1.Caption = "ชื่อบัญชี"
        Me.colANAME1.FieldName = "ANAME"
        Me.colANAME1.Name = "colANAME1"
        Me.colANAME1.Visible = True
        Me.colANAME1.VisibleIndex = 4
        '
        'colPPRC
        '
        Me.colPPRC.Caption = "ราคา/หน่วยย่อย"
        Me.colPPRC.ColumnEdit = Me.RepDecimal6
        Me.colPPRC.DisplayFormat.FormatString = "n6"
        Me.colPPRC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPPRC.FieldName = "PPRC"
        Me.colPPRC.Name = "colPPRC"
        Me.colPPRC.Visible = True
        Me.colPPRC.VisibleIndex = 10
        Me.colPPRC.Width = 94
        '
        'RepDecimal6
        '
        Me.RepDecimal6.AutoHeight = False
        Me.RepDecimal6.Mask.EditMask = "n6"
        Me.RepDecimal6.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.RepDecimal6.Name = "RepDecimal6"
        '
        'RepositoryItemTextEdit3
        '
        Me.RepositoryItemTextEdit3.AutoHeight = False
        Me.RepositoryItemTextEdit3.Mask.EditMask = "d"
        Me.RepositoryItemTextEdit3.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.RepositoryItemTextEdit3.Name = "RepositoryItemTextEdit3"
        '
        'RepositoryItemTextEdit4
        '
        Me.RepositoryItemTextEdit4.AutoHeight = False
        Me.RepositoryItemTextEdit4.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.RepositoryItemTextEdit4.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.RepositoryItemTextEdit4.Mask.ShowPlaceHolders = False
        Me.RepositoryItemTextEdit4.Name = "RepositoryItemTextEdit4"
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.RepositoryItemCheckEdit1.ValueChecked = CType("*", Object)
        Me.RepositoryItemCheckEdit1.ValueUnchecked = Nothing
        '
        'RepositoryItemTextEdit5
        '
        Me.RepositoryItemTextEdit5.AutoHeight = False
        Me.RepositoryItemTextEdit5.Mask.EditMask = "[A-Z0-9][0-9]{2}/[0-9]{4}-[0-9]"
        Me.RepositoryItemTextEdit5.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.RepositoryItemTextEdit5.Name = "RepositoryItemTextEdit5"
        Me.RepositoryItemTextEdit5.ValidateOnEnterKey = True
        '
        'RepositoryItemTextEdit6
        '
        Me.RepositoryItemTextEdit6.AutoHeight = False
        Me.RepositoryItemTextEdit6.Mask.EditMask = "[0-9]{6}"
        Me.RepositoryItemTextEdit6.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.RepositoryItemTextEdit6.Mask.ShowPlaceHolders = False
        Me.RepositoryItemTextEdit6.Name = "RepositoryItemTextEdit6"
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.NullText = ""
        Me.RepositoryItemLookUpEdit1.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        '
        'RepositoryItemLookUpEdit2
        '
        Me.RepositoryItemLookUpEdit2.AutoHeight = False
        Me.RepositoryItemLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit2.Name = "RepositoryItemLookUpEdit2"
        Me.RepositoryItemLookUpEdit2.NullText = ""
        '
        'BtnSearchByINV
        '
        Me.BtnSearchByINV.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSearchByINV.Appearance.Options.UseFont = True
        Me.BtnSearchByINV.Location = New System.Drawing.Point(861, 54)
        Me.BtnSearchByINV.Name = "BtnSearchByINV"
        Me.BtnSearchByINV.Size = New System.Drawing.Size(130, 23)
        Me.BtnSearchByINV.SuperTip = SuperToolTip4
        Me.BtnSearchByINV.TabIndex = 47
        Me.BtnSearchByINV.TabStop = False
        Me.BtnSearchByINV.Text = "ค้นหาโดย Invoice"
        '
        'PSP02
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.btnCANCEL)
        Me.Controls.Add(Me.btnCLEAR)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.btnSAVE)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "PSP02"
        Me.Text = "PSP02"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLastNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.TbxBLDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkTaxOnly.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxStampNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVName2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxREM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPS_NAME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkCASH_FLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVAT_NO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVAT_PCT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkREFUND_FLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkVAT_FLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVCREDIT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxINV_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVAT_REFNO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDO_NO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkSERVICE_FLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDUE_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPS_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.tbxUPDATE_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxUSER_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.repACode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.repPCODE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResDecimal2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.repUnit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResDecimal6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResInt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResChecker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResPO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResACCODE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepPNAME, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.TbxSpecialDiscount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTOTAL_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVAT_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDISCOUNT_BF_VAT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPS_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl2.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepDecimal6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
