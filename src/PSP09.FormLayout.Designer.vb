Partial Class PSP09
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Group3 = New DevExpress.XtraEditors.PanelControl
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
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colITEM = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colACODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResVCODE = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colPNAME = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPSIZE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPQTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResDecimal2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colPUNIT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBAMT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPCT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPO_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResPO_ITEM = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colGCODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResGCODE = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.ResInt = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.ResDate = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.ResChecker = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.TbxTOTAL_AMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxPS_AMT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.TbxVAT_AMT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl
        Me.TbxVNAME2 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl
        Me.btnSAVE = New DevExpress.XtraEditors.SimpleButton
        Me.btnCLEAR = New DevExpress.XtraEditors.SimpleButton
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.tbxUPDATE_DATE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.tbxUSER_ID = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.Group2 = New DevExpress.XtraEditors.GroupControl
        Me.ChkPS_FLAG = New DevExpress.XtraEditors.CheckEdit
        Me.CboPS_CODE = New DevExpress.XtraEditors.ComboBoxEdit
        Me.TbxPS_NAME = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.ChkREFUND_FLAG = New DevExpress.XtraEditors.CheckEdit
        Me.ChkSERVICE_FLAG = New DevExpress.XtraEditors.CheckEdit
        Me.ChkCASH_FLAG = New DevExpress.XtraEditors.CheckEdit
        Me.ChkVAT_FLAG = New DevExpress.XtraEditors.CheckEdit
        Me.TbxVNAME = New DevExpress.XtraEditors.TextEdit
        Me.TbxVCODE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl
        Me.TbxDUE_DATE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.TbxINV_DATE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.TbxVAT_PCT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.TbxVCREDIT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl
        Me.TbxVAT_REFNO = New DevExpress.XtraEditors.TextEdit
        Me.TbxPS_NO = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl
        Me.TbxREM = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.TbxVAT_NO = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.TbxDO_NO = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl
        Me.TbxLAST_NO = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.RdoACTYPE = New DevExpress.XtraEditors.RadioGroup
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.TbxDATE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lblScreenName = New DevExpress.XtraEditors.LabelControl
        Me.Group1 = New DevExpress.XtraEditors.GroupControl
        Me.ChkPS_FLAG_Del = New DevExpress.XtraEditors.CheckEdit
        Me.TbxTOTAL_AMT_Del = New DevExpress.XtraEditors.TextEdit
        Me.TbxPS_AMT_Del = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl39 = New DevExpress.XtraEditors.LabelControl
        Me.CboPS_CODE_Del = New DevExpress.XtraEditors.ComboBoxEdit
        Me.LabelControl38 = New DevExpress.XtraEditors.LabelControl
        Me.TbxPS_NAME_Del = New DevExpress.XtraEditors.TextEdit
        Me.TbxVAT_AMT_Del = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl37 = New DevExpress.XtraEditors.LabelControl
        Me.ChkREFUND_FLAG_Del = New DevExpress.XtraEditors.CheckEdit
        Me.ChkSERVICE_FLAG_Del = New DevExpress.XtraEditors.CheckEdit
        Me.ChkCASH_FLAG_Del = New DevExpress.XtraEditors.CheckEdit
        Me.ChkVAT_FLAG_Del = New DevExpress.XtraEditors.CheckEdit
        Me.TbxVNAME_Del = New DevExpress.XtraEditors.TextEdit
        Me.TbxVCODE_Del = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl
        Me.TbxDUE_DATE_Del = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl
        Me.TbxINV_DATE_Del = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl
        Me.TbxVAT_PCT_Del = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl
        Me.TbxVCREDIT_Del = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl
        Me.TbxVAT_REFNO_Del = New DevExpress.XtraEditors.TextEdit
        Me.TbxPS_NO_Del = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl
        Me.TbxREM_Del = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl
        Me.TbxVAT_NO_Del = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl
        Me.TbxDO_NO_Del = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl34 = New DevExpress.XtraEditors.LabelControl
        Me.TbxLAST_NO_Del = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl35 = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.RdoPOST_TYPE = New DevExpress.XtraEditors.RadioGroup
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl
        Me.TbxR_PS_NO = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl36 = New DevExpress.XtraEditors.LabelControl
        Me.TbxR_LAST_NO = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl40 = New DevExpress.XtraEditors.LabelControl
        Me.TbxR_VAT_NO = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl41 = New DevExpress.XtraEditors.LabelControl
        Me.XtraScrollableControl1 = New DevExpress.XtraEditors.XtraScrollableControl
        CType(Me.Group3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group3.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResVCODE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResDecimal2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResPO_ITEM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResGCODE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResInt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResChecker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTOTAL_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPS_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVAT_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVNAME2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.tbxUPDATE_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxUSER_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Group2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group2.SuspendLayout()
        CType(Me.ChkPS_FLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboPS_CODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPS_NAME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkREFUND_FLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkSERVICE_FLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkCASH_FLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkVAT_FLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVNAME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVCODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDUE_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxINV_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVAT_PCT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVCREDIT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVAT_REFNO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPS_NO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxREM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVAT_NO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDO_NO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLAST_NO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RdoACTYPE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Group1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group1.SuspendLayout()
        CType(Me.ChkPS_FLAG_Del.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTOTAL_AMT_Del.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPS_AMT_Del.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboPS_CODE_Del.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPS_NAME_Del.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVAT_AMT_Del.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkREFUND_FLAG_Del.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkSERVICE_FLAG_Del.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkCASH_FLAG_Del.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkVAT_FLAG_Del.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVNAME_Del.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVCODE_Del.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDUE_DATE_Del.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxINV_DATE_Del.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVAT_PCT_Del.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVCREDIT_Del.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVAT_REFNO_Del.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPS_NO_Del.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxREM_Del.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVAT_NO_Del.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDO_NO_Del.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLAST_NO_Del.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.RdoPOST_TYPE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxR_PS_NO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxR_LAST_NO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxR_VAT_NO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraScrollableControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Group3
        '
        Me.Group3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group3.Controls.Add(Me.GridControl1)
        Me.Group3.Controls.Add(Me.TbxTOTAL_AMT)
        Me.Group3.Controls.Add(Me.TbxPS_AMT)
        Me.Group3.Controls.Add(Me.LabelControl16)
        Me.Group3.Controls.Add(Me.LabelControl11)
        Me.Group3.Controls.Add(Me.TbxVAT_AMT)
        Me.Group3.Controls.Add(Me.LabelControl13)
        Me.Group3.Controls.Add(Me.TbxVNAME2)
        Me.Group3.Controls.Add(Me.LabelControl15)
        Me.Group3.Location = New System.Drawing.Point(3, 401)
        Me.Group3.MinimumSize = New System.Drawing.Size(829, 0)
        Me.Group3.Name = "Group3"
        Me.Group3.Size = New System.Drawing.Size(829, 232)
        Me.Group3.TabIndex = 2
        Me.Group3.Text = "PanelControl1"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        '
        'GridControl1.EmbeddedNavigator
        '
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(4, 28)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ResInt, Me.ResDecimal2, Me.ResDate, Me.ResChecker, Me.ResGCODE, Me.ResPO_ITEM, Me.ResVCODE})
        Me.GridControl1.Size = New System.Drawing.Size(820, 169)
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.UseEmbeddedNavigator = True
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "ITEM"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "ACODE"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "PNAME"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "PSIZE"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "PQTY"
        Me.DataColumn5.DataType = GetType(Decimal)
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "PUNIT"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "BAMT"
        Me.DataColumn7.DataType = GetType(Decimal)
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "PCT"
        Me.DataColumn8.DataType = GetType(Decimal)
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "PO_NO"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "GCODE"
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "PPRC"
        Me.DataColumn11.DataType = GetType(Decimal)
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "OGCODE"
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "ONAME"
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "OSIZE"
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "OUNIT"
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "OQTY"
        Me.DataColumn16.DataType = GetType(Decimal)
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "FAMT"
        Me.DataColumn17.DataType = GetType(Decimal)
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "RCV_QTY"
        Me.DataColumn18.DataType = GetType(Decimal)
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "OLD_RECORD"
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colITEM, Me.colACODE, Me.colPNAME, Me.colPSIZE, Me.colPQTY, Me.colPUNIT, Me.colBAMT, Me.colPCT, Me.colPO_NO, Me.colGCODE})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowColumnMoving = False
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsCustomization.AllowGroup = False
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
        Me.colITEM.Width = 34
        '
        'colACODE
        '
        Me.colACODE.Caption = "รหัสบ/ช"
        Me.colACODE.ColumnEdit = Me.ResVCODE
        Me.colACODE.FieldName = "ACODE"
        Me.colACODE.Name = "colACODE"
        Me.colACODE.Visible = True
        Me.colACODE.VisibleIndex = 1
        Me.colACODE.Width = 80
        '
        'ResVCODE
        '
        Me.ResVCODE.AutoHeight = False
        Me.ResVCODE.Mask.EditMask = "[0-9]{6}"
        Me.ResVCODE.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.ResVCODE.Mask.ShowPlaceHolders = False
        Me.ResVCODE.Name = "ResVCODE"
        '
        'colPNAME
        '
        Me.colPNAME.Caption = "รายการ"
        Me.colPNAME.FieldName = "PNAME"
        Me.colPNAME.Name = "colPNAME"
        Me.colPNAME.Visible = True
        Me.colPNAME.VisibleIndex = 2
        Me.colPNAME.Width = 80
        '
        'colPSIZE
        '
        Me.colPSIZE.Caption = "เกรด,ยี่ห้อ"
        Me.colPSIZE.FieldName = "PSIZE"
        Me.colPSIZE.Name = "colPSIZE"
        Me.colPSIZE.Visible = True
        Me.colPSIZE.VisibleIndex = 3
        Me.colPSIZE.Width = 173
        '
        'colPQTY
        '
        Me.colPQTY.Caption = "จำนวน"
        Me.colPQTY.ColumnEdit = Me.ResDecimal2
        Me.colPQTY.FieldName = "PQTY"
        Me.colPQTY.Name = "colPQTY"
        Me.colPQTY.Visible = True
        Me.colPQTY.VisibleIndex = 4
        Me.colPQTY.Width = 59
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
        Me.colPUNIT.Caption = "หน่วย"
        Me.colPUNIT.FieldName = "PUNIT"
        Me.colPUNIT.Name = "colPUNIT"
        Me.colPUNIT.Visible = True
        Me.colPUNIT.VisibleIndex = 5
        Me.colPUNIT.Width = 50
        '
        'colBAMT
        '
        Me.colBAMT.Caption = "มูลค่าก่อนลด"
        Me.colBAMT.ColumnEdit = Me.ResDecimal2
        Me.colBAMT.FieldName = "BAMT"
        Me.colBAMT.Name = "colBAMT"
        Me.colBAMT.Visible = True
        Me.colBAMT.VisibleIndex = 6
        Me.colBAMT.Width = 81
        '
        'colPCT
        '
        Me.colPCT.Caption = "%"
        Me.colPCT.ColumnEdit = Me.ResDecimal2
        Me.colPCT.FieldName = "PCT"
        Me.colPCT.Name = "colPCT"
        Me.colPCT.Visible = True
        Me.colPCT.VisibleIndex = 7
        Me.colPCT.Width = 41
        '
        'colPO_NO
        '
        Me.colPO_NO.Caption = "เลขสั่งซื้อ"
        Me.colPO_NO.ColumnEdit = Me.ResPO_ITEM
        Me.colPO_NO.FieldName = "PO_NO"
        Me.colPO_NO.Name = "colPO_NO"
        Me.colPO_NO.Visible = True
        Me.colPO_NO.VisibleIndex = 8
        Me.colPO_NO.Width = 83
        '
        'ResPO_ITEM
        '
        Me.ResPO_ITEM.AutoHeight = False
        Me.ResPO_ITEM.Mask.EditMask = "\d{9}-\d"
        Me.ResPO_ITEM.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.ResPO_ITEM.Name = "ResPO_ITEM"
        '
        'colGCODE
        '
        Me.colGCODE.Caption = "ของหน่วย"
        Me.colGCODE.ColumnEdit = Me.ResGCODE
        Me.colGCODE.FieldName = "GCODE"
        Me.colGCODE.Name = "colGCODE"
        Me.colGCODE.Visible = True
        Me.colGCODE.VisibleIndex = 9
        Me.colGCODE.Width = 158
        '
        'ResGCODE
        '
        Me.ResGCODE.AutoHeight = False
        Me.ResGCODE.Mask.EditMask = "[0-9]{4}"
        Me.ResGCODE.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.ResGCODE.Mask.ShowPlaceHolders = False
        Me.ResGCODE.Name = "ResGCODE"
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
        Me.ResChecker.ValueChecked = "*"
        Me.ResChecker.ValueUnchecked = Nothing
        '
        'TbxTOTAL_AMT
        '
        Me.TbxTOTAL_AMT.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TbxTOTAL_AMT.EnterMoveNextControl = True
        Me.TbxTOTAL_AMT.Location = New System.Drawing.Point(498, 203)
        Me.TbxTOTAL_AMT.Name = "TbxTOTAL_AMT"
        Me.TbxTOTAL_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxTOTAL_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxTOTAL_AMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxTOTAL_AMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxTOTAL_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxTOTAL_AMT.Properties.ReadOnly = True
        Me.TbxTOTAL_AMT.Size = New System.Drawing.Size(116, 24)
        Me.TbxTOTAL_AMT.TabIndex = 4
        Me.TbxTOTAL_AMT.TabStop = False
        '
        'TbxPS_AMT
        '
        Me.TbxPS_AMT.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TbxPS_AMT.EnterMoveNextControl = True
        Me.TbxPS_AMT.Location = New System.Drawing.Point(80, 203)
        Me.TbxPS_AMT.Name = "TbxPS_AMT"
        Me.TbxPS_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxPS_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxPS_AMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxPS_AMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxPS_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxPS_AMT.Properties.ReadOnly = True
        Me.TbxPS_AMT.Size = New System.Drawing.Size(120, 24)
        Me.TbxPS_AMT.TabIndex = 2
        Me.TbxPS_AMT.TabStop = False
        '
        'LabelControl16
        '
        Me.LabelControl16.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Appearance.Options.UseTextOptions = True
        Me.LabelControl16.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl16.Location = New System.Drawing.Point(469, 208)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(23, 16)
        Me.LabelControl16.TabIndex = 132
        Me.LabelControl16.Text = "รวม"
        '
        'LabelControl11
        '
        Me.LabelControl11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseTextOptions = True
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl11.Location = New System.Drawing.Point(31, 208)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(42, 16)
        Me.LabelControl11.TabIndex = 132
        Me.LabelControl11.Text = "เป็นเงิน"
        '
        'TbxVAT_AMT
        '
        Me.TbxVAT_AMT.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TbxVAT_AMT.EnterMoveNextControl = True
        Me.TbxVAT_AMT.Location = New System.Drawing.Point(317, 203)
        Me.TbxVAT_AMT.Name = "TbxVAT_AMT"
        Me.TbxVAT_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxVAT_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxVAT_AMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxVAT_AMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxVAT_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxVAT_AMT.Properties.Mask.EditMask = "n"
        Me.TbxVAT_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxVAT_AMT.Size = New System.Drawing.Size(116, 24)
        Me.TbxVAT_AMT.TabIndex = 3
        '
        'LabelControl13
        '
        Me.LabelControl13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseTextOptions = True
        Me.LabelControl13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl13.Location = New System.Drawing.Point(259, 208)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(52, 16)
        Me.LabelControl13.TabIndex = 132
        Me.LabelControl13.Text = "เป็น VAT"
        '
        'TbxVNAME2
        '
        Me.TbxVNAME2.EnterMoveNextControl = True
        Me.TbxVNAME2.Location = New System.Drawing.Point(132, 3)
        Me.TbxVNAME2.Name = "TbxVNAME2"
        Me.TbxVNAME2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxVNAME2.Properties.Appearance.Options.UseFont = True
        Me.TbxVNAME2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxVNAME2.Properties.Mask.ShowPlaceHolders = False
        Me.TbxVNAME2.Size = New System.Drawing.Size(659, 24)
        Me.TbxVNAME2.TabIndex = 0
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Appearance.Options.UseTextOptions = True
        Me.LabelControl15.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl15.Location = New System.Drawing.Point(18, 8)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(108, 16)
        Me.LabelControl15.TabIndex = 140
        Me.LabelControl15.Text = "ชื่อบริษัท/ร้านค้า :"
        '
        'btnSAVE
        '
        Me.btnSAVE.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSAVE.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnSAVE.Appearance.Options.UseFont = True
        Me.btnSAVE.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnSAVE.Image = My.Resources.Resources.diskette_32_Green
        Me.btnSAVE.Location = New System.Drawing.Point(628, 707)
        Me.btnSAVE.Name = "btnSAVE"
        Me.btnSAVE.Size = New System.Drawing.Size(116, 42)
        Me.btnSAVE.TabIndex = 9
        Me.btnSAVE.Text = "Save"
        '
        'btnCLEAR
        '
        Me.btnCLEAR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCLEAR.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnCLEAR.Appearance.Options.UseFont = True
        Me.btnCLEAR.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnCLEAR.Image = My.Resources.Resources.refresh_32
        Me.btnCLEAR.Location = New System.Drawing.Point(750, 707)
        Me.btnCLEAR.Name = "btnCLEAR"
        Me.btnCLEAR.Size = New System.Drawing.Size(116, 42)
        Me.btnCLEAR.TabIndex = 10
        Me.btnCLEAR.Text = "Clear"
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.tbxUPDATE_DATE)
        Me.GroupControl2.Controls.Add(Me.LabelControl7)
        Me.GroupControl2.Controls.Add(Me.tbxUSER_ID)
        Me.GroupControl2.Controls.Add(Me.LabelControl6)
        Me.GroupControl2.Location = New System.Drawing.Point(14, 707)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.ShowCaption = False
        Me.GroupControl2.Size = New System.Drawing.Size(442, 42)
        Me.GroupControl2.TabIndex = 11
        Me.GroupControl2.Text = "GroupControl2"
        '
        'tbxUPDATE_DATE
        '
        Me.tbxUPDATE_DATE.Enabled = False
        Me.tbxUPDATE_DATE.Location = New System.Drawing.Point(293, 10)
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
        Me.tbxUPDATE_DATE.Size = New System.Drawing.Size(138, 24)
        Me.tbxUPDATE_DATE.TabIndex = 1
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseTextOptions = True
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl7.Location = New System.Drawing.Point(206, 13)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(81, 16)
        Me.LabelControl7.TabIndex = 15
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
        Me.tbxUSER_ID.TabIndex = 0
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
        Me.LabelControl6.TabIndex = 13
        Me.LabelControl6.Text = "User ID :"
        '
        'Group2
        '
        Me.Group2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group2.Appearance.BackColor = System.Drawing.Color.YellowGreen
        Me.Group2.Appearance.Options.UseBackColor = True
        Me.Group2.Controls.Add(Me.ChkPS_FLAG)
        Me.Group2.Controls.Add(Me.CboPS_CODE)
        Me.Group2.Controls.Add(Me.TbxPS_NAME)
        Me.Group2.Controls.Add(Me.LabelControl10)
        Me.Group2.Controls.Add(Me.ChkREFUND_FLAG)
        Me.Group2.Controls.Add(Me.ChkSERVICE_FLAG)
        Me.Group2.Controls.Add(Me.ChkCASH_FLAG)
        Me.Group2.Controls.Add(Me.ChkVAT_FLAG)
        Me.Group2.Controls.Add(Me.TbxVNAME)
        Me.Group2.Controls.Add(Me.TbxVCODE)
        Me.Group2.Controls.Add(Me.LabelControl14)
        Me.Group2.Controls.Add(Me.TbxDUE_DATE)
        Me.Group2.Controls.Add(Me.LabelControl3)
        Me.Group2.Controls.Add(Me.TbxINV_DATE)
        Me.Group2.Controls.Add(Me.LabelControl1)
        Me.Group2.Controls.Add(Me.TbxVAT_PCT)
        Me.Group2.Controls.Add(Me.LabelControl8)
        Me.Group2.Controls.Add(Me.TbxVCREDIT)
        Me.Group2.Controls.Add(Me.LabelControl19)
        Me.Group2.Controls.Add(Me.LabelControl18)
        Me.Group2.Controls.Add(Me.TbxVAT_REFNO)
        Me.Group2.Controls.Add(Me.TbxPS_NO)
        Me.Group2.Controls.Add(Me.LabelControl21)
        Me.Group2.Controls.Add(Me.LabelControl17)
        Me.Group2.Controls.Add(Me.TbxREM)
        Me.Group2.Controls.Add(Me.LabelControl9)
        Me.Group2.Controls.Add(Me.TbxVAT_NO)
        Me.Group2.Controls.Add(Me.LabelControl5)
        Me.Group2.Controls.Add(Me.TbxDO_NO)
        Me.Group2.Controls.Add(Me.LabelControl20)
        Me.Group2.Controls.Add(Me.TbxLAST_NO)
        Me.Group2.Controls.Add(Me.LabelControl2)
        Me.Group2.Location = New System.Drawing.Point(3, 218)
        Me.Group2.MinimumSize = New System.Drawing.Size(829, 0)
        Me.Group2.Name = "Group2"
        Me.Group2.Size = New System.Drawing.Size(829, 182)
        Me.Group2.TabIndex = 1
        Me.Group2.Text = "กรอกปรับปรุงบัญชีโดยกรอกเพิ่มรายการใหม่"
        '
        'ChkPS_FLAG
        '
        Me.ChkPS_FLAG.Location = New System.Drawing.Point(716, 106)
        Me.ChkPS_FLAG.Name = "ChkPS_FLAG"
        Me.ChkPS_FLAG.Properties.Caption = "PS_FLAG"
        Me.ChkPS_FLAG.Size = New System.Drawing.Size(75, 19)
        Me.ChkPS_FLAG.TabIndex = 148
        Me.ChkPS_FLAG.Visible = False
        '
        'CboPS_CODE
        '
        Me.CboPS_CODE.EnterMoveNextControl = True
        Me.CboPS_CODE.Location = New System.Drawing.Point(427, 127)
        Me.CboPS_CODE.Name = "CboPS_CODE"
        Me.CboPS_CODE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboPS_CODE.Properties.Appearance.Options.UseFont = True
        Me.CboPS_CODE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CboPS_CODE.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboPS_CODE.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CboPS_CODE.Size = New System.Drawing.Size(63, 24)
        Me.CboPS_CODE.TabIndex = 16
        '
        'TbxPS_NAME
        '
        Me.TbxPS_NAME.EnterMoveNextControl = True
        Me.TbxPS_NAME.Location = New System.Drawing.Point(496, 127)
        Me.TbxPS_NAME.Name = "TbxPS_NAME"
        Me.TbxPS_NAME.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxPS_NAME.Properties.Appearance.Options.UseFont = True
        Me.TbxPS_NAME.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxPS_NAME.Properties.ReadOnly = True
        Me.TbxPS_NAME.Size = New System.Drawing.Size(295, 24)
        Me.TbxPS_NAME.TabIndex = 17
        Me.TbxPS_NAME.TabStop = False
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseTextOptions = True
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl10.Location = New System.Drawing.Point(346, 132)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(71, 16)
        Me.LabelControl10.TabIndex = 15
        Me.LabelControl10.Text = "ประเภทซื้อ :"
        '
        'ChkREFUND_FLAG
        '
        Me.ChkREFUND_FLAG.Location = New System.Drawing.Point(496, 103)
        Me.ChkREFUND_FLAG.Name = "ChkREFUND_FLAG"
        Me.ChkREFUND_FLAG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkREFUND_FLAG.Properties.Appearance.Options.UseFont = True
        Me.ChkREFUND_FLAG.Properties.Caption = "ขอคืนได้"
        Me.ChkREFUND_FLAG.Properties.ReadOnly = True
        Me.ChkREFUND_FLAG.Size = New System.Drawing.Size(74, 21)
        Me.ChkREFUND_FLAG.TabIndex = 13
        '
        'ChkSERVICE_FLAG
        '
        Me.ChkSERVICE_FLAG.Location = New System.Drawing.Point(93, 156)
        Me.ChkSERVICE_FLAG.Name = "ChkSERVICE_FLAG"
        Me.ChkSERVICE_FLAG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkSERVICE_FLAG.Properties.Appearance.Options.UseFont = True
        Me.ChkSERVICE_FLAG.Properties.Caption = "งานบริการ"
        Me.ChkSERVICE_FLAG.Size = New System.Drawing.Size(105, 21)
        Me.ChkSERVICE_FLAG.TabIndex = 18
        '
        'ChkCASH_FLAG
        '
        Me.ChkCASH_FLAG.Location = New System.Drawing.Point(268, 129)
        Me.ChkCASH_FLAG.Name = "ChkCASH_FLAG"
        Me.ChkCASH_FLAG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkCASH_FLAG.Properties.Appearance.Options.UseFont = True
        Me.ChkCASH_FLAG.Properties.Caption = "ง/ส"
        Me.ChkCASH_FLAG.Size = New System.Drawing.Size(74, 21)
        Me.ChkCASH_FLAG.TabIndex = 15
        '
        'ChkVAT_FLAG
        '
        Me.ChkVAT_FLAG.Location = New System.Drawing.Point(268, 103)
        Me.ChkVAT_FLAG.Name = "ChkVAT_FLAG"
        Me.ChkVAT_FLAG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkVAT_FLAG.Properties.Appearance.Options.UseFont = True
        Me.ChkVAT_FLAG.Properties.Caption = "มี VAT"
        Me.ChkVAT_FLAG.Size = New System.Drawing.Size(74, 21)
        Me.ChkVAT_FLAG.TabIndex = 11
        '
        'TbxVNAME
        '
        Me.TbxVNAME.EnterMoveNextControl = True
        Me.TbxVNAME.Location = New System.Drawing.Point(218, 75)
        Me.TbxVNAME.Name = "TbxVNAME"
        Me.TbxVNAME.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxVNAME.Properties.Appearance.Options.UseFont = True
        Me.TbxVNAME.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxVNAME.Properties.ReadOnly = True
        Me.TbxVNAME.Size = New System.Drawing.Size(213, 24)
        Me.TbxVNAME.TabIndex = 8
        Me.TbxVNAME.TabStop = False
        '
        'TbxVCODE
        '
        Me.TbxVCODE.EnterMoveNextControl = True
        Me.TbxVCODE.Location = New System.Drawing.Point(96, 75)
        Me.TbxVCODE.Name = "TbxVCODE"
        Me.TbxVCODE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxVCODE.Properties.Appearance.Options.UseFont = True
        Me.TbxVCODE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxVCODE.Properties.Mask.EditMask = ".?[0-9][0-9][0-9]"
        Me.TbxVCODE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxVCODE.Properties.Mask.ShowPlaceHolders = False
        Me.TbxVCODE.Size = New System.Drawing.Size(116, 24)
        Me.TbxVCODE.TabIndex = 7
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Appearance.Options.UseTextOptions = True
        Me.LabelControl14.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl14.Location = New System.Drawing.Point(47, 79)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(43, 16)
        Me.LabelControl14.TabIndex = 140
        Me.LabelControl14.Text = "ผู้ขาย :"
        '
        'TbxDUE_DATE
        '
        Me.TbxDUE_DATE.EnterMoveNextControl = True
        Me.TbxDUE_DATE.Location = New System.Drawing.Point(96, 101)
        Me.TbxDUE_DATE.Name = "TbxDUE_DATE"
        Me.TbxDUE_DATE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxDUE_DATE.Properties.Appearance.Options.UseFont = True
        Me.TbxDUE_DATE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxDUE_DATE.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxDUE_DATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxDUE_DATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxDUE_DATE.Size = New System.Drawing.Size(115, 24)
        Me.TbxDUE_DATE.TabIndex = 10
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.Location = New System.Drawing.Point(20, 106)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(70, 16)
        Me.LabelControl3.TabIndex = 134
        Me.LabelControl3.Text = "DUE DATE :"
        '
        'TbxINV_DATE
        '
        Me.TbxINV_DATE.EnterMoveNextControl = True
        Me.TbxINV_DATE.Location = New System.Drawing.Point(676, 49)
        Me.TbxINV_DATE.Name = "TbxINV_DATE"
        Me.TbxINV_DATE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxINV_DATE.Properties.Appearance.Options.UseFont = True
        Me.TbxINV_DATE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxINV_DATE.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxINV_DATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxINV_DATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxINV_DATE.Size = New System.Drawing.Size(115, 24)
        Me.TbxINV_DATE.TabIndex = 6
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.Location = New System.Drawing.Point(593, 54)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(77, 16)
        Me.LabelControl1.TabIndex = 134
        Me.LabelControl1.Text = "วันที่เอกสาร :"
        '
        'TbxVAT_PCT
        '
        Me.TbxVAT_PCT.EnterMoveNextControl = True
        Me.TbxVAT_PCT.Location = New System.Drawing.Point(364, 101)
        Me.TbxVAT_PCT.Name = "TbxVAT_PCT"
        Me.TbxVAT_PCT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxVAT_PCT.Properties.Appearance.Options.UseFont = True
        Me.TbxVAT_PCT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxVAT_PCT.Properties.Mask.EditMask = "n"
        Me.TbxVAT_PCT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxVAT_PCT.Size = New System.Drawing.Size(48, 24)
        Me.TbxVAT_PCT.TabIndex = 12
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseTextOptions = True
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl8.Location = New System.Drawing.Point(418, 106)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(14, 16)
        Me.LabelControl8.TabIndex = 132
        Me.LabelControl8.Text = "%"
        '
        'TbxVCREDIT
        '
        Me.TbxVCREDIT.EnterMoveNextControl = True
        Me.TbxVCREDIT.Location = New System.Drawing.Point(498, 75)
        Me.TbxVCREDIT.Name = "TbxVCREDIT"
        Me.TbxVCREDIT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxVCREDIT.Properties.Appearance.Options.UseFont = True
        Me.TbxVCREDIT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxVCREDIT.Properties.ReadOnly = True
        Me.TbxVCREDIT.Size = New System.Drawing.Size(62, 24)
        Me.TbxVCREDIT.TabIndex = 9
        Me.TbxVCREDIT.TabStop = False
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Appearance.Options.UseTextOptions = True
        Me.LabelControl19.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl19.Location = New System.Drawing.Point(566, 80)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(16, 16)
        Me.LabelControl19.TabIndex = 132
        Me.LabelControl19.Text = "วัน"
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Appearance.Options.UseTextOptions = True
        Me.LabelControl18.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl18.Location = New System.Drawing.Point(445, 80)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(47, 16)
        Me.LabelControl18.TabIndex = 132
        Me.LabelControl18.Text = "เครดิต :"
        '
        'TbxVAT_REFNO
        '
        Me.TbxVAT_REFNO.EnterMoveNextControl = True
        Me.TbxVAT_REFNO.Location = New System.Drawing.Point(315, 49)
        Me.TbxVAT_REFNO.Name = "TbxVAT_REFNO"
        Me.TbxVAT_REFNO.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxVAT_REFNO.Properties.Appearance.Options.UseFont = True
        Me.TbxVAT_REFNO.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxVAT_REFNO.Size = New System.Drawing.Size(116, 24)
        Me.TbxVAT_REFNO.TabIndex = 5
        '
        'TbxPS_NO
        '
        Me.TbxPS_NO.EnterMoveNextControl = True
        Me.TbxPS_NO.Location = New System.Drawing.Point(315, 23)
        Me.TbxPS_NO.Name = "TbxPS_NO"
        Me.TbxPS_NO.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.TbxPS_NO.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxPS_NO.Properties.Appearance.Options.UseBackColor = True
        Me.TbxPS_NO.Properties.Appearance.Options.UseFont = True
        Me.TbxPS_NO.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxPS_NO.Size = New System.Drawing.Size(116, 24)
        Me.TbxPS_NO.TabIndex = 3
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Appearance.Options.UseTextOptions = True
        Me.LabelControl21.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl21.Location = New System.Drawing.Point(243, 54)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(65, 16)
        Me.LabelControl21.TabIndex = 132
        Me.LabelControl21.Text = "TAX.INV. :"
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Appearance.Options.UseTextOptions = True
        Me.LabelControl17.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl17.Location = New System.Drawing.Point(68, 28)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(241, 16)
        Me.LabelControl17.TabIndex = 132
        Me.LabelControl17.Text = "ต้องการเพิ่มรายการใหม่ ตามเลขที่กรอก :"
        '
        'TbxREM
        '
        Me.TbxREM.EnterMoveNextControl = True
        Me.TbxREM.Location = New System.Drawing.Point(315, 153)
        Me.TbxREM.Name = "TbxREM"
        Me.TbxREM.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxREM.Properties.Appearance.Options.UseFont = True
        Me.TbxREM.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxREM.Size = New System.Drawing.Size(476, 24)
        Me.TbxREM.TabIndex = 19
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseTextOptions = True
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl9.Location = New System.Drawing.Point(213, 158)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(96, 16)
        Me.LabelControl9.TabIndex = 132
        Me.LabelControl9.Text = "อธิบายรายการ :"
        '
        'TbxVAT_NO
        '
        Me.TbxVAT_NO.EnterMoveNextControl = True
        Me.TbxVAT_NO.Location = New System.Drawing.Point(96, 127)
        Me.TbxVAT_NO.Name = "TbxVAT_NO"
        Me.TbxVAT_NO.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxVAT_NO.Properties.Appearance.Options.UseFont = True
        Me.TbxVAT_NO.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxVAT_NO.Properties.ReadOnly = True
        Me.TbxVAT_NO.Size = New System.Drawing.Size(115, 24)
        Me.TbxVAT_NO.TabIndex = 14
        Me.TbxVAT_NO.TabStop = False
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseTextOptions = True
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl5.Location = New System.Drawing.Point(30, 132)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl5.TabIndex = 132
        Me.LabelControl5.Text = "VAT NO. :"
        '
        'TbxDO_NO
        '
        Me.TbxDO_NO.EnterMoveNextControl = True
        Me.TbxDO_NO.Location = New System.Drawing.Point(96, 49)
        Me.TbxDO_NO.Name = "TbxDO_NO"
        Me.TbxDO_NO.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxDO_NO.Properties.Appearance.Options.UseFont = True
        Me.TbxDO_NO.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxDO_NO.Size = New System.Drawing.Size(116, 24)
        Me.TbxDO_NO.TabIndex = 4
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Appearance.Options.UseTextOptions = True
        Me.LabelControl20.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl20.Location = New System.Drawing.Point(51, 54)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(39, 16)
        Me.LabelControl20.TabIndex = 132
        Me.LabelControl20.Text = "เลขที่ :"
        '
        'TbxLAST_NO
        '
        Me.TbxLAST_NO.EnterMoveNextControl = True
        Me.TbxLAST_NO.Location = New System.Drawing.Point(676, 23)
        Me.TbxLAST_NO.Name = "TbxLAST_NO"
        Me.TbxLAST_NO.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxLAST_NO.Properties.Appearance.Options.UseFont = True
        Me.TbxLAST_NO.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxLAST_NO.Properties.ReadOnly = True
        Me.TbxLAST_NO.Size = New System.Drawing.Size(115, 24)
        Me.TbxLAST_NO.TabIndex = 2
        Me.TbxLAST_NO.TabStop = False
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.Location = New System.Drawing.Point(599, 28)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(71, 16)
        Me.LabelControl2.TabIndex = 132
        Me.LabelControl2.Text = "เลขหลังสุด :"
        '
        'RdoACTYPE
        '
        Me.RdoACTYPE.EditValue = 0
        Me.RdoACTYPE.Location = New System.Drawing.Point(202, 5)
        Me.RdoACTYPE.Name = "RdoACTYPE"
        Me.RdoACTYPE.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.RdoACTYPE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdoACTYPE.Properties.Appearance.Options.UseBackColor = True
        Me.RdoACTYPE.Properties.Appearance.Options.UseFont = True
        Me.RdoACTYPE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RdoACTYPE.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "บิลซื้อ"), New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "ใบลดหนี้"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "ใบเพิ่มหนี้")})
        Me.RdoACTYPE.Size = New System.Drawing.Size(250, 30)
        Me.RdoACTYPE.TabIndex = 0
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseTextOptions = True
        Me.LabelControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl12.Location = New System.Drawing.Point(145, 11)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(53, 16)
        Me.LabelControl12.TabIndex = 132
        Me.LabelControl12.Text = "ประเภท :"
        '
        'TbxDATE
        '
        Me.TbxDATE.EnterMoveNextControl = True
        Me.TbxDATE.Location = New System.Drawing.Point(80, 101)
        Me.TbxDATE.Name = "TbxDATE"
        Me.TbxDATE.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.TbxDATE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxDATE.Properties.Appearance.Options.UseBackColor = True
        Me.TbxDATE.Properties.Appearance.Options.UseFont = True
        Me.TbxDATE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxDATE.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxDATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxDATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxDATE.Properties.Mask.ShowPlaceHolders = False
        Me.TbxDATE.Size = New System.Drawing.Size(116, 24)
        Me.TbxDATE.TabIndex = 2
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.Location = New System.Drawing.Point(7, 106)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(67, 16)
        Me.LabelControl4.TabIndex = 93
        Me.LabelControl4.Text = "วันที่กรอก :"
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.header_bg
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.lblScreenName)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(878, 48)
        Me.Panel1.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = My.Resources.Resources.header_logo
        Me.PictureBox1.Location = New System.Drawing.Point(829, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(49, 48)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'lblScreenName
        '
        Me.lblScreenName.Appearance.Font = New System.Drawing.Font("Browallia New", 24.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScreenName.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblScreenName.Appearance.Options.UseFont = True
        Me.lblScreenName.Appearance.Options.UseForeColor = True
        Me.lblScreenName.Location = New System.Drawing.Point(23, 5)
        Me.lblScreenName.Name = "lblScreenName"
        Me.lblScreenName.Size = New System.Drawing.Size(342, 41)
        Me.lblScreenName.TabIndex = 0
        Me.lblScreenName.Text = "PSP09  กรอกรายการปรับปรุงบัญชี"
        '
        'Group1
        '
        Me.Group1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group1.Appearance.BackColor = System.Drawing.Color.YellowGreen
        Me.Group1.Appearance.Options.UseBackColor = True
        Me.Group1.Controls.Add(Me.ChkPS_FLAG_Del)
        Me.Group1.Controls.Add(Me.TbxTOTAL_AMT_Del)
        Me.Group1.Controls.Add(Me.TbxPS_AMT_Del)
        Me.Group1.Controls.Add(Me.LabelControl39)
        Me.Group1.Controls.Add(Me.CboPS_CODE_Del)
        Me.Group1.Controls.Add(Me.LabelControl38)
        Me.Group1.Controls.Add(Me.TbxPS_NAME_Del)
        Me.Group1.Controls.Add(Me.TbxVAT_AMT_Del)
        Me.Group1.Controls.Add(Me.LabelControl22)
        Me.Group1.Controls.Add(Me.LabelControl37)
        Me.Group1.Controls.Add(Me.ChkREFUND_FLAG_Del)
        Me.Group1.Controls.Add(Me.ChkSERVICE_FLAG_Del)
        Me.Group1.Controls.Add(Me.ChkCASH_FLAG_Del)
        Me.Group1.Controls.Add(Me.ChkVAT_FLAG_Del)
        Me.Group1.Controls.Add(Me.TbxVNAME_Del)
        Me.Group1.Controls.Add(Me.TbxVCODE_Del)
        Me.Group1.Controls.Add(Me.LabelControl23)
        Me.Group1.Controls.Add(Me.TbxDUE_DATE_Del)
        Me.Group1.Controls.Add(Me.LabelControl24)
        Me.Group1.Controls.Add(Me.TbxINV_DATE_Del)
        Me.Group1.Controls.Add(Me.LabelControl25)
        Me.Group1.Controls.Add(Me.TbxVAT_PCT_Del)
        Me.Group1.Controls.Add(Me.LabelControl27)
        Me.Group1.Controls.Add(Me.TbxVCREDIT_Del)
        Me.Group1.Controls.Add(Me.LabelControl28)
        Me.Group1.Controls.Add(Me.LabelControl29)
        Me.Group1.Controls.Add(Me.TbxVAT_REFNO_Del)
        Me.Group1.Controls.Add(Me.TbxPS_NO_Del)
        Me.Group1.Controls.Add(Me.LabelControl30)
        Me.Group1.Controls.Add(Me.LabelControl31)
        Me.Group1.Controls.Add(Me.TbxREM_Del)
        Me.Group1.Controls.Add(Me.LabelControl32)
        Me.Group1.Controls.Add(Me.TbxVAT_NO_Del)
        Me.Group1.Controls.Add(Me.LabelControl33)
        Me.Group1.Controls.Add(Me.TbxDO_NO_Del)
        Me.Group1.Controls.Add(Me.LabelControl34)
        Me.Group1.Controls.Add(Me.TbxLAST_NO_Del)
        Me.Group1.Controls.Add(Me.LabelControl35)
        Me.Group1.Location = New System.Drawing.Point(3, 4)
        Me.Group1.MinimumSize = New System.Drawing.Size(829, 0)
        Me.Group1.Name = "Group1"
        Me.Group1.Size = New System.Drawing.Size(829, 208)
        Me.Group1.TabIndex = 0
        Me.Group1.Text = "ลบรายการซื้อโดยบันทึกรายการหักล้างกัน"
        '
        'ChkPS_FLAG_Del
        '
        Me.ChkPS_FLAG_Del.Location = New System.Drawing.Point(716, 106)
        Me.ChkPS_FLAG_Del.Name = "ChkPS_FLAG_Del"
        Me.ChkPS_FLAG_Del.Properties.Caption = "PS_FLAG"
        Me.ChkPS_FLAG_Del.Size = New System.Drawing.Size(75, 19)
        Me.ChkPS_FLAG_Del.TabIndex = 148
        Me.ChkPS_FLAG_Del.Visible = False
        '
        'TbxTOTAL_AMT_Del
        '
        Me.TbxTOTAL_AMT_Del.EnterMoveNextControl = True
        Me.TbxTOTAL_AMT_Del.Location = New System.Drawing.Point(496, 179)
        Me.TbxTOTAL_AMT_Del.Name = "TbxTOTAL_AMT_Del"
        Me.TbxTOTAL_AMT_Del.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxTOTAL_AMT_Del.Properties.Appearance.Options.UseFont = True
        Me.TbxTOTAL_AMT_Del.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxTOTAL_AMT_Del.Properties.DisplayFormat.FormatString = "n"
        Me.TbxTOTAL_AMT_Del.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxTOTAL_AMT_Del.Properties.ReadOnly = True
        Me.TbxTOTAL_AMT_Del.Size = New System.Drawing.Size(116, 24)
        Me.TbxTOTAL_AMT_Del.TabIndex = 4
        Me.TbxTOTAL_AMT_Del.TabStop = False
        '
        'TbxPS_AMT_Del
        '
        Me.TbxPS_AMT_Del.EnterMoveNextControl = True
        Me.TbxPS_AMT_Del.Location = New System.Drawing.Point(92, 179)
        Me.TbxPS_AMT_Del.Name = "TbxPS_AMT_Del"
        Me.TbxPS_AMT_Del.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxPS_AMT_Del.Properties.Appearance.Options.UseFont = True
        Me.TbxPS_AMT_Del.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxPS_AMT_Del.Properties.DisplayFormat.FormatString = "n"
        Me.TbxPS_AMT_Del.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxPS_AMT_Del.Properties.ReadOnly = True
        Me.TbxPS_AMT_Del.Size = New System.Drawing.Size(120, 24)
        Me.TbxPS_AMT_Del.TabIndex = 2
        Me.TbxPS_AMT_Del.TabStop = False
        '
        'LabelControl39
        '
        Me.LabelControl39.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl39.Appearance.Options.UseFont = True
        Me.LabelControl39.Appearance.Options.UseTextOptions = True
        Me.LabelControl39.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl39.Location = New System.Drawing.Point(467, 184)
        Me.LabelControl39.Name = "LabelControl39"
        Me.LabelControl39.Size = New System.Drawing.Size(23, 16)
        Me.LabelControl39.TabIndex = 132
        Me.LabelControl39.Text = "รวม"
        '
        'CboPS_CODE_Del
        '
        Me.CboPS_CODE_Del.EnterMoveNextControl = True
        Me.CboPS_CODE_Del.Location = New System.Drawing.Point(427, 127)
        Me.CboPS_CODE_Del.Name = "CboPS_CODE_Del"
        Me.CboPS_CODE_Del.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboPS_CODE_Del.Properties.Appearance.Options.UseFont = True
        Me.CboPS_CODE_Del.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CboPS_CODE_Del.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboPS_CODE_Del.Properties.ReadOnly = True
        Me.CboPS_CODE_Del.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CboPS_CODE_Del.Size = New System.Drawing.Size(63, 24)
        Me.CboPS_CODE_Del.TabIndex = 16
        '
        'LabelControl38
        '
        Me.LabelControl38.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl38.Appearance.Options.UseFont = True
        Me.LabelControl38.Appearance.Options.UseTextOptions = True
        Me.LabelControl38.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl38.Location = New System.Drawing.Point(43, 184)
        Me.LabelControl38.Name = "LabelControl38"
        Me.LabelControl38.Size = New System.Drawing.Size(42, 16)
        Me.LabelControl38.TabIndex = 132
        Me.LabelControl38.Text = "เป็นเงิน"
        '
        'TbxPS_NAME_Del
        '
        Me.TbxPS_NAME_Del.EnterMoveNextControl = True
        Me.TbxPS_NAME_Del.Location = New System.Drawing.Point(496, 127)
        Me.TbxPS_NAME_Del.Name = "TbxPS_NAME_Del"
        Me.TbxPS_NAME_Del.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxPS_NAME_Del.Properties.Appearance.Options.UseFont = True
        Me.TbxPS_NAME_Del.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxPS_NAME_Del.Properties.ReadOnly = True
        Me.TbxPS_NAME_Del.Size = New System.Drawing.Size(295, 24)
        Me.TbxPS_NAME_Del.TabIndex = 17
        Me.TbxPS_NAME_Del.TabStop = False
        '
        'TbxVAT_AMT_Del
        '
        Me.TbxVAT_AMT_Del.EnterMoveNextControl = True
        Me.TbxVAT_AMT_Del.Location = New System.Drawing.Point(315, 179)
        Me.TbxVAT_AMT_Del.Name = "TbxVAT_AMT_Del"
        Me.TbxVAT_AMT_Del.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxVAT_AMT_Del.Properties.Appearance.Options.UseFont = True
        Me.TbxVAT_AMT_Del.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxVAT_AMT_Del.Properties.DisplayFormat.FormatString = "n"
        Me.TbxVAT_AMT_Del.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxVAT_AMT_Del.Properties.Mask.EditMask = "n"
        Me.TbxVAT_AMT_Del.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxVAT_AMT_Del.Properties.ReadOnly = True
        Me.TbxVAT_AMT_Del.Size = New System.Drawing.Size(116, 24)
        Me.TbxVAT_AMT_Del.TabIndex = 3
        Me.TbxVAT_AMT_Del.TabStop = False
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Appearance.Options.UseTextOptions = True
        Me.LabelControl22.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl22.Location = New System.Drawing.Point(346, 132)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(71, 16)
        Me.LabelControl22.TabIndex = 15
        Me.LabelControl22.Text = "ประเภทซื้อ :"
        '
        'LabelControl37
        '
        Me.LabelControl37.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl37.Appearance.Options.UseFont = True
        Me.LabelControl37.Appearance.Options.UseTextOptions = True
        Me.LabelControl37.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl37.Location = New System.Drawing.Point(257, 184)
        Me.LabelControl37.Name = "LabelControl37"
        Me.LabelControl37.Size = New System.Drawing.Size(52, 16)
        Me.LabelControl37.TabIndex = 132
        Me.LabelControl37.Text = "เป็น VAT"
        '
        'ChkREFUND_FLAG_Del
        '
        Me.ChkREFUND_FLAG_Del.Location = New System.Drawing.Point(496, 103)
        Me.ChkREFUND_FLAG_Del.Name = "ChkREFUND_FLAG_Del"
        Me.ChkREFUND_FLAG_Del.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkREFUND_FLAG_Del.Properties.Appearance.Options.UseFont = True
        Me.ChkREFUND_FLAG_Del.Properties.Caption = "ขอคืนได้"
        Me.ChkREFUND_FLAG_Del.Properties.ReadOnly = True
        Me.ChkREFUND_FLAG_Del.Size = New System.Drawing.Size(74, 21)
        Me.ChkREFUND_FLAG_Del.TabIndex = 13
        '
        'ChkSERVICE_FLAG_Del
        '
        Me.ChkSERVICE_FLAG_Del.Location = New System.Drawing.Point(93, 156)
        Me.ChkSERVICE_FLAG_Del.Name = "ChkSERVICE_FLAG_Del"
        Me.ChkSERVICE_FLAG_Del.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkSERVICE_FLAG_Del.Properties.Appearance.Options.UseFont = True
        Me.ChkSERVICE_FLAG_Del.Properties.Caption = "งานบริการ"
        Me.ChkSERVICE_FLAG_Del.Properties.ReadOnly = True
        Me.ChkSERVICE_FLAG_Del.Size = New System.Drawing.Size(105, 21)
        Me.ChkSERVICE_FLAG_Del.TabIndex = 18
        '
        'ChkCASH_FLAG_Del
        '
        Me.ChkCASH_FLAG_Del.Location = New System.Drawing.Point(268, 129)
        Me.ChkCASH_FLAG_Del.Name = "ChkCASH_FLAG_Del"
        Me.ChkCASH_FLAG_Del.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkCASH_FLAG_Del.Properties.Appearance.Options.UseFont = True
        Me.ChkCASH_FLAG_Del.Properties.Caption = "ง/ส"
        Me.ChkCASH_FLAG_Del.Properties.ReadOnly = True
        Me.ChkCASH_FLAG_Del.Size = New System.Drawing.Size(74, 21)
        Me.ChkCASH_FLAG_Del.TabIndex = 15
        '
        'ChkVAT_FLAG_Del
        '
        Me.ChkVAT_FLAG_Del.Location = New System.Drawing.Point(268, 103)
        Me.ChkVAT_FLAG_Del.Name = "ChkVAT_FLAG_Del"
        Me.ChkVAT_FLAG_Del.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkVAT_FLAG_Del.Properties.Appearance.Options.UseFont = True
        Me.ChkVAT_FLAG_Del.Properties.Caption = "มี VAT"
        Me.ChkVAT_FLAG_Del.Properties.ReadOnly = True
        Me.ChkVAT_FLAG_Del.Size = New System.Drawing.Size(74, 21)
        Me.ChkVAT_FLAG_Del.TabIndex = 11
        '
        'TbxVNAME_Del
        '
        Me.TbxVNAME_Del.EnterMoveNextControl = True
        Me.TbxVNAME_Del.Location = New System.Drawing.Point(218, 75)
        Me.TbxVNAME_Del.Name = "TbxVNAME_Del"
        Me.TbxVNAME_Del.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxVNAME_Del.Properties.Appearance.Options.UseFont = True
        Me.TbxVNAME_Del.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxVNAME_Del.Properties.ReadOnly = True
        Me.TbxVNAME_Del.Size = New System.Drawing.Size(213, 24)
        Me.TbxVNAME_Del.TabIndex = 8
        Me.TbxVNAME_Del.TabStop = False
        '
        'TbxVCODE_Del
        '
        Me.TbxVCODE_Del.EnterMoveNextControl = True
        Me.TbxVCODE_Del.Location = New System.Drawing.Point(96, 75)
        Me.TbxVCODE_Del.Name = "TbxVCODE_Del"
        Me.TbxVCODE_Del.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxVCODE_Del.Properties.Appearance.Options.UseFont = True
        Me.TbxVCODE_Del.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxVCODE_Del.Properties.Mask.EditMask = "[A-Z]?[0-9]{3}"
        Me.TbxVCODE_Del.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxVCODE_Del.Properties.Mask.ShowPlaceHolders = False
        Me.TbxVCODE_Del.Properties.ReadOnly = True
        Me.TbxVCODE_Del.Size = New System.Drawing.Size(116, 24)
        Me.TbxVCODE_Del.TabIndex = 7
        Me.TbxVCODE_Del.TabStop = False
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.Appearance.Options.UseTextOptions = True
        Me.LabelControl23.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl23.Location = New System.Drawing.Point(47, 79)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(43, 16)
        Me.LabelControl23.TabIndex = 140
        Me.LabelControl23.Text = "ผู้ขาย :"
        '
        'TbxDUE_DATE_Del
        '
        Me.TbxDUE_DATE_Del.EnterMoveNextControl = True
        Me.TbxDUE_DATE_Del.Location = New System.Drawing.Point(96, 101)
        Me.TbxDUE_DATE_Del.Name = "TbxDUE_DATE_Del"
        Me.TbxDUE_DATE_Del.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxDUE_DATE_Del.Properties.Appearance.Options.UseFont = True
        Me.TbxDUE_DATE_Del.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxDUE_DATE_Del.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxDUE_DATE_Del.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxDUE_DATE_Del.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxDUE_DATE_Del.Properties.ReadOnly = True
        Me.TbxDUE_DATE_Del.Size = New System.Drawing.Size(115, 24)
        Me.TbxDUE_DATE_Del.TabIndex = 10
        Me.TbxDUE_DATE_Del.TabStop = False
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl24.Appearance.Options.UseFont = True
        Me.LabelControl24.Appearance.Options.UseTextOptions = True
        Me.LabelControl24.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl24.Location = New System.Drawing.Point(20, 106)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(70, 16)
        Me.LabelControl24.TabIndex = 134
        Me.LabelControl24.Text = "DUE DATE :"
        '
        'TbxINV_DATE_Del
        '
        Me.TbxINV_DATE_Del.EnterMoveNextControl = True
        Me.TbxINV_DATE_Del.Location = New System.Drawing.Point(676, 49)
        Me.TbxINV_DATE_Del.Name = "TbxINV_DATE_Del"
        Me.TbxINV_DATE_Del.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxINV_DATE_Del.Properties.Appearance.Options.UseFont = True
        Me.TbxINV_DATE_Del.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxINV_DATE_Del.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxINV_DATE_Del.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxINV_DATE_Del.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxINV_DATE_Del.Properties.ReadOnly = True
        Me.TbxINV_DATE_Del.Size = New System.Drawing.Size(115, 24)
        Me.TbxINV_DATE_Del.TabIndex = 6
        Me.TbxINV_DATE_Del.TabStop = False
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl25.Appearance.Options.UseFont = True
        Me.LabelControl25.Appearance.Options.UseTextOptions = True
        Me.LabelControl25.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl25.Location = New System.Drawing.Point(593, 54)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(77, 16)
        Me.LabelControl25.TabIndex = 134
        Me.LabelControl25.Text = "วันที่เอกสาร :"
        '
        'TbxVAT_PCT_Del
        '
        Me.TbxVAT_PCT_Del.EnterMoveNextControl = True
        Me.TbxVAT_PCT_Del.Location = New System.Drawing.Point(364, 101)
        Me.TbxVAT_PCT_Del.Name = "TbxVAT_PCT_Del"
        Me.TbxVAT_PCT_Del.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxVAT_PCT_Del.Properties.Appearance.Options.UseFont = True
        Me.TbxVAT_PCT_Del.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxVAT_PCT_Del.Properties.Mask.EditMask = "n"
        Me.TbxVAT_PCT_Del.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxVAT_PCT_Del.Properties.ReadOnly = True
        Me.TbxVAT_PCT_Del.Size = New System.Drawing.Size(48, 24)
        Me.TbxVAT_PCT_Del.TabIndex = 12
        Me.TbxVAT_PCT_Del.TabStop = False
        '
        'LabelControl27
        '
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl27.Appearance.Options.UseFont = True
        Me.LabelControl27.Appearance.Options.UseTextOptions = True
        Me.LabelControl27.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl27.Location = New System.Drawing.Point(418, 106)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(14, 16)
        Me.LabelControl27.TabIndex = 132
        Me.LabelControl27.Text = "%"
        '
        'TbxVCREDIT_Del
        '
        Me.TbxVCREDIT_Del.EnterMoveNextControl = True
        Me.TbxVCREDIT_Del.Location = New System.Drawing.Point(496, 75)
        Me.TbxVCREDIT_Del.Name = "TbxVCREDIT_Del"
        Me.TbxVCREDIT_Del.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxVCREDIT_Del.Properties.Appearance.Options.UseFont = True
        Me.TbxVCREDIT_Del.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxVCREDIT_Del.Properties.ReadOnly = True
        Me.TbxVCREDIT_Del.Size = New System.Drawing.Size(62, 24)
        Me.TbxVCREDIT_Del.TabIndex = 9
        Me.TbxVCREDIT_Del.TabStop = False
        '
        'LabelControl28
        '
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl28.Appearance.Options.UseFont = True
        Me.LabelControl28.Appearance.Options.UseTextOptions = True
        Me.LabelControl28.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl28.Location = New System.Drawing.Point(564, 80)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(16, 16)
        Me.LabelControl28.TabIndex = 132
        Me.LabelControl28.Text = "วัน"
        '
        'LabelControl29
        '
        Me.LabelControl29.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl29.Appearance.Options.UseFont = True
        Me.LabelControl29.Appearance.Options.UseTextOptions = True
        Me.LabelControl29.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl29.Location = New System.Drawing.Point(443, 80)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(47, 16)
        Me.LabelControl29.TabIndex = 132
        Me.LabelControl29.Text = "เครดิต :"
        '
        'TbxVAT_REFNO_Del
        '
        Me.TbxVAT_REFNO_Del.EnterMoveNextControl = True
        Me.TbxVAT_REFNO_Del.Location = New System.Drawing.Point(315, 49)
        Me.TbxVAT_REFNO_Del.Name = "TbxVAT_REFNO_Del"
        Me.TbxVAT_REFNO_Del.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxVAT_REFNO_Del.Properties.Appearance.Options.UseFont = True
        Me.TbxVAT_REFNO_Del.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxVAT_REFNO_Del.Properties.ReadOnly = True
        Me.TbxVAT_REFNO_Del.Size = New System.Drawing.Size(116, 24)
        Me.TbxVAT_REFNO_Del.TabIndex = 5
        Me.TbxVAT_REFNO_Del.TabStop = False
        '
        'TbxPS_NO_Del
        '
        Me.TbxPS_NO_Del.EnterMoveNextControl = True
        Me.TbxPS_NO_Del.Location = New System.Drawing.Point(315, 23)
        Me.TbxPS_NO_Del.Name = "TbxPS_NO_Del"
        Me.TbxPS_NO_Del.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.TbxPS_NO_Del.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxPS_NO_Del.Properties.Appearance.Options.UseBackColor = True
        Me.TbxPS_NO_Del.Properties.Appearance.Options.UseFont = True
        Me.TbxPS_NO_Del.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxPS_NO_Del.Size = New System.Drawing.Size(116, 24)
        Me.TbxPS_NO_Del.TabIndex = 0
        '
        'LabelControl30
        '
        Me.LabelControl30.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl30.Appearance.Options.UseFont = True
        Me.LabelControl30.Appearance.Options.UseTextOptions = True
        Me.LabelControl30.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl30.Location = New System.Drawing.Point(243, 54)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(65, 16)
        Me.LabelControl30.TabIndex = 132
        Me.LabelControl30.Text = "TAX.INV. :"
        '
        'LabelControl31
        '
        Me.LabelControl31.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl31.Appearance.Options.UseFont = True
        Me.LabelControl31.Appearance.Options.UseTextOptions = True
        Me.LabelControl31.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl31.Location = New System.Drawing.Point(78, 28)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(231, 16)
        Me.LabelControl31.TabIndex = 132
        Me.LabelControl31.Text = "ต้องการลบรายการเก่า ตามเลขที่กรอก :"
        '
        'TbxREM_Del
        '
        Me.TbxREM_Del.EnterMoveNextControl = True
        Me.TbxREM_Del.Location = New System.Drawing.Point(315, 153)
        Me.TbxREM_Del.Name = "TbxREM_Del"
        Me.TbxREM_Del.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxREM_Del.Properties.Appearance.Options.UseFont = True
        Me.TbxREM_Del.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxREM_Del.Properties.ReadOnly = True
        Me.TbxREM_Del.Size = New System.Drawing.Size(476, 24)
        Me.TbxREM_Del.TabIndex = 19
        Me.TbxREM_Del.TabStop = False
        '
        'LabelControl32
        '
        Me.LabelControl32.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl32.Appearance.Options.UseFont = True
        Me.LabelControl32.Appearance.Options.UseTextOptions = True
        Me.LabelControl32.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl32.Location = New System.Drawing.Point(213, 158)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(96, 16)
        Me.LabelControl32.TabIndex = 132
        Me.LabelControl32.Text = "อธิบายรายการ :"
        '
        'TbxVAT_NO_Del
        '
        Me.TbxVAT_NO_Del.EnterMoveNextControl = True
        Me.TbxVAT_NO_Del.Location = New System.Drawing.Point(96, 127)
        Me.TbxVAT_NO_Del.Name = "TbxVAT_NO_Del"
        Me.TbxVAT_NO_Del.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxVAT_NO_Del.Properties.Appearance.Options.UseFont = True
        Me.TbxVAT_NO_Del.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxVAT_NO_Del.Properties.ReadOnly = True
        Me.TbxVAT_NO_Del.Size = New System.Drawing.Size(115, 24)
        Me.TbxVAT_NO_Del.TabIndex = 14
        Me.TbxVAT_NO_Del.TabStop = False
        '
        'LabelControl33
        '
        Me.LabelControl33.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl33.Appearance.Options.UseFont = True
        Me.LabelControl33.Appearance.Options.UseTextOptions = True
        Me.LabelControl33.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl33.Location = New System.Drawing.Point(30, 132)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl33.TabIndex = 132
        Me.LabelControl33.Text = "VAT NO. :"
        '
        'TbxDO_NO_Del
        '
        Me.TbxDO_NO_Del.EnterMoveNextControl = True
        Me.TbxDO_NO_Del.Location = New System.Drawing.Point(96, 49)
        Me.TbxDO_NO_Del.Name = "TbxDO_NO_Del"
        Me.TbxDO_NO_Del.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxDO_NO_Del.Properties.Appearance.Options.UseFont = True
        Me.TbxDO_NO_Del.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxDO_NO_Del.Properties.ReadOnly = True
        Me.TbxDO_NO_Del.Size = New System.Drawing.Size(116, 24)
        Me.TbxDO_NO_Del.TabIndex = 2
        Me.TbxDO_NO_Del.TabStop = False
        '
        'LabelControl34
        '
        Me.LabelControl34.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl34.Appearance.Options.UseFont = True
        Me.LabelControl34.Appearance.Options.UseTextOptions = True
        Me.LabelControl34.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl34.Location = New System.Drawing.Point(51, 54)
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.Size = New System.Drawing.Size(39, 16)
        Me.LabelControl34.TabIndex = 132
        Me.LabelControl34.Text = "เลขที่ :"
        '
        'TbxLAST_NO_Del
        '
        Me.TbxLAST_NO_Del.EnterMoveNextControl = True
        Me.TbxLAST_NO_Del.Location = New System.Drawing.Point(676, 23)
        Me.TbxLAST_NO_Del.Name = "TbxLAST_NO_Del"
        Me.TbxLAST_NO_Del.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxLAST_NO_Del.Properties.Appearance.Options.UseFont = True
        Me.TbxLAST_NO_Del.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxLAST_NO_Del.Properties.ReadOnly = True
        Me.TbxLAST_NO_Del.Size = New System.Drawing.Size(115, 24)
        Me.TbxLAST_NO_Del.TabIndex = 1
        Me.TbxLAST_NO_Del.TabStop = False
        '
        'LabelControl35
        '
        Me.LabelControl35.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl35.Appearance.Options.UseFont = True
        Me.LabelControl35.Appearance.Options.UseTextOptions = True
        Me.LabelControl35.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl35.Location = New System.Drawing.Point(599, 28)
        Me.LabelControl35.Name = "LabelControl35"
        Me.LabelControl35.Size = New System.Drawing.Size(71, 16)
        Me.LabelControl35.TabIndex = 132
        Me.LabelControl35.Text = "เลขหลังสุด :"
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.OldLace
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.Controls.Add(Me.RdoPOST_TYPE)
        Me.PanelControl1.Controls.Add(Me.RdoACTYPE)
        Me.PanelControl1.Controls.Add(Me.LabelControl12)
        Me.PanelControl1.Controls.Add(Me.TbxDATE)
        Me.PanelControl1.Controls.Add(Me.LabelControl26)
        Me.PanelControl1.Controls.Add(Me.LabelControl4)
        Me.PanelControl1.Controls.Add(Me.TbxR_PS_NO)
        Me.PanelControl1.Controls.Add(Me.LabelControl36)
        Me.PanelControl1.Controls.Add(Me.TbxR_LAST_NO)
        Me.PanelControl1.Controls.Add(Me.LabelControl40)
        Me.PanelControl1.Controls.Add(Me.TbxR_VAT_NO)
        Me.PanelControl1.Controls.Add(Me.LabelControl41)
        Me.PanelControl1.Location = New System.Drawing.Point(14, 51)
        Me.PanelControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.PanelControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(852, 130)
        Me.PanelControl1.TabIndex = 1
        Me.PanelControl1.Text = "PanelControl1"
        '
        'RdoPOST_TYPE
        '
        Me.RdoPOST_TYPE.EditValue = 1
        Me.RdoPOST_TYPE.Location = New System.Drawing.Point(202, 33)
        Me.RdoPOST_TYPE.Name = "RdoPOST_TYPE"
        Me.RdoPOST_TYPE.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.RdoPOST_TYPE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdoPOST_TYPE.Properties.Appearance.Options.UseBackColor = True
        Me.RdoPOST_TYPE.Properties.Appearance.Options.UseFont = True
        Me.RdoPOST_TYPE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RdoPOST_TYPE.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "ลบรายการเก่าทั้งบิลโดยบันทึกรายการหักล้างกัน"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "เพิ่มรายการใหม่ อย่างเดียวทั้งบิล"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "ลบรายการเก่าทั้งบิลโดยบันทึกรายการหักล้างและเพิ่มรายการใหม่ทั้งบิลเข้าไปด้วย")})
        Me.RdoPOST_TYPE.Size = New System.Drawing.Size(515, 67)
        Me.RdoPOST_TYPE.TabIndex = 1
        '
        'LabelControl26
        '
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl26.Appearance.Options.UseFont = True
        Me.LabelControl26.Appearance.Options.UseTextOptions = True
        Me.LabelControl26.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl26.Location = New System.Drawing.Point(84, 59)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(112, 16)
        Me.LabelControl26.TabIndex = 93
        Me.LabelControl26.Text = "ปรับปรุงบัญชีโดย :"
        '
        'TbxR_PS_NO
        '
        Me.TbxR_PS_NO.EnterMoveNextControl = True
        Me.TbxR_PS_NO.Location = New System.Drawing.Point(326, 101)
        Me.TbxR_PS_NO.Name = "TbxR_PS_NO"
        Me.TbxR_PS_NO.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.TbxR_PS_NO.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxR_PS_NO.Properties.Appearance.Options.UseBackColor = True
        Me.TbxR_PS_NO.Properties.Appearance.Options.UseFont = True
        Me.TbxR_PS_NO.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxR_PS_NO.Size = New System.Drawing.Size(116, 24)
        Me.TbxR_PS_NO.TabIndex = 3
        '
        'LabelControl36
        '
        Me.LabelControl36.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl36.Appearance.Options.UseFont = True
        Me.LabelControl36.Appearance.Options.UseTextOptions = True
        Me.LabelControl36.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl36.Location = New System.Drawing.Point(653, 106)
        Me.LabelControl36.Name = "LabelControl36"
        Me.LabelControl36.Size = New System.Drawing.Size(71, 16)
        Me.LabelControl36.TabIndex = 132
        Me.LabelControl36.Text = "เลขหลังสุด :"
        '
        'TbxR_LAST_NO
        '
        Me.TbxR_LAST_NO.EnterMoveNextControl = True
        Me.TbxR_LAST_NO.Location = New System.Drawing.Point(730, 101)
        Me.TbxR_LAST_NO.Name = "TbxR_LAST_NO"
        Me.TbxR_LAST_NO.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxR_LAST_NO.Properties.Appearance.Options.UseFont = True
        Me.TbxR_LAST_NO.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxR_LAST_NO.Properties.ReadOnly = True
        Me.TbxR_LAST_NO.Size = New System.Drawing.Size(115, 24)
        Me.TbxR_LAST_NO.TabIndex = 4
        Me.TbxR_LAST_NO.TabStop = False
        '
        'LabelControl40
        '
        Me.LabelControl40.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl40.Appearance.Options.UseFont = True
        Me.LabelControl40.Appearance.Options.UseTextOptions = True
        Me.LabelControl40.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl40.Location = New System.Drawing.Point(202, 106)
        Me.LabelControl40.Name = "LabelControl40"
        Me.LabelControl40.Size = New System.Drawing.Size(118, 16)
        Me.LabelControl40.TabIndex = 132
        Me.LabelControl40.Text = "เลขที่ปรับปรุงบัญชี :"
        '
        'TbxR_VAT_NO
        '
        Me.TbxR_VAT_NO.EnterMoveNextControl = True
        Me.TbxR_VAT_NO.Location = New System.Drawing.Point(523, 101)
        Me.TbxR_VAT_NO.Name = "TbxR_VAT_NO"
        Me.TbxR_VAT_NO.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxR_VAT_NO.Properties.Appearance.Options.UseFont = True
        Me.TbxR_VAT_NO.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxR_VAT_NO.Properties.ReadOnly = True
        Me.TbxR_VAT_NO.Size = New System.Drawing.Size(115, 24)
        Me.TbxR_VAT_NO.TabIndex = 14
        Me.TbxR_VAT_NO.TabStop = False
        '
        'LabelControl41
        '
        Me.LabelControl41.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl41.Appearance.Options.UseFont = True
        Me.LabelControl41.Appearance.Options.UseTextOptions = True
        Me.LabelControl41.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl41.Location = New System.Drawing.Point(457, 106)
        Me.LabelControl41.Name = "LabelControl41"
        Me.LabelControl41.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl41.TabIndex = 132
        Me.LabelControl41.Text = "VAT NO. :"
        '
        'XtraScrollableControl1
        '
        Me.XtraScrollableControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraScrollableControl1.Controls.Add(Me.Group1)
        Me.XtraScrollableControl1.Controls.Add(Me.Group2)
        Me.XtraScrollableControl1.Controls.Add(Me.Group3)
        Me.XtraScrollableControl1.Location = New System.Drawing.Point(14, 187)
        Me.XtraScrollableControl1.Name = "XtraScrollableControl1"
        Me.XtraScrollableControl1.Size = New System.Drawing.Size(852, 514)
        Me.XtraScrollableControl1.TabIndex = 2
        '
        'PSP09
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(878, 755)
        Me.Controls.Add(Me.XtraScrollableControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.btnSAVE)
        Me.Controls.Add(Me.btnCLEAR)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "PSP09"
        Me.Text = "PSP09"
        CType(Me.Group3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Group3.ResumeLayout(False)
        Me.Group3.PerformLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResVCODE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResDecimal2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResPO_ITEM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResGCODE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResInt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResChecker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTOTAL_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPS_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVAT_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVNAME2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.tbxUPDATE_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxUSER_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Group2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Group2.ResumeLayout(False)
        Me.Group2.PerformLayout()
        CType(Me.ChkPS_FLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboPS_CODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPS_NAME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkREFUND_FLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkSERVICE_FLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkCASH_FLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkVAT_FLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVNAME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVCODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDUE_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxINV_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVAT_PCT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVCREDIT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVAT_REFNO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPS_NO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxREM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVAT_NO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDO_NO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLAST_NO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RdoACTYPE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Group1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Group1.ResumeLayout(False)
        Me.Group1.PerformLayout()
        CType(Me.ChkPS_FLAG_Del.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTOTAL_AMT_Del.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPS_AMT_Del.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboPS_CODE_Del.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPS_NAME_Del.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVAT_AMT_Del.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkREFUND_FLAG_Del.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkSERVICE_FLAG_Del.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkCASH_FLAG_Del.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkVAT_FLAG_Del.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVNAME_Del.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVCODE_Del.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDUE_DATE_Del.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxINV_DATE_Del.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVAT_PCT_Del.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVCREDIT_Del.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVAT_REFNO_Del.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPS_NO_Del.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxREM_Del.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVAT_NO_Del.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDO_NO_Del.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLAST_NO_Del.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.RdoPOST_TYPE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxR_PS_NO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxR_LAST_NO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxR_VAT_NO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraScrollableControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
