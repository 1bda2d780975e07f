Partial Class PSP01
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.tbxUPDATE_DATE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.tbxUSER_ID = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.TbxReqNo = New EVREREX.textboxSearchPFRF
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.TbxGNAME = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.TbxEMP_NAME = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.TbxPS_NAME = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.TbxPO_DATE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.TbxDATE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lblScreenName = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl
        Me.TbxPaymentTerm = New DevExpress.XtraEditors.TextEdit
        Me.TbxSpecialDiscount = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl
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
        Me.DataColumn17 = New System.Data.DataColumn
        Me.DataColumn18 = New System.Data.DataColumn
        Me.DataColumn19 = New System.Data.DataColumn
        Me.DataColumn20 = New System.Data.DataColumn
        Me.DataColumn21 = New System.Data.DataColumn
        Me.DataColumn22 = New System.Data.DataColumn
        Me.DataColumn23 = New System.Data.DataColumn
        Me.DataColumn46 = New System.Data.DataColumn
        Me.DataColumn48 = New System.Data.DataColumn
        Me.DataColumn50 = New System.Data.DataColumn
        Me.DataColumn51 = New System.Data.DataColumn
        Me.DataColumn52 = New System.Data.DataColumn
        Me.DataColumn53 = New System.Data.DataColumn
        Me.DataColumn55 = New System.Data.DataColumn
        Me.DataColumn56 = New System.Data.DataColumn
        Me.DataColumn57 = New System.Data.DataColumn
        Me.DataColumn58 = New System.Data.DataColumn
        Me.DataColumn61 = New System.Data.DataColumn
        Me.DataColumn63 = New System.Data.DataColumn
        Me.DataColumn64 = New System.Data.DataColumn
        Me.DataColumn65 = New System.Data.DataColumn
        Me.DataColumn66 = New System.Data.DataColumn
        Me.DataColumn67 = New System.Data.DataColumn
        Me.DataColumn68 = New System.Data.DataColumn
        Me.DataColumn69 = New System.Data.DataColumn
        Me.DataTable2 = New System.Data.DataTable
        Me.DataColumn24 = New System.Data.DataColumn
        Me.DataColumn25 = New System.Data.DataColumn
        Me.DataColumn26 = New System.Data.DataColumn
        Me.DataColumn27 = New System.Data.DataColumn
        Me.DataColumn28 = New System.Data.DataColumn
        Me.DataColumn29 = New System.Data.DataColumn
        Me.DataColumn30 = New System.Data.DataColumn
        Me.DataColumn31 = New System.Data.DataColumn
        Me.DataColumn32 = New System.Data.DataColumn
        Me.DataColumn33 = New System.Data.DataColumn
        Me.DataColumn34 = New System.Data.DataColumn
        Me.DataColumn35 = New System.Data.DataColumn
        Me.DataColumn36 = New System.Data.DataColumn
        Me.DataColumn37 = New System.Data.DataColumn
        Me.DataColumn38 = New System.Data.DataColumn
        Me.DataColumn39 = New System.Data.DataColumn
        Me.DataColumn40 = New System.Data.DataColumn
        Me.DataColumn41 = New System.Data.DataColumn
        Me.DataColumn42 = New System.Data.DataColumn
        Me.DataColumn43 = New System.Data.DataColumn
        Me.DataColumn44 = New System.Data.DataColumn
        Me.DataColumn45 = New System.Data.DataColumn
        Me.DataColumn47 = New System.Data.DataColumn
        Me.DataColumn49 = New System.Data.DataColumn
        Me.DataColumn54 = New System.Data.DataColumn
        Me.DataColumn59 = New System.Data.DataColumn
        Me.DataColumn60 = New System.Data.DataColumn
        Me.DataColumn62 = New System.Data.DataColumn
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colITEM = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPCODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResPCODE = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.colPNAME = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPSIZE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colORDER_PACK_QTY1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResDecimal2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colPQTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRCV_QTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSHORTAGE_QTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colORDER_UNIT1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPUNIT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPRICE_PER_PACK1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPPRC = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResDecimal6 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colPAMT1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDISCOUNT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colJOB_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMC_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colREM = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colIP_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colREQ_ITEM = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResInt = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.ResDate = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.ResChecker = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.repUnitPrice1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Me.btnSAVE = New DevExpress.XtraEditors.SimpleButton
        Me.btnCLEAR = New DevExpress.XtraEditors.SimpleButton
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl
        Me.chkEV = New DevExpress.XtraEditors.CheckEdit
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl
        Me.TbxMCCode = New EVREREX.textboxSearchPFRF
        Me.TbxMCName = New DevExpress.XtraEditors.TextEdit
        Me.tbxRemark = New DevExpress.XtraEditors.MemoEdit
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl
        Me.TbxVAT_PCT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl
        Me.TbxPO_NO = New EVREREX.textboxSearchPFRF
        Me.TbxGCode = New EVREREX.textboxSearchPFRF
        Me.TbxEmp_Code = New EVREREX.textboxSearchPFRF
        Me.TbxVCode = New EVREREX.textboxSearchPFRF
        Me.CboUnitPrice = New DevExpress.XtraEditors.ComboBoxEdit
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl
        Me.TbxDevliPlace = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl
        Me.TbxVABV = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl
        Me.TbxNeedDate = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl
        Me.TbxRefNo = New DevExpress.XtraEditors.TextEdit
        Me.TbxPS_CODE = New EVREREX.textboxSearchPFRF
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl
        Me.SplitContainerControl2 = New DevExpress.XtraEditors.SplitContainerControl
        Me.BtnSelectAll = New DevExpress.XtraEditors.SimpleButton
        Me.BtnSearch = New DevExpress.XtraEditors.SimpleButton
        Me.BtnSelect = New DevExpress.XtraEditors.SimpleButton
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPCODE1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colORDER_PACK_QTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepDecimal2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colORDER_UNIT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPRICE_PER_PACK = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepDecimal6 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colPAMT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemTextEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.repUnitPrice = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.TbxTOTAL_AMT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl
        Me.TbxVAT_AMT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl
        Me.TbxDISCOUNT_BF_VAT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl
        Me.TbxPS_AMT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.ReportViewerMini1 = New EVREREX.ReportViewerMini
        Me.BtnPrint = New DevExpress.XtraEditors.SimpleButton
        Me.BtnClosePO = New DevExpress.XtraEditors.SimpleButton
        Me.btnCANCEL = New DevExpress.XtraEditors.SimpleButton
        Me.rdoLanguage = New DevExpress.XtraEditors.RadioGroup
        Me.BtnPrintPO = New DevExpress.XtraEditors.SimpleButton
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.tbxUPDATE_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxUSER_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxGNAME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxEMP_NAME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPS_NAME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPO_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPaymentTerm.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSpecialDiscount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResPCODE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResDecimal2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResDecimal6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResInt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResChecker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repUnitPrice1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.chkEV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMCName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxRemark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVAT_PCT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboUnitPrice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDevliPlace.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVABV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxNeedDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRefNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl2.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepDecimal2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepDecimal6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repUnitPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.TbxTOTAL_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVAT_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDISCOUNT_BF_VAT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPS_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.rdoLanguage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.tbxUPDATE_DATE)
        Me.GroupControl2.Controls.Add(Me.LabelControl7)
        Me.GroupControl2.Controls.Add(Me.tbxUSER_ID)
        Me.GroupControl2.Controls.Add(Me.LabelControl6)
        Me.GroupControl2.Location = New System.Drawing.Point(98, 634)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.ShowCaption = False
        Me.GroupControl2.Size = New System.Drawing.Size(333, 34)
        Me.GroupControl2.TabIndex = 2
        Me.GroupControl2.Text = "GroupControl2"
        '
        'tbxUPDATE_DATE
        '
        Me.tbxUPDATE_DATE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbxUPDATE_DATE.Enabled = False
        Me.tbxUPDATE_DATE.Location = New System.Drawing.Point(233, 5)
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
        Me.tbxUPDATE_DATE.Size = New System.Drawing.Size(95, 24)
        Me.tbxUPDATE_DATE.TabIndex = 3
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseTextOptions = True
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl7.Location = New System.Drawing.Point(146, 8)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(81, 16)
        Me.LabelControl7.TabIndex = 2
        Me.LabelControl7.Text = "Updated at :"
        '
        'tbxUSER_ID
        '
        Me.tbxUSER_ID.Enabled = False
        Me.tbxUSER_ID.Location = New System.Drawing.Point(67, 5)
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
        Me.tbxUSER_ID.Size = New System.Drawing.Size(73, 24)
        Me.tbxUSER_ID.TabIndex = 1
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseTextOptions = True
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl6.Location = New System.Drawing.Point(5, 8)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(56, 16)
        Me.LabelControl6.TabIndex = 0
        Me.LabelControl6.Text = "User ID :"
        '
        'TbxReqNo
        '
        Me.TbxReqNo.Location = New System.Drawing.Point(76, 0)
        Me.TbxReqNo.Name = "TbxReqNo"
        Me.TbxReqNo.Size = New System.Drawing.Size(116, 22)
        Me.TbxReqNo.TabIndex = 1
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseTextOptions = True
        Me.LabelControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl12.Location = New System.Drawing.Point(2, 3)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(74, 16)
        Me.LabelControl12.TabIndex = 0
        Me.LabelControl12.Text = "เลขที่ขอซื้อ :"
        '
        'TbxGNAME
        '
        Me.TbxGNAME.EnterMoveNextControl = True
        Me.TbxGNAME.Location = New System.Drawing.Point(358, 103)
        Me.TbxGNAME.Name = "TbxGNAME"
        Me.TbxGNAME.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxGNAME.Properties.Appearance.Options.UseFont = True
        Me.TbxGNAME.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxGNAME.Properties.ReadOnly = True
        Me.TbxGNAME.Size = New System.Drawing.Size(515, 24)
        Me.TbxGNAME.TabIndex = 22
        Me.TbxGNAME.TabStop = False
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseTextOptions = True
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl10.Location = New System.Drawing.Point(268, 106)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(84, 16)
        Me.LabelControl10.TabIndex = 21
        Me.LabelControl10.Text = "ชื่อหน่วยงาน :"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseTextOptions = True
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl11.Location = New System.Drawing.Point(54, 105)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(66, 16)
        Me.LabelControl11.TabIndex = 19
        Me.LabelControl11.Text = "หน่วยงาน :"
        '
        'TbxEMP_NAME
        '
        Me.TbxEMP_NAME.EnterMoveNextControl = True
        Me.TbxEMP_NAME.Location = New System.Drawing.Point(358, 78)
        Me.TbxEMP_NAME.Name = "TbxEMP_NAME"
        Me.TbxEMP_NAME.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxEMP_NAME.Properties.Appearance.Options.UseFont = True
        Me.TbxEMP_NAME.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxEMP_NAME.Properties.ReadOnly = True
        Me.TbxEMP_NAME.Size = New System.Drawing.Size(515, 24)
        Me.TbxEMP_NAME.TabIndex = 18
        Me.TbxEMP_NAME.TabStop = False
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseTextOptions = True
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl9.Location = New System.Drawing.Point(274, 81)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(78, 16)
        Me.LabelControl9.TabIndex = 17
        Me.LabelControl9.Text = "ชื่อพนักงาน :"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseTextOptions = True
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl8.Location = New System.Drawing.Point(69, 82)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(51, 16)
        Me.LabelControl8.TabIndex = 15
        Me.LabelControl8.Text = "ผู้สั่งซื้อ :"
        '
        'TbxPS_NAME
        '
        Me.TbxPS_NAME.EnterMoveNextControl = True
        Me.TbxPS_NAME.Location = New System.Drawing.Point(358, 52)
        Me.TbxPS_NAME.Name = "TbxPS_NAME"
        Me.TbxPS_NAME.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxPS_NAME.Properties.Appearance.Options.UseFont = True
        Me.TbxPS_NAME.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxPS_NAME.Properties.ReadOnly = True
        Me.TbxPS_NAME.Size = New System.Drawing.Size(515, 24)
        Me.TbxPS_NAME.TabIndex = 14
        Me.TbxPS_NAME.TabStop = False
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseTextOptions = True
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl5.Location = New System.Drawing.Point(281, 57)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(71, 16)
        Me.LabelControl5.TabIndex = 13
        Me.LabelControl5.Text = "ชื่อประเภท :"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.Location = New System.Drawing.Point(49, 59)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(71, 16)
        Me.LabelControl3.TabIndex = 11
        Me.LabelControl3.Text = "ประเภทซื้อ :"
        '
        'TbxPO_DATE
        '
        Me.TbxPO_DATE.EnterMoveNextControl = True
        Me.TbxPO_DATE.Location = New System.Drawing.Point(550, 26)
        Me.TbxPO_DATE.Name = "TbxPO_DATE"
        Me.TbxPO_DATE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxPO_DATE.Properties.Appearance.Options.UseFont = True
        Me.TbxPO_DATE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxPO_DATE.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxPO_DATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxPO_DATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxPO_DATE.Size = New System.Drawing.Size(115, 24)
        Me.TbxPO_DATE.TabIndex = 8
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.Location = New System.Drawing.Point(492, 30)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(52, 16)
        Me.LabelControl1.TabIndex = 7
        Me.LabelControl1.Text = "วันที่ซื้อ :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.Location = New System.Drawing.Point(51, 32)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(69, 16)
        Me.LabelControl2.TabIndex = 3
        Me.LabelControl2.Text = "เลขที่ใบสั่ง :"
        '
        'TbxDATE
        '
        Me.TbxDATE.EnterMoveNextControl = True
        Me.TbxDATE.Location = New System.Drawing.Point(130, 3)
        Me.TbxDATE.Name = "TbxDATE"
        Me.TbxDATE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxDATE.Properties.Appearance.Options.UseFont = True
        Me.TbxDATE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxDATE.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxDATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxDATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxDATE.Properties.Mask.ShowPlaceHolders = False
        Me.TbxDATE.Size = New System.Drawing.Size(116, 24)
        Me.TbxDATE.TabIndex = 1
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.Location = New System.Drawing.Point(53, 7)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(67, 16)
        Me.LabelControl4.TabIndex = 0
        Me.LabelControl4.Text = "วันที่กรอก :"
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = Global.EVREREX.My.Resources.Resources.header_bg
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.lblScreenName)
        Me.Panel1.Controls.Add(Me.LabelControl18)
        Me.Panel1.Controls.Add(Me.TbxPaymentTerm)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(939, 41)
        Me.Panel1.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = Global.EVREREX.My.Resources.Resources.header_logo
        Me.PictureBox1.Location = New System.Drawing.Point(869, 0)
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
        Me.lblScreenName.Location = New System.Drawing.Point(15, 3)
        Me.lblScreenName.Name = "lblScreenName"
        Me.lblScreenName.Size = New System.Drawing.Size(290, 41)
        Me.lblScreenName.TabIndex = 0
        Me.lblScreenName.Text = "PSP01  กรอกใบสั่งซื้อ,สั่งซ่อม"
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Appearance.Options.UseTextOptions = True
        Me.LabelControl18.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl18.Location = New System.Drawing.Point(451, 16)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(113, 16)
        Me.LabelControl18.TabIndex = 27
        Me.LabelControl18.Text = "ระยะเวลาชำระเงิน :"
        Me.LabelControl18.Visible = False
        '
        'TbxPaymentTerm
        '
        Me.TbxPaymentTerm.EnterMoveNextControl = True
        Me.TbxPaymentTerm.Location = New System.Drawing.Point(574, 12)
        Me.TbxPaymentTerm.Name = "TbxPaymentTerm"
        Me.TbxPaymentTerm.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxPaymentTerm.Properties.Appearance.Options.UseFont = True
        Me.TbxPaymentTerm.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxPaymentTerm.Properties.Mask.EditMask = "\d{4}"
        Me.TbxPaymentTerm.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxPaymentTerm.Properties.Mask.ShowPlaceHolders = False
        Me.TbxPaymentTerm.Size = New System.Drawing.Size(116, 24)
        Me.TbxPaymentTerm.TabIndex = 28
        Me.TbxPaymentTerm.Visible = False
        '
        'TbxSpecialDiscount
        '
        Me.TbxSpecialDiscount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TbxSpecialDiscount.EnterMoveNextControl = True
        Me.TbxSpecialDiscount.Location = New System.Drawing.Point(657, 530)
        Me.TbxSpecialDiscount.Name = "TbxSpecialDiscount"
        Me.TbxSpecialDiscount.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxSpecialDiscount.Properties.Appearance.Options.UseFont = True
        Me.TbxSpecialDiscount.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxSpecialDiscount.Properties.Mask.EditMask = "n2"
        Me.TbxSpecialDiscount.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxSpecialDiscount.Properties.Mask.ShowPlaceHolders = False
        Me.TbxSpecialDiscount.Size = New System.Drawing.Size(74, 24)
        Me.TbxSpecialDiscount.TabIndex = 6
        '
        'LabelControl23
        '
        Me.LabelControl23.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.Appearance.Options.UseTextOptions = True
        Me.LabelControl23.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl23.Location = New System.Drawing.Point(539, 535)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(114, 16)
        Me.LabelControl23.TabIndex = 5
        Me.LabelControl23.Text = "Special Discount :"
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.GridControl1)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(926, 163)
        Me.GroupControl3.TabIndex = 0
        Me.GroupControl3.Text = "รายละเอียดใบสั่งซื้อ,สั่งซ่อม"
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
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ResInt, Me.ResDecimal2, Me.ResDate, Me.ResChecker, Me.repUnitPrice1, Me.ResPCODE, Me.ResDecimal6})
        Me.GridControl1.Size = New System.Drawing.Size(922, 141)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.UseEmbeddedNavigator = True
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1, Me.DataTable2})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn20, Me.DataColumn21, Me.DataColumn22, Me.DataColumn23, Me.DataColumn46, Me.DataColumn48, Me.DataColumn50, Me.DataColumn51, Me.DataColumn52, Me.DataColumn53, Me.DataColumn55, Me.DataColumn56, Me.DataColumn57, Me.DataColumn58, Me.DataColumn61, Me.DataColumn63, Me.DataColumn64, Me.DataColumn65, Me.DataColumn66, Me.DataColumn67, Me.DataColumn68, Me.DataColumn69})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "PO_NO"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "PO_DATE"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "PS_CODE"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "EMP_CODE"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "GCODE"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "ITEM"
        Me.DataColumn6.DataType = GetType(Integer)
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "PNAME"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "PSIZE"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "PQTY"
        Me.DataColumn9.DataType = GetType(Decimal)
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "PUNIT"
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "PPRC"
        Me.DataColumn11.DataType = GetType(Decimal)
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "NEED_DATE"
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "VCODE"
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "VABV"
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "JOB_NO"
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "MC_NO"
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "ALLOW_FLAG"
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "ORDER_FLAG"
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "CANCEL_FLAG"
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "REM"
        '
        'DataColumn21
        '
        Me.DataColumn21.ColumnName = "RCV_QTY"
        Me.DataColumn21.DataType = GetType(Decimal)
        '
        'DataColumn22
        '
        Me.DataColumn22.ColumnName = "IP_NO"
        '
        'DataColumn23
        '
        Me.DataColumn23.ColumnName = "REQ_ITEM"
        Me.DataColumn23.DataType = GetType(Integer)
        '
        'DataColumn46
        '
        Me.DataColumn46.ColumnName = "UNIT_PRICE"
        '
        'DataColumn48
        '
        Me.DataColumn48.ColumnName = "PAMT"
        Me.DataColumn48.DataType = GetType(Decimal)
        '
        'DataColumn50
        '
        Me.DataColumn50.ColumnName = "APPROVE_FLAG"
        '
        'DataColumn51
        '
        Me.DataColumn51.ColumnName = "CLOSE_FLAG"
        '
        'DataColumn52
        '
        Me.DataColumn52.ColumnName = "APPROVED"
        '
        'DataColumn53
        '
        Me.DataColumn53.ColumnName = "SHORTAGE_QTY"
        Me.DataColumn53.DataType = GetType(Decimal)
        '
        'DataColumn55
        '
        Me.DataColumn55.ColumnName = "PCODE"
        '
        'DataColumn56
        '
        Me.DataColumn56.ColumnName = "db_flag"
        '
        'DataColumn57
        '
        Me.DataColumn57.ColumnName = "ORDER_UNIT"
        '
        'DataColumn58
        '
        Me.DataColumn58.ColumnName = "ORDER_PACK_QTY"
        Me.DataColumn58.DataType = GetType(Decimal)
        '
        'DataColumn61
        '
        Me.DataColumn61.ColumnName = "PRICE_PER_PACK"
        Me.DataColumn61.DataType = GetType(Decimal)
        '
        'DataColumn63
        '
        Me.DataColumn63.ColumnName = "APPROVE_BY"
        '
        'DataColumn64
        '
        Me.DataColumn64.ColumnName = "APPROVE_DATE"
        '
        'DataColumn65
        '
        Me.DataColumn65.ColumnName = "APPROVE_FLAG2"
        '
        'DataColumn66
        '
        Me.DataColumn66.ColumnName = "APPROVE_BY2"
        '
        'DataColumn67
        '
        Me.DataColumn67.ColumnName = "APPROVE_DATE2"
        '
        'DataColumn68
        '
        Me.DataColumn68.ColumnName = "REMARK"
        '
        'DataColumn69
        '
        Me.DataColumn69.ColumnName = "DISCOUNT"
        Me.DataColumn69.DataType = GetType(Decimal)
        '
        'DataTable2
        '
        Me.DataTable2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn24, Me.DataColumn25, Me.DataColumn26, Me.DataColumn27, Me.DataColumn28, Me.DataColumn29, Me.DataColumn30, Me.DataColumn31, Me.DataColumn32, Me.DataColumn33, Me.DataColumn34, Me.DataColumn35, Me.DataColumn36, Me.DataColumn37, Me.DataColumn38, Me.DataColumn39, Me.DataColumn40, Me.DataColumn41, Me.DataColumn42, Me.DataColumn43, Me.DataColumn44, Me.DataColumn45, Me.DataColumn47, Me.DataColumn49, Me.DataColumn54, Me.DataColumn59, Me.DataColumn60, Me.DataColumn62})
        Me.DataTable2.TableName = "Table2"
        '
        'DataColumn24
        '
        Me.DataColumn24.ColumnName = "PO_NO"
        '
        'DataColumn25
        '
        Me.DataColumn25.ColumnName = "PO_DATE"
        '
        'DataColumn26
        '
        Me.DataColumn26.ColumnName = "PS_CODE"
        '
        'DataColumn27
        '
        Me.DataColumn27.ColumnName = "EMP_CODE"
        '
        'DataColumn28
        '
        Me.DataColumn28.ColumnName = "GCODE"
        '
        'DataColumn29
        '
        Me.DataColumn29.ColumnName = "ITEM"
        Me.DataColumn29.DataType = GetType(Integer)
        '
        'DataColumn30
        '
        Me.DataColumn30.ColumnName = "PNAME"
        '
        'DataColumn31
        '
        Me.DataColumn31.ColumnName = "PSIZE"
        '
        'DataColumn32
        '
        Me.DataColumn32.ColumnName = "PQTY"
        Me.DataColumn32.DataType = GetType(Decimal)
        '
        'DataColumn33
        '
        Me.DataColumn33.ColumnName = "PUNIT"
        '
        'DataColumn34
        '
        Me.DataColumn34.ColumnName = "PPRC"
        Me.DataColumn34.DataType = GetType(Decimal)
        '
        'DataColumn35
        '
        Me.DataColumn35.ColumnName = "NEED_DATE"
        '
        'DataColumn36
        '
        Me.DataColumn36.ColumnName = "VCODE"
        '
        'DataColumn37
        '
        Me.DataColumn37.ColumnName = "JOB_NO"
        '
        'DataColumn38
        '
        Me.DataColumn38.ColumnName = "MC_NO"
        '
        'DataColumn39
        '
        Me.DataColumn39.ColumnName = "ALLOW_FLAG"
        '
        'DataColumn40
        '
        Me.DataColumn40.ColumnName = "ORDER_FLAG"
        '
        'DataColumn41
        '
        Me.DataColumn41.ColumnName = "CANCEL_FLAG"
        '
        'DataColumn42
        '
        Me.DataColumn42.ColumnName = "REM"
        '
        'DataColumn43
        '
        Me.DataColumn43.ColumnName = "RCV_QTY"
        Me.DataColumn43.DataType = GetType(Decimal)
        '
        'DataColumn44
        '
        Me.DataColumn44.ColumnName = "IP_NO"
        '
        'DataColumn45
        '
        Me.DataColumn45.ColumnName = "REQ_ITEM"
        Me.DataColumn45.DataType = GetType(Integer)
        '
        'DataColumn47
        '
        Me.DataColumn47.ColumnName = "UNIT_PRICE"
        '
        'DataColumn49
        '
        Me.DataColumn49.ColumnName = "PAMT"
        Me.DataColumn49.DataType = GetType(Decimal)
        '
        'DataColumn54
        '
        Me.DataColumn54.ColumnName = "PCODE"
        '
        'DataColumn59
        '
        Me.DataColumn59.ColumnName = "ORDER_UNIT"
        '
        'DataColumn60
        '
        Me.DataColumn60.ColumnName = "ORDER_PACK_QTY"
        Me.DataColumn60.DataType = GetType(Decimal)
        '
        'DataColumn62
        '
        Me.DataColumn62.ColumnName = "PRICE_PER_PACK"
        Me.DataColumn62.DataType = GetType(Decimal)
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colITEM, Me.colPCODE, Me.colPNAME, Me.colPSIZE, Me.colORDER_PACK_QTY1, Me.colPQTY, Me.colRCV_QTY, Me.colSHORTAGE_QTY, Me.colORDER_UNIT1, Me.colPUNIT, Me.colPRICE_PER_PACK1, Me.colPPRC, Me.colPAMT1, Me.colDISCOUNT, Me.colJOB_NO, Me.colMC_NO, Me.colREM, Me.colIP_NO, Me.colREQ_ITEM})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsNavigation.EnterMoveNextColumn = True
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
        Me.colITEM.Width = 29
        '
        'colPCODE
        '
        Me.colPCODE.Caption = "รหัสสินค้า"
        Me.colPCODE.ColumnEdit = Me.ResPCODE
        Me.colPCODE.FieldName = "PCODE"
        Me.colPCODE.Name = "colPCODE"
        Me.colPCODE.Visible = True
        Me.colPCODE.VisibleIndex = 1
        '
        'ResPCODE
        '
        Me.ResPCODE.AutoHeight = False
        Me.ResPCODE.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ResPCODE.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("PCODE", "รหัสสินค้า", 100), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("PNAME", "ชื่อสินค้า", 100), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("PSIZE", "ขนาด/รุ่น", 100)})
        Me.ResPCODE.Name = "ResPCODE"
        Me.ResPCODE.NullText = ""
        Me.ResPCODE.PopupWidth = 300
        '
        'colPNAME
        '
        Me.colPNAME.Caption = "รายการ"
        Me.colPNAME.FieldName = "PNAME"
        Me.colPNAME.Name = "colPNAME"
        Me.colPNAME.Visible = True
        Me.colPNAME.VisibleIndex = 2
        Me.colPNAME.Width = 81
        '
        'colPSIZE
        '
        Me.colPSIZE.Caption = "ขนาด,ยี่ห้อ"
        Me.colPSIZE.FieldName = "PSIZE"
        Me.colPSIZE.Name = "colPSIZE"
        Me.colPSIZE.Visible = True
        Me.colPSIZE.VisibleIndex = 3
        Me.colPSIZE.Width = 84
        '
        'colORDER_PACK_QTY1
        '
        Me.colORDER_PACK_QTY1.Caption = "จำนวนสั่ง(หน่วยใหญ่)"
        Me.colORDER_PACK_QTY1.ColumnEdit = Me.ResDecimal2
        Me.colORDER_PACK_QTY1.DisplayFormat.FormatString = "n"
        Me.colORDER_PACK_QTY1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colORDER_PACK_QTY1.FieldName = "ORDER_PACK_QTY"
        Me.colORDER_PACK_QTY1.Name = "colORDER_PACK_QTY1"
        Me.colORDER_PACK_QTY1.Visible = True
        Me.colORDER_PACK_QTY1.VisibleIndex = 5
        Me.colORDER_PACK_QTY1.Width = 132
        '
        'ResDecimal2
        '
        Me.ResDecimal2.AutoHeight = False
        Me.ResDecimal2.Mask.EditMask = "n"
        Me.ResDecimal2.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ResDecimal2.Name = "ResDecimal2"
        '
        'colPQTY
        '
        Me.colPQTY.Caption = "จำนวนสั่ง(หน่วยย่อย)"
        Me.colPQTY.ColumnEdit = Me.ResDecimal2
        Me.colPQTY.DisplayFormat.FormatString = "n"
        Me.colPQTY.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPQTY.FieldName = "PQTY"
        Me.colPQTY.Name = "colPQTY"
        Me.colPQTY.Visible = True
        Me.colPQTY.VisibleIndex = 7
        Me.colPQTY.Width = 115
        '
        'colRCV_QTY
        '
        Me.colRCV_QTY.Caption = "จำนวนรับ(ย่อย)"
        Me.colRCV_QTY.ColumnEdit = Me.ResDecimal2
        Me.colRCV_QTY.DisplayFormat.FormatString = "n"
        Me.colRCV_QTY.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRCV_QTY.FieldName = "RCV_QTY"
        Me.colRCV_QTY.Name = "colRCV_QTY"
        Me.colRCV_QTY.OptionsColumn.AllowEdit = False
        Me.colRCV_QTY.OptionsColumn.AllowFocus = False
        Me.colRCV_QTY.Visible = True
        Me.colRCV_QTY.VisibleIndex = 8
        Me.colRCV_QTY.Width = 90
        '
        'colSHORTAGE_QTY
        '
        Me.colSHORTAGE_QTY.Caption = "จำนวนขาด(ย่อย)"
        Me.colSHORTAGE_QTY.ColumnEdit = Me.ResDecimal2
        Me.colSHORTAGE_QTY.DisplayFormat.FormatString = "n"
        Me.colSHORTAGE_QTY.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSHORTAGE_QTY.FieldName = "SHORTAGE_QTY"
        Me.colSHORTAGE_QTY.Name = "colSHORTAGE_QTY"
        Me.colSHORTAGE_QTY.OptionsColumn.AllowEdit = False
        Me.colSHORTAGE_QTY.OptionsColumn.AllowFocus = False
        Me.colSHORTAGE_QTY.Visible = True
        Me.colSHORTAGE_QTY.VisibleIndex = 9
        Me.colSHORTAGE_QTY.Width = 96
        '
        'colORDER_UNIT1
        '
        Me.colORDER_UNIT1.Caption = "หน่วยที่สั่ง(หน่วยใหญ่)"
        Me.colORDER_UNIT1.FieldName = "ORDER_UNIT"
        Me.colORDER_UNIT1.Name = "colORDER_UNIT1"
        Me.colORDER_UNIT1.Visible = True
        Me.colORDER_UNIT1.VisibleIndex = 4
        Me.colORDER_UNIT1.Width = 128
        '
        'colPUNIT
        '
        Me.colPUNIT.Caption = "หน่วยย่อย"
        Me.colPUNIT.FieldName = "PUNIT"
        Me.colPUNIT.Name = "colPUNIT"
        Me.colPUNIT.Visible = True
        Me.colPUNIT.VisibleIndex = 6
        Me.colPUNIT.Width = 71
        '
        'colPRICE_PER_PACK1
        '
        Me.colPRICE_PER_PACK1.Caption = "ราคา/หน่วย(ใหญ่)"
        Me.colPRICE_PER_PACK1.ColumnEdit = Me.ResDecimal2
        Me.colPRICE_PER_PACK1.DisplayFormat.FormatString = "n"
        Me.colPRICE_PER_PACK1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPRICE_PER_PACK1.FieldName = "PRICE_PER_PACK"
        Me.colPRICE_PER_PACK1.Name = "colPRICE_PER_PACK1"
        Me.colPRICE_PER_PACK1.Visible = True
        Me.colPRICE_PER_PACK1.VisibleIndex = 10
        Me.colPRICE_PER_PACK1.Width = 105
        '
        'colPPRC
        '
        Me.colPPRC.Caption = "ราคา/หน่วย(ย่อย)"
        Me.colPPRC.ColumnEdit = Me.ResDecimal6
        Me.colPPRC.DisplayFormat.FormatString = "N6"
        Me.colPPRC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPPRC.FieldName = "PPRC"
        Me.colPPRC.Name = "colPPRC"
        Me.colPPRC.Visible = True
        Me.colPPRC.VisibleIndex = 11
        Me.colPPRC.Width = 101
        '
        'ResDecimal6
        '
        Me.ResDecimal6.AutoHeight = False
        Me.ResDecimal6.Mask.EditMask = "n6"
        Me.ResDecimal6.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ResDecimal6.Name = "ResDecimal6"
        '
        'colPAMT1
        '
        Me.colPAMT1.Caption = "AMOUNT"
        Me.colPAMT1.ColumnEdit = Me.ResDecimal2
        Me.colPAMT1.DisplayFormat.FormatString = "N2"
        Me.colPAMT1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPAMT1.FieldName = "PAMT"
        Me.colPAMT1.Name = "colPAMT1"
        Me.colPAMT1.Visible = True
        Me.colPAMT1.VisibleIndex = 12
        Me.colPAMT1.Width = 61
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
        Me.colDISCOUNT.VisibleIndex = 13
        '
        'colJOB_NO
        '
        Me.colJOB_NO.Caption = "JOB NO."
        Me.colJOB_NO.FieldName = "JOB_NO"
        Me.colJOB_NO.Name = "colJOB_NO"
        Me.colJOB_NO.Visible = True
        Me.colJOB_NO.VisibleIndex = 14
        Me.colJOB_NO.Width = 56
        '
        'colMC_NO
        '
        Me.colMC_NO.Caption = "M/C"
        Me.colMC_NO.FieldName = "MC_NO"
        Me.colMC_NO.Name = "colMC_NO"
        Me.colMC_NO.Visible = True
        Me.colMC_NO.VisibleIndex = 15
        Me.colMC_NO.Width = 34
        '
        'colREM
        '
        Me.colREM.Caption = "หมายเหตุ"
        Me.colREM.FieldName = "REM"
        Me.colREM.Name = "colREM"
        Me.colREM.Visible = True
        Me.colREM.VisibleIndex = 16
        Me.colREM.Width = 91
        '
        'colIP_NO
        '
        Me.colIP_NO.Caption = "เลขที่ขอซื้อ"
        Me.colIP_NO.FieldName = "IP_NO"
        Me.colIP_NO.Name = "colIP_NO"
        Me.colIP_NO.Visible = True
        Me.colIP_NO.VisibleIndex = 17
        Me.colIP_NO.Width = 67
        '
        'colREQ_ITEM
        '
        Me.colREQ_ITEM.Caption = "ลำดับที่ขอซื้อ"
        Me.colREQ_ITEM.FieldName = "REQ_ITEM"
        Me.colREQ_ITEM.Name = "colREQ_ITEM"
        Me.colREQ_ITEM.Visible = True
        Me.colREQ_ITEM.VisibleIndex = 18
        Me.colREQ_ITEM.Width = 103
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
        Me.ResChecker.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        Me.ResChecker.ValueChecked = "*"
        Me.ResChecker.ValueUnchecked = Nothing
        '
        'repUnitPrice1
        '
        Me.repUnitPrice1.AutoHeight = False
        Me.repUnitPrice1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.repUnitPrice1.Items.AddRange(New Object() {"THB", "USD", "YEN"})
        Me.repUnitPrice1.Name = "repUnitPrice1"
        '
        'btnSAVE
        '
        Me.btnSAVE.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSAVE.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnSAVE.Appearance.Options.UseFont = True
        Me.btnSAVE.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnSAVE.Image = Global.EVREREX.My.Resources.Resources.diskette_32_Green
        Me.btnSAVE.Location = New System.Drawing.Point(617, 634)
        Me.btnSAVE.Name = "btnSAVE"
        Me.btnSAVE.Size = New System.Drawing.Size(77, 34)
        Me.btnSAVE.TabIndex = 3
        Me.btnSAVE.Text = "Save"
        '
        'btnCLEAR
        '
        Me.btnCLEAR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCLEAR.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnCLEAR.Appearance.Options.UseFont = True
        Me.btnCLEAR.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnCLEAR.Image = Global.EVREREX.My.Resources.Resources.refresh_32
        Me.btnCLEAR.Location = New System.Drawing.Point(700, 634)
        Me.btnCLEAR.Name = "btnCLEAR"
        Me.btnCLEAR.Size = New System.Drawing.Size(74, 34)
        Me.btnCLEAR.TabIndex = 4
        Me.btnCLEAR.Text = "Clear"
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainerControl1.Horizontal = False
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.chkEV)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl29)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.TbxMCCode)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.TbxMCName)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.tbxRemark)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl24)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl22)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.TbxVAT_PCT)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl21)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.TbxPO_NO)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.TbxGCode)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.TbxEmp_Code)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.TbxVCode)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.CboUnitPrice)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl20)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.TbxDevliPlace)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl19)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.TbxVABV)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl16)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl17)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl15)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.TbxNeedDate)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl14)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.TbxRefNo)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.TbxPS_CODE)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl13)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.TbxGNAME)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl4)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl10)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.TbxDATE)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl2)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl11)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.TbxEMP_NAME)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl1)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl9)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.TbxPO_DATE)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl3)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl8)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl5)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.TbxPS_NAME)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.SplitContainerControl2)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(930, 525)
        Me.SplitContainerControl1.SplitterPosition = 248
        Me.SplitContainerControl1.TabIndex = 0
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'chkEV
        '
        Me.chkEV.Location = New System.Drawing.Point(818, 4)
        Me.chkEV.Name = "chkEV"
        Me.chkEV.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEV.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.chkEV.Properties.Appearance.Options.UseFont = True
        Me.chkEV.Properties.Appearance.Options.UseForeColor = True
        Me.chkEV.Properties.Caption = "EV"
        Me.chkEV.Size = New System.Drawing.Size(55, 21)
        Me.chkEV.TabIndex = 39
        '
        'LabelControl29
        '
        Me.LabelControl29.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl29.Appearance.Options.UseFont = True
        Me.LabelControl29.Appearance.Options.UseTextOptions = True
        Me.LabelControl29.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl29.Location = New System.Drawing.Point(55, 156)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(68, 16)
        Me.LabelControl29.TabIndex = 27
        Me.LabelControl29.Text = "เครื่องจักร :"
        '
        'TbxMCCode
        '
        Me.TbxMCCode.Location = New System.Drawing.Point(130, 152)
        Me.TbxMCCode.Name = "TbxMCCode"
        Me.TbxMCCode.Size = New System.Drawing.Size(116, 22)
        Me.TbxMCCode.TabIndex = 28
        '
        'TbxMCName
        '
        Me.TbxMCName.Enabled = False
        Me.TbxMCName.EnterMoveNextControl = True
        Me.TbxMCName.Location = New System.Drawing.Point(358, 153)
        Me.TbxMCName.Name = "TbxMCName"
        Me.TbxMCName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxMCName.Properties.Appearance.Options.UseFont = True
        Me.TbxMCName.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxMCName.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TbxMCName.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TbxMCName.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TbxMCName.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxMCName.Properties.ReadOnly = True
        Me.TbxMCName.Size = New System.Drawing.Size(515, 22)
        Me.TbxMCName.TabIndex = 29
        '
        'tbxRemark
        '
        Me.tbxRemark.Location = New System.Drawing.Point(130, 204)
        Me.tbxRemark.Name = "tbxRemark"
        Me.tbxRemark.Size = New System.Drawing.Size(743, 38)
        Me.tbxRemark.TabIndex = 38
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl24.Appearance.Options.UseFont = True
        Me.LabelControl24.Appearance.Options.UseTextOptions = True
        Me.LabelControl24.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl24.Location = New System.Drawing.Point(55, 205)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(65, 16)
        Me.LabelControl24.TabIndex = 37
        Me.LabelControl24.Text = "หมายเหตุ :"
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Appearance.Options.UseTextOptions = True
        Me.LabelControl22.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl22.Location = New System.Drawing.Point(174, 181)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(14, 16)
        Me.LabelControl22.TabIndex = 32
        Me.LabelControl22.Text = "%"
        '
        'TbxVAT_PCT
        '
        Me.TbxVAT_PCT.EnterMoveNextControl = True
        Me.TbxVAT_PCT.Location = New System.Drawing.Point(130, 177)
        Me.TbxVAT_PCT.Name = "TbxVAT_PCT"
        Me.TbxVAT_PCT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxVAT_PCT.Properties.Appearance.Options.UseFont = True
        Me.TbxVAT_PCT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxVAT_PCT.Properties.Mask.EditMask = "n"
        Me.TbxVAT_PCT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxVAT_PCT.Properties.MaxLength = 10
        Me.TbxVAT_PCT.Size = New System.Drawing.Size(38, 24)
        Me.TbxVAT_PCT.TabIndex = 31
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Appearance.Options.UseTextOptions = True
        Me.LabelControl21.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl21.Location = New System.Drawing.Point(67, 183)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(53, 16)
        Me.LabelControl21.TabIndex = 30
        Me.LabelControl21.Text = "% VAT :"
        '
        'TbxPO_NO
        '
        Me.TbxPO_NO.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TbxPO_NO.Location = New System.Drawing.Point(130, 29)
        Me.TbxPO_NO.Name = "TbxPO_NO"
        Me.TbxPO_NO.Size = New System.Drawing.Size(116, 22)
        Me.TbxPO_NO.TabIndex = 4
        '
        'TbxGCode
        '
        Me.TbxGCode.Location = New System.Drawing.Point(130, 103)
        Me.TbxGCode.Name = "TbxGCode"
        Me.TbxGCode.Size = New System.Drawing.Size(116, 22)
        Me.TbxGCode.TabIndex = 20
        '
        'TbxEmp_Code
        '
        Me.TbxEmp_Code.Location = New System.Drawing.Point(130, 78)
        Me.TbxEmp_Code.Name = "TbxEmp_Code"
        Me.TbxEmp_Code.Size = New System.Drawing.Size(116, 22)
        Me.TbxEmp_Code.TabIndex = 16
        '
        'TbxVCode
        '
        Me.TbxVCode.Location = New System.Drawing.Point(130, 128)
        Me.TbxVCode.Name = "TbxVCode"
        Me.TbxVCode.Size = New System.Drawing.Size(116, 22)
        Me.TbxVCode.TabIndex = 24
        '
        'CboUnitPrice
        '
        Me.CboUnitPrice.Location = New System.Drawing.Point(758, 179)
        Me.CboUnitPrice.Name = "CboUnitPrice"
        Me.CboUnitPrice.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboUnitPrice.Properties.Appearance.Options.UseFont = True
        Me.CboUnitPrice.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboUnitPrice.Properties.Items.AddRange(New Object() {"THB", "USD", "YEN", "EUR"})
        Me.CboUnitPrice.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.CboUnitPrice.Size = New System.Drawing.Size(115, 22)
        Me.CboUnitPrice.TabIndex = 36
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Appearance.Options.UseTextOptions = True
        Me.LabelControl20.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl20.Location = New System.Drawing.Point(698, 183)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(54, 16)
        Me.LabelControl20.TabIndex = 35
        Me.LabelControl20.Text = "สกุลเงิน :"
        '
        'TbxDevliPlace
        '
        Me.TbxDevliPlace.EnterMoveNextControl = True
        Me.TbxDevliPlace.Location = New System.Drawing.Point(358, 178)
        Me.TbxDevliPlace.Name = "TbxDevliPlace"
        Me.TbxDevliPlace.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxDevliPlace.Properties.Appearance.Options.UseFont = True
        Me.TbxDevliPlace.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxDevliPlace.Properties.Mask.ShowPlaceHolders = False
        Me.TbxDevliPlace.Size = New System.Drawing.Size(172, 24)
        Me.TbxDevliPlace.TabIndex = 34
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Appearance.Options.UseTextOptions = True
        Me.LabelControl19.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl19.Location = New System.Drawing.Point(253, 181)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(99, 16)
        Me.LabelControl19.TabIndex = 33
        Me.LabelControl19.Text = "สถานที่ส่งสินค้า :"
        '
        'TbxVABV
        '
        Me.TbxVABV.EnterMoveNextControl = True
        Me.TbxVABV.Location = New System.Drawing.Point(358, 128)
        Me.TbxVABV.Name = "TbxVABV"
        Me.TbxVABV.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxVABV.Properties.Appearance.Options.UseFont = True
        Me.TbxVABV.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxVABV.Properties.ReadOnly = True
        Me.TbxVABV.Size = New System.Drawing.Size(515, 24)
        Me.TbxVABV.TabIndex = 26
        Me.TbxVABV.TabStop = False
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Appearance.Options.UseTextOptions = True
        Me.LabelControl16.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl16.Location = New System.Drawing.Point(302, 132)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(50, 16)
        Me.LabelControl16.TabIndex = 25
        Me.LabelControl16.Text = "ชื่อร้าน :"
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Appearance.Options.UseTextOptions = True
        Me.LabelControl17.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl17.Location = New System.Drawing.Point(73, 131)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(47, 16)
        Me.LabelControl17.TabIndex = 23
        Me.LabelControl17.Text = "สั่งร้าน :"
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Appearance.Options.UseTextOptions = True
        Me.LabelControl15.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl15.Location = New System.Drawing.Point(671, 31)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(81, 16)
        Me.LabelControl15.TabIndex = 9
        Me.LabelControl15.Text = "ต้องการวันที่ :"
        '
        'TbxNeedDate
        '
        Me.TbxNeedDate.EnterMoveNextControl = True
        Me.TbxNeedDate.Location = New System.Drawing.Point(758, 26)
        Me.TbxNeedDate.Name = "TbxNeedDate"
        Me.TbxNeedDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxNeedDate.Properties.Appearance.Options.UseFont = True
        Me.TbxNeedDate.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxNeedDate.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxNeedDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxNeedDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxNeedDate.Size = New System.Drawing.Size(115, 24)
        Me.TbxNeedDate.TabIndex = 10
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Appearance.Options.UseTextOptions = True
        Me.LabelControl14.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl14.Location = New System.Drawing.Point(276, 31)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(76, 16)
        Me.LabelControl14.TabIndex = 5
        Me.LabelControl14.Text = "เลขที่อ้างอิง :"
        '
        'TbxRefNo
        '
        Me.TbxRefNo.EnterMoveNextControl = True
        Me.TbxRefNo.Location = New System.Drawing.Point(358, 27)
        Me.TbxRefNo.Name = "TbxRefNo"
        Me.TbxRefNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxRefNo.Properties.Appearance.Options.UseFont = True
        Me.TbxRefNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxRefNo.Size = New System.Drawing.Size(116, 24)
        Me.TbxRefNo.TabIndex = 6
        '
        'TbxPS_CODE
        '
        Me.TbxPS_CODE.Location = New System.Drawing.Point(130, 53)
        Me.TbxPS_CODE.Name = "TbxPS_CODE"
        Me.TbxPS_CODE.Size = New System.Drawing.Size(116, 22)
        Me.TbxPS_CODE.TabIndex = 12
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseTextOptions = True
        Me.LabelControl13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl13.Location = New System.Drawing.Point(252, 7)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(547, 16)
        Me.LabelControl13.TabIndex = 2
        Me.LabelControl13.Text = "[กรอกเลขที่ใบสั่ง กดปุ่ม enter เพื่อเรียกดูข้อมูล กรณีเพิ่มใหม่ ไม่ต้องระบุเลขที่" & _
            "กรอก ระบบจะกำหนดให้]"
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
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.BtnSelectAll)
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.LabelControl12)
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.BtnSearch)
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.BtnSelect)
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.TbxReqNo)
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.GridControl2)
        Me.SplitContainerControl2.Panel1.Text = "Panel1"
        '
        'SplitContainerControl2.Panel2
        '
        Me.SplitContainerControl2.Panel2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.GroupControl3)
        Me.SplitContainerControl2.Panel2.Text = "Panel2"
        Me.SplitContainerControl2.Size = New System.Drawing.Size(926, 267)
        Me.SplitContainerControl2.SplitterPosition = 98
        Me.SplitContainerControl2.TabIndex = 0
        Me.SplitContainerControl2.Text = "SplitContainerControl2"
        '
        'BtnSelectAll
        '
        Me.BtnSelectAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSelectAll.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSelectAll.Appearance.Options.UseFont = True
        Me.BtnSelectAll.Image = Global.EVREREX.My.Resources.Resources._2downarrow20
        Me.BtnSelectAll.Location = New System.Drawing.Point(892, 32)
        Me.BtnSelectAll.Name = "BtnSelectAll"
        Me.BtnSelectAll.Size = New System.Drawing.Size(33, 30)
        ToolTipTitleItem1.Text = "สำหรับเพิ่มข้อมูลทั้งหมด"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "ปุ่มสำหรับเพิ่มข้อมูลทั้งหมด โดยการกดปุ่มนี้เพื่อเพิ่มข้อมูลทั้งหมดจากตารางด้านบ" & _
            "น"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.BtnSelectAll.SuperTip = SuperToolTip1
        Me.BtnSelectAll.TabIndex = 5
        '
        'BtnSearch
        '
        Me.BtnSearch.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BtnSearch.Appearance.Options.UseFont = True
        Me.BtnSearch.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.BtnSearch.Image = Global.EVREREX.My.Resources.Resources.add_16x16
        Me.BtnSearch.Location = New System.Drawing.Point(198, 0)
        Me.BtnSearch.Name = "BtnSearch"
        Me.BtnSearch.Size = New System.Drawing.Size(78, 22)
        Me.BtnSearch.TabIndex = 2
        Me.BtnSearch.Text = "Search"
        '
        'BtnSelect
        '
        Me.BtnSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSelect.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSelect.Appearance.Options.UseFont = True
        Me.BtnSelect.Image = Global.EVREREX.My.Resources.Resources._1downarrow20
        Me.BtnSelect.Location = New System.Drawing.Point(892, 68)
        Me.BtnSelect.Name = "BtnSelect"
        Me.BtnSelect.Size = New System.Drawing.Size(32, 30)
        ToolTipTitleItem2.Text = "เพิ่มเฉพาะแถวที่เลือก"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "ปุ่มสำหรับเพิ่มข้อมูลที่ผู้ใช้เลือก โดยการเลือกเฉพาะแถวที่ต้องการในตารางด้านบน" & _
            " และกดปุ่มนี้เพื่อเพิ่มข้อมูล"
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.BtnSelect.SuperTip = SuperToolTip2
        Me.BtnSelect.TabIndex = 4
        '
        'GridControl2
        '
        Me.GridControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl2.DataMember = "Table2"
        Me.GridControl2.DataSource = Me.DataSet1
        Me.GridControl2.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.GridControl2.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.GridControl2.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.GridControl2.EmbeddedNavigator.Name = ""
        Me.GridControl2.Location = New System.Drawing.Point(-1, 25)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit3, Me.RepDecimal2, Me.RepositoryItemTextEdit2, Me.RepositoryItemCheckEdit1, Me.repUnitPrice, Me.RepDecimal6})
        Me.GridControl2.Size = New System.Drawing.Size(887, 73)
        Me.GridControl2.TabIndex = 3
        Me.GridControl2.UseEmbeddedNavigator = True
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView2.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView2.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView2.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.colPCODE1, Me.GridColumn2, Me.GridColumn3, Me.colORDER_PACK_QTY, Me.GridColumn4, Me.colORDER_UNIT, Me.GridColumn5, Me.colPRICE_PER_PACK, Me.GridColumn6, Me.colPAMT, Me.GridColumn10, Me.GridColumn11, Me.GridColumn15, Me.GridColumn16, Me.GridColumn17})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsCustomization.AllowFilter = False
        Me.GridView2.OptionsCustomization.AllowGroup = False
        Me.GridView2.OptionsNavigation.EnterMoveNextColumn = True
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
        Me.GridColumn1.Width = 32
        '
        'colPCODE1
        '
        Me.colPCODE1.Caption = "รหัสสินค้า"
        Me.colPCODE1.FieldName = "PCODE"
        Me.colPCODE1.Name = "colPCODE1"
        Me.colPCODE1.Visible = True
        Me.colPCODE1.VisibleIndex = 1
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "รายการ"
        Me.GridColumn2.FieldName = "PNAME"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 2
        Me.GridColumn2.Width = 89
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "ขนาด,ยี่ห้อ"
        Me.GridColumn3.FieldName = "PSIZE"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 3
        Me.GridColumn3.Width = 93
        '
        'colORDER_PACK_QTY
        '
        Me.colORDER_PACK_QTY.Caption = "จำนวนสั่ง(หน่วยใหญ่)"
        Me.colORDER_PACK_QTY.ColumnEdit = Me.RepDecimal2
        Me.colORDER_PACK_QTY.DisplayFormat.FormatString = "n"
        Me.colORDER_PACK_QTY.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colORDER_PACK_QTY.FieldName = "ORDER_PACK_QTY"
        Me.colORDER_PACK_QTY.Name = "colORDER_PACK_QTY"
        Me.colORDER_PACK_QTY.Visible = True
        Me.colORDER_PACK_QTY.VisibleIndex = 5
        Me.colORDER_PACK_QTY.Width = 128
        '
        'RepDecimal2
        '
        Me.RepDecimal2.AutoHeight = False
        Me.RepDecimal2.Mask.EditMask = "n"
        Me.RepDecimal2.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.RepDecimal2.Name = "RepDecimal2"
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "จำนวนสั่ง(หน่วยย่อย)"
        Me.GridColumn4.ColumnEdit = Me.RepDecimal2
        Me.GridColumn4.DisplayFormat.FormatString = "n"
        Me.GridColumn4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn4.FieldName = "PQTY"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 7
        Me.GridColumn4.Width = 121
        '
        'colORDER_UNIT
        '
        Me.colORDER_UNIT.Caption = "หน่วยที่สั่ง(หน่วยใหญ่)"
        Me.colORDER_UNIT.FieldName = "ORDER_UNIT"
        Me.colORDER_UNIT.Name = "colORDER_UNIT"
        Me.colORDER_UNIT.Visible = True
        Me.colORDER_UNIT.VisibleIndex = 4
        Me.colORDER_UNIT.Width = 123
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "หน่วยย่อย"
        Me.GridColumn5.FieldName = "PUNIT"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 6
        Me.GridColumn5.Width = 69
        '
        'colPRICE_PER_PACK
        '
        Me.colPRICE_PER_PACK.Caption = "ราคา/หน่วย(ใหญ่)"
        Me.colPRICE_PER_PACK.ColumnEdit = Me.RepDecimal2
        Me.colPRICE_PER_PACK.DisplayFormat.FormatString = "n"
        Me.colPRICE_PER_PACK.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPRICE_PER_PACK.FieldName = "PRICE_PER_PACK"
        Me.colPRICE_PER_PACK.Name = "colPRICE_PER_PACK"
        Me.colPRICE_PER_PACK.Visible = True
        Me.colPRICE_PER_PACK.VisibleIndex = 8
        Me.colPRICE_PER_PACK.Width = 112
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "ราคา/หน่วย(ย่อย)"
        Me.GridColumn6.ColumnEdit = Me.RepDecimal6
        Me.GridColumn6.DisplayFormat.FormatString = "N6"
        Me.GridColumn6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn6.FieldName = "PPRC"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 9
        Me.GridColumn6.Width = 102
        '
        'RepDecimal6
        '
        Me.RepDecimal6.AutoHeight = False
        Me.RepDecimal6.Mask.EditMask = "n6"
        Me.RepDecimal6.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.RepDecimal6.Name = "RepDecimal6"
        '
        'colPAMT
        '
        Me.colPAMT.Caption = "AMOUNT"
        Me.colPAMT.ColumnEdit = Me.RepDecimal2
        Me.colPAMT.DisplayFormat.FormatString = "n"
        Me.colPAMT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPAMT.FieldName = "PAMT"
        Me.colPAMT.Name = "colPAMT"
        Me.colPAMT.Visible = True
        Me.colPAMT.VisibleIndex = 10
        Me.colPAMT.Width = 69
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "JOB NO."
        Me.GridColumn10.FieldName = "JOB_NO"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 11
        Me.GridColumn10.Width = 61
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "M/C"
        Me.GridColumn11.FieldName = "MC_NO"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 12
        Me.GridColumn11.Width = 72
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "หมายเหตุ"
        Me.GridColumn15.FieldName = "REM"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 13
        Me.GridColumn15.Width = 101
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "เลขที่ขอซื้อ"
        Me.GridColumn16.FieldName = "IP_NO"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 14
        Me.GridColumn16.Width = 73
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "ลำดับที่ขอซื้อ"
        Me.GridColumn17.FieldName = "REQ_ITEM"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 15
        Me.GridColumn17.Width = 83
        '
        'RepositoryItemTextEdit3
        '
        Me.RepositoryItemTextEdit3.AutoHeight = False
        Me.RepositoryItemTextEdit3.Mask.EditMask = "d"
        Me.RepositoryItemTextEdit3.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.RepositoryItemTextEdit3.Name = "RepositoryItemTextEdit3"
        '
        'RepositoryItemTextEdit2
        '
        Me.RepositoryItemTextEdit2.AutoHeight = False
        Me.RepositoryItemTextEdit2.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.RepositoryItemTextEdit2.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.RepositoryItemTextEdit2.Mask.ShowPlaceHolders = False
        Me.RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        Me.RepositoryItemCheckEdit1.ValueChecked = "*"
        Me.RepositoryItemCheckEdit1.ValueUnchecked = Nothing
        '
        'repUnitPrice
        '
        Me.repUnitPrice.AutoHeight = False
        Me.repUnitPrice.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.repUnitPrice.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.repUnitPrice.Items.AddRange(New Object() {"THB", "USD", "YEN"})
        Me.repUnitPrice.Name = "repUnitPrice"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl1.Appearance.Options.UseFont = True
        Me.XtraTabControl1.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.True
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 42)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(939, 586)
        Me.XtraTabControl1.TabIndex = 1
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        Me.XtraTabControl1.Text = "XtraTabControl1"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage1.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage1.Appearance.Header.Options.UseTextOptions = True
        Me.XtraTabPage1.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabPage1.Controls.Add(Me.TbxSpecialDiscount)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl23)
        Me.XtraTabPage1.Controls.Add(Me.TbxTOTAL_AMT)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl25)
        Me.XtraTabPage1.Controls.Add(Me.TbxVAT_AMT)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl26)
        Me.XtraTabPage1.Controls.Add(Me.TbxDISCOUNT_BF_VAT)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl28)
        Me.XtraTabPage1.Controls.Add(Me.TbxPS_AMT)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl27)
        Me.XtraTabPage1.Controls.Add(Me.SplitContainerControl1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(930, 555)
        Me.XtraTabPage1.Text = "Data"
        '
        'TbxTOTAL_AMT
        '
        Me.TbxTOTAL_AMT.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TbxTOTAL_AMT.EnterMoveNextControl = True
        Me.TbxTOTAL_AMT.Location = New System.Drawing.Point(782, 530)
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
        Me.TbxTOTAL_AMT.TabIndex = 8
        '
        'LabelControl25
        '
        Me.LabelControl25.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl25.Appearance.Options.UseFont = True
        Me.LabelControl25.Appearance.Options.UseTextOptions = True
        Me.LabelControl25.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl25.Location = New System.Drawing.Point(744, 535)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(32, 16)
        Me.LabelControl25.TabIndex = 7
        Me.LabelControl25.Text = "รวม :"
        '
        'TbxVAT_AMT
        '
        Me.TbxVAT_AMT.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TbxVAT_AMT.EnterMoveNextControl = True
        Me.TbxVAT_AMT.Location = New System.Drawing.Point(454, 530)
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
        Me.TbxVAT_AMT.TabIndex = 4
        '
        'LabelControl26
        '
        Me.LabelControl26.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl26.Appearance.Options.UseFont = True
        Me.LabelControl26.Appearance.Options.UseTextOptions = True
        Me.LabelControl26.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl26.Location = New System.Drawing.Point(389, 535)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(61, 16)
        Me.LabelControl26.TabIndex = 3
        Me.LabelControl26.Text = "เป็น VAT :"
        '
        'TbxDISCOUNT_BF_VAT
        '
        Me.TbxDISCOUNT_BF_VAT.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TbxDISCOUNT_BF_VAT.EnterMoveNextControl = True
        Me.TbxDISCOUNT_BF_VAT.Location = New System.Drawing.Point(294, 530)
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
        Me.TbxDISCOUNT_BF_VAT.Size = New System.Drawing.Size(84, 24)
        Me.TbxDISCOUNT_BF_VAT.TabIndex = 3
        '
        'LabelControl28
        '
        Me.LabelControl28.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl28.Appearance.Options.UseFont = True
        Me.LabelControl28.Appearance.Options.UseTextOptions = True
        Me.LabelControl28.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl28.Location = New System.Drawing.Point(168, 535)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(120, 16)
        Me.LabelControl28.TabIndex = 1
        Me.LabelControl28.Text = "ส่วนลดก่อนคิดVAT :"
        '
        'TbxPS_AMT
        '
        Me.TbxPS_AMT.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TbxPS_AMT.EnterMoveNextControl = True
        Me.TbxPS_AMT.Location = New System.Drawing.Point(65, 530)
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
        Me.TbxPS_AMT.TabIndex = 2
        '
        'LabelControl27
        '
        Me.LabelControl27.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl27.Appearance.Options.UseFont = True
        Me.LabelControl27.Appearance.Options.UseTextOptions = True
        Me.LabelControl27.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl27.Location = New System.Drawing.Point(10, 535)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(51, 16)
        Me.LabelControl27.TabIndex = 1
        Me.LabelControl27.Text = "เป็นเงิน :"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage2.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage2.Appearance.Header.Options.UseTextOptions = True
        Me.XtraTabPage2.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabPage2.Controls.Add(Me.ReportViewerMini1)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(930, 555)
        Me.XtraTabPage2.Text = "Print P/O"
        '
        'ReportViewerMini1
        '
        Me.ReportViewerMini1.AutoScroll = True
        Me.ReportViewerMini1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewerMini1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewerMini1.Margin = New System.Windows.Forms.Padding(4)
        Me.ReportViewerMini1.Name = "ReportViewerMini1"
        Me.ReportViewerMini1.Size = New System.Drawing.Size(930, 555)
        Me.ReportViewerMini1.TabIndex = 1
        '
        'BtnPrint
        '
        Me.BtnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnPrint.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BtnPrint.Appearance.Options.UseFont = True
        Me.BtnPrint.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.BtnPrint.Image = Global.EVREREX.My.Resources.Resources.iCandy_Junior_023_25
        Me.BtnPrint.Location = New System.Drawing.Point(780, 634)
        Me.BtnPrint.Name = "BtnPrint"
        Me.BtnPrint.Size = New System.Drawing.Size(71, 34)
        Me.BtnPrint.TabIndex = 5
        Me.BtnPrint.Text = "View"
        '
        'BtnClosePO
        '
        Me.BtnClosePO.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClosePO.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BtnClosePO.Appearance.Options.UseFont = True
        Me.BtnClosePO.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.BtnClosePO.Image = Global.EVREREX.My.Resources.Resources.button_ok20
        Me.BtnClosePO.Location = New System.Drawing.Point(519, 634)
        Me.BtnClosePO.Name = "BtnClosePO"
        Me.BtnClosePO.Size = New System.Drawing.Size(92, 34)
        Me.BtnClosePO.TabIndex = 6
        Me.BtnClosePO.Text = "Close P/O"
        '
        'btnCANCEL
        '
        Me.btnCANCEL.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCANCEL.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnCANCEL.Appearance.Options.UseFont = True
        Me.btnCANCEL.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnCANCEL.Image = Global.EVREREX.My.Resources.Resources.Critical32
        Me.btnCANCEL.Location = New System.Drawing.Point(4, 634)
        Me.btnCANCEL.Name = "btnCANCEL"
        Me.btnCANCEL.Size = New System.Drawing.Size(89, 34)
        Me.btnCANCEL.TabIndex = 7
        Me.btnCANCEL.Text = "Cancel"
        '
        'rdoLanguage
        '
        Me.rdoLanguage.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdoLanguage.Location = New System.Drawing.Point(432, 629)
        Me.rdoLanguage.Name = "rdoLanguage"
        Me.rdoLanguage.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("T", "THAI"), New DevExpress.XtraEditors.Controls.RadioGroupItem("E", "ENGLISH")})
        Me.rdoLanguage.Size = New System.Drawing.Size(84, 40)
        Me.rdoLanguage.TabIndex = 8
        '
        'BtnPrintPO
        '
        Me.BtnPrintPO.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnPrintPO.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BtnPrintPO.Appearance.Options.UseFont = True
        Me.BtnPrintPO.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.BtnPrintPO.Image = Global.EVREREX.My.Resources.Resources.iCandy_Junior_023_25
        Me.BtnPrintPO.Location = New System.Drawing.Point(857, 634)
        Me.BtnPrintPO.Name = "BtnPrintPO"
        Me.BtnPrintPO.Size = New System.Drawing.Size(70, 34)
        Me.BtnPrintPO.TabIndex = 10
        Me.BtnPrintPO.Text = "Print"
        '
        'PSP01
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(939, 675)
        Me.Controls.Add(Me.BtnPrintPO)
        Me.Controls.Add(Me.rdoLanguage)
        Me.Controls.Add(Me.btnCANCEL)
        Me.Controls.Add(Me.BtnPrint)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.BtnClosePO)
        Me.Controls.Add(Me.btnSAVE)
        Me.Controls.Add(Me.btnCLEAR)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "PSP01"
        Me.Text = "PSP01"
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.tbxUPDATE_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxUSER_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxGNAME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxEMP_NAME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPS_NAME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPO_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPaymentTerm.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSpecialDiscount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResPCODE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResDecimal2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResDecimal6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResInt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResChecker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.repUnitPrice1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.chkEV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMCName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxRemark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVAT_PCT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboUnitPrice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDevliPlace.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVABV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxNeedDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRefNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl2.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepDecimal2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepDecimal6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.repUnitPrice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        CType(Me.TbxTOTAL_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVAT_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDISCOUNT_BF_VAT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPS_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.rdoLanguage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
