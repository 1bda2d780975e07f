<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PSD03
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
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
        Me.DataColumn24 = New System.Data.DataColumn
        Me.DataColumn25 = New System.Data.DataColumn
        Me.DataColumn26 = New System.Data.DataColumn
        Me.DataColumn27 = New System.Data.DataColumn
        Me.DataColumn28 = New System.Data.DataColumn
        Me.DataColumn29 = New System.Data.DataColumn
        Me.DataColumn30 = New System.Data.DataColumn
        Me.DataColumn31 = New System.Data.DataColumn
        Me.DataColumn32 = New System.Data.DataColumn
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colITEM = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPS_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDUE_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colINV_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPAY_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDO_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVCODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVAT_FLAG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResChk = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.colVAT_PCT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSTORE_FLAG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCASH_FLAG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPS_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colACODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPCODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPNAME = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPSIZE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPUNIT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPQTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBAMT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPERCENT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPPRC = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPO_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colGCODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMONTH = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colYEAR = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colINV_MONTH = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colINV_YEAR = New DevExpress.XtraGrid.Columns.GridColumn
        Me.TbxPS_NO = New EVREREX.textboxSearchPFRF
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl
        Me.TbxACTYPE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lblScreenName = New DevExpress.XtraEditors.LabelControl
        Me.btnCLEAR = New DevExpress.XtraEditors.SimpleButton
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.tbxUPDATE_DATE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl34 = New DevExpress.XtraEditors.LabelControl
        Me.tbxUSER_ID = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl35 = New DevExpress.XtraEditors.LabelControl
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResChk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxACTYPE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.tbxUPDATE_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxUSER_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.GridControl1)
        Me.PanelControl1.Controls.Add(Me.TbxPS_NO)
        Me.PanelControl1.Controls.Add(Me.LabelControl22)
        Me.PanelControl1.Controls.Add(Me.TbxACTYPE)
        Me.PanelControl1.Controls.Add(Me.LabelControl21)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Location = New System.Drawing.Point(23, 76)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(872, 482)
        Me.PanelControl1.TabIndex = 44
        Me.PanelControl1.Text = "PanelControl1"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(5, 68)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ResChk})
        Me.GridControl1.Size = New System.Drawing.Size(862, 409)
        Me.GridControl1.TabIndex = 69
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn20, Me.DataColumn21, Me.DataColumn22, Me.DataColumn23, Me.DataColumn24, Me.DataColumn25, Me.DataColumn26, Me.DataColumn27, Me.DataColumn28, Me.DataColumn29, Me.DataColumn30, Me.DataColumn31, Me.DataColumn32})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "ACTYPE"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "PS_NO"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "ITEM"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "PS_DATE"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "DUE_DATE"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "INV_DATE"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "PAY_DATE"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "DO_NO"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "VCODE"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "VAT_FLAG"
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "VAT_PCT"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "STORE_FLAG"
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "CASH_FLAG"
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "PS_CODE"
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "ACODE"
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "PCODE"
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "PNAME"
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "PSIZE"
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "PUNIT"
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "PQTY"
        '
        'DataColumn21
        '
        Me.DataColumn21.ColumnName = "BAMT"
        '
        'DataColumn22
        '
        Me.DataColumn22.ColumnName = "PERCENT"
        '
        'DataColumn23
        '
        Me.DataColumn23.ColumnName = "PPRC"
        '
        'DataColumn24
        '
        Me.DataColumn24.ColumnName = "PO_NO"
        '
        'DataColumn25
        '
        Me.DataColumn25.ColumnName = "GCODE"
        '
        'DataColumn26
        '
        Me.DataColumn26.ColumnName = "MONTH"
        '
        'DataColumn27
        '
        Me.DataColumn27.ColumnName = "YEAR"
        '
        'DataColumn28
        '
        Me.DataColumn28.ColumnName = "INV_MONTH"
        '
        'DataColumn29
        '
        Me.DataColumn29.ColumnName = "INV_YEAR"
        '
        'DataColumn30
        '
        Me.DataColumn30.ColumnName = "BRANCH_CODE"
        '
        'DataColumn31
        '
        Me.DataColumn31.ColumnName = "USER_ID"
        '
        'DataColumn32
        '
        Me.DataColumn32.ColumnName = "UPDATE_DATE"
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colITEM, Me.colPS_DATE, Me.colDUE_DATE, Me.colINV_DATE, Me.colPAY_DATE, Me.colDO_NO, Me.colVCODE, Me.colVAT_FLAG, Me.colVAT_PCT, Me.colSTORE_FLAG, Me.colCASH_FLAG, Me.colPS_CODE, Me.colACODE, Me.colPCODE, Me.colPNAME, Me.colPSIZE, Me.colPUNIT, Me.colPQTY, Me.colBAMT, Me.colPERCENT, Me.colPPRC, Me.colPO_NO, Me.colGCODE, Me.colMONTH, Me.colYEAR, Me.colINV_MONTH, Me.colINV_YEAR})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsCustomization.AllowColumnMoving = False
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'colITEM
        '
        Me.colITEM.Caption = "ITEM"
        Me.colITEM.FieldName = "ITEM"
        Me.colITEM.Name = "colITEM"
        Me.colITEM.Visible = True
        Me.colITEM.VisibleIndex = 0
        Me.colITEM.Width = 48
        '
        'colPS_DATE
        '
        Me.colPS_DATE.Caption = "PS-DATE"
        Me.colPS_DATE.FieldName = "PS_DATE"
        Me.colPS_DATE.Name = "colPS_DATE"
        Me.colPS_DATE.Visible = True
        Me.colPS_DATE.VisibleIndex = 1
        '
        'colDUE_DATE
        '
        Me.colDUE_DATE.Caption = "DUE-DATE"
        Me.colDUE_DATE.FieldName = "DUE_DATE"
        Me.colDUE_DATE.Name = "colDUE_DATE"
        Me.colDUE_DATE.Visible = True
        Me.colDUE_DATE.VisibleIndex = 2
        '
        'colINV_DATE
        '
        Me.colINV_DATE.Caption = "INV-DATE"
        Me.colINV_DATE.FieldName = "INV_DATE"
        Me.colINV_DATE.Name = "colINV_DATE"
        Me.colINV_DATE.Visible = True
        Me.colINV_DATE.VisibleIndex = 3
        '
        'colPAY_DATE
        '
        Me.colPAY_DATE.Caption = "PAY-DATE"
        Me.colPAY_DATE.FieldName = "PAY_DATE"
        Me.colPAY_DATE.Name = "colPAY_DATE"
        Me.colPAY_DATE.Visible = True
        Me.colPAY_DATE.VisibleIndex = 4
        '
        'colDO_NO
        '
        Me.colDO_NO.Caption = "DO-NO"
        Me.colDO_NO.FieldName = "DO_NO"
        Me.colDO_NO.Name = "colDO_NO"
        Me.colDO_NO.Visible = True
        Me.colDO_NO.VisibleIndex = 5
        '
        'colVCODE
        '
        Me.colVCODE.Caption = "VCODE"
        Me.colVCODE.FieldName = "VCODE"
        Me.colVCODE.Name = "colVCODE"
        Me.colVCODE.Visible = True
        Me.colVCODE.VisibleIndex = 6
        '
        'colVAT_FLAG
        '
        Me.colVAT_FLAG.Caption = "VAT-FLAG"
        Me.colVAT_FLAG.ColumnEdit = Me.ResChk
        Me.colVAT_FLAG.FieldName = "VAT_FLAG"
        Me.colVAT_FLAG.Name = "colVAT_FLAG"
        Me.colVAT_FLAG.Visible = True
        Me.colVAT_FLAG.VisibleIndex = 7
        '
        'ResChk
        '
        Me.ResChk.AutoHeight = False
        Me.ResChk.Name = "ResChk"
        Me.ResChk.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.ResChk.ValueChecked = "*"
        Me.ResChk.ValueUnchecked = Nothing
        '
        'colVAT_PCT
        '
        Me.colVAT_PCT.Caption = "VAT-PCT"
        Me.colVAT_PCT.FieldName = "VAT_PCT"
        Me.colVAT_PCT.Name = "colVAT_PCT"
        Me.colVAT_PCT.Visible = True
        Me.colVAT_PCT.VisibleIndex = 8
        '
        'colSTORE_FLAG
        '
        Me.colSTORE_FLAG.Caption = "STORE-FLAG"
        Me.colSTORE_FLAG.ColumnEdit = Me.ResChk
        Me.colSTORE_FLAG.FieldName = "STORE_FLAG"
        Me.colSTORE_FLAG.Name = "colSTORE_FLAG"
        Me.colSTORE_FLAG.Visible = True
        Me.colSTORE_FLAG.VisibleIndex = 9
        Me.colSTORE_FLAG.Width = 85
        '
        'colCASH_FLAG
        '
        Me.colCASH_FLAG.Caption = "CASH-FLAG"
        Me.colCASH_FLAG.ColumnEdit = Me.ResChk
        Me.colCASH_FLAG.FieldName = "CASH_FLAG"
        Me.colCASH_FLAG.Name = "colCASH_FLAG"
        Me.colCASH_FLAG.Visible = True
        Me.colCASH_FLAG.VisibleIndex = 10
        '
        'colPS_CODE
        '
        Me.colPS_CODE.Caption = "PS-CODE"
        Me.colPS_CODE.FieldName = "PS_CODE"
        Me.colPS_CODE.Name = "colPS_CODE"
        Me.colPS_CODE.Visible = True
        Me.colPS_CODE.VisibleIndex = 11
        '
        'colACODE
        '
        Me.colACODE.Caption = "ACODE"
        Me.colACODE.FieldName = "ACODE"
        Me.colACODE.Name = "colACODE"
        Me.colACODE.Visible = True
        Me.colACODE.VisibleIndex = 12
        '
        'colPCODE
        '
        Me.colPCODE.Caption = "PCODE"
        Me.colPCODE.FieldName = "PCODE"
        Me.colPCODE.Name = "colPCODE"
        Me.colPCODE.Visible = True
        Me.colPCODE.VisibleIndex = 13
        '
        'colPNAME
        '
        Me.colPNAME.Caption = "PNAME"
        Me.colPNAME.FieldName = "PNAME"
        Me.colPNAME.Name = "colPNAME"
        Me.colPNAME.Visible = True
        Me.colPNAME.VisibleIndex = 14
        Me.colPNAME.Width = 114
        '
        'colPSIZE
        '
        Me.colPSIZE.Caption = "PSIZE"
        Me.colPSIZE.FieldName = "PSIZE"
        Me.colPSIZE.Name = "colPSIZE"
        Me.colPSIZE.Visible = True
        Me.colPSIZE.VisibleIndex = 15
        Me.colPSIZE.Width = 108
        '
        'colPUNIT
        '
        Me.colPUNIT.Caption = "PUNIT"
        Me.colPUNIT.FieldName = "PUNIT"
        Me.colPUNIT.Name = "colPUNIT"
        Me.colPUNIT.Visible = True
        Me.colPUNIT.VisibleIndex = 16
        '
        'colPQTY
        '
        Me.colPQTY.Caption = "PQTY"
        Me.colPQTY.FieldName = "PQTY"
        Me.colPQTY.Name = "colPQTY"
        Me.colPQTY.Visible = True
        Me.colPQTY.VisibleIndex = 17
        '
        'colBAMT
        '
        Me.colBAMT.Caption = "BAMT"
        Me.colBAMT.FieldName = "BAMT"
        Me.colBAMT.Name = "colBAMT"
        Me.colBAMT.Visible = True
        Me.colBAMT.VisibleIndex = 18
        '
        'colPERCENT
        '
        Me.colPERCENT.Caption = "PERCENT"
        Me.colPERCENT.FieldName = "PERCENT"
        Me.colPERCENT.Name = "colPERCENT"
        Me.colPERCENT.Visible = True
        Me.colPERCENT.VisibleIndex = 19
        '
        'colPPRC
        '
        Me.colPPRC.Caption = "PPRC"
        Me.colPPRC.FieldName = "PPRC"
        Me.colPPRC.Name = "colPPRC"
        Me.colPPRC.Visible = True
        Me.colPPRC.VisibleIndex = 20
        '
        'colPO_NO
        '
        Me.colPO_NO.Caption = "PO-NO"
        Me.colPO_NO.FieldName = "PO_NO"
        Me.colPO_NO.Name = "colPO_NO"
        Me.colPO_NO.Visible = True
        Me.colPO_NO.VisibleIndex = 21
        '
        'colGCODE
        '
        Me.colGCODE.Caption = "GCODE"
        Me.colGCODE.FieldName = "GCODE"
        Me.colGCODE.Name = "colGCODE"
        Me.colGCODE.Visible = True
        Me.colGCODE.VisibleIndex = 22
        '
        'colMONTH
        '
        Me.colMONTH.Caption = "MONTH"
        Me.colMONTH.FieldName = "MONTH"
        Me.colMONTH.Name = "colMONTH"
        Me.colMONTH.Visible = True
        Me.colMONTH.VisibleIndex = 23
        '
        'colYEAR
        '
        Me.colYEAR.Caption = "YEAR"
        Me.colYEAR.FieldName = "YEAR"
        Me.colYEAR.Name = "colYEAR"
        Me.colYEAR.Visible = True
        Me.colYEAR.VisibleIndex = 24
        '
        'colINV_MONTH
        '
        Me.colINV_MONTH.Caption = "INV_MONTH"
        Me.colINV_MONTH.FieldName = "INV_MONTH"
        Me.colINV_MONTH.Name = "colINV_MONTH"
        Me.colINV_MONTH.Visible = True
        Me.colINV_MONTH.VisibleIndex = 25
        Me.colINV_MONTH.Width = 84
        '
        'colINV_YEAR
        '
        Me.colINV_YEAR.Caption = "INV_YEAR"
        Me.colINV_YEAR.FieldName = "INV_YEAR"
        Me.colINV_YEAR.Name = "colINV_YEAR"
        Me.colINV_YEAR.Visible = True
        Me.colINV_YEAR.VisibleIndex = 26
        Me.colINV_YEAR.Width = 79
        '
        'TbxPS_NO
        '
        Me.TbxPS_NO.Location = New System.Drawing.Point(113, 39)
        Me.TbxPS_NO.Name = "TbxPS_NO"
        Me.TbxPS_NO.Size = New System.Drawing.Size(118, 23)
        Me.TbxPS_NO.TabIndex = 65
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl22.Appearance.ForeColor = System.Drawing.Color.DarkRed
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Appearance.Options.UseForeColor = True
        Me.LabelControl22.Appearance.Options.UseTextOptions = True
        Me.LabelControl22.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl22.Location = New System.Drawing.Point(162, 12)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(299, 16)
        Me.LabelControl22.TabIndex = 68
        Me.LabelControl22.Text = "(0=INV,1=ลดหนี้,3=เพิ่มหนี้,5=ปรับปรุง,8=ชำระ)"
        '
        'TbxACTYPE
        '
        Me.TbxACTYPE.EnterMoveNextControl = True
        Me.TbxACTYPE.Location = New System.Drawing.Point(113, 8)
        Me.TbxACTYPE.Name = "TbxACTYPE"
        Me.TbxACTYPE.Properties.Appearance.BackColor = System.Drawing.Color.Honeydew
        Me.TbxACTYPE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxACTYPE.Properties.Appearance.Options.UseBackColor = True
        Me.TbxACTYPE.Properties.Appearance.Options.UseFont = True
        Me.TbxACTYPE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxACTYPE.Properties.Mask.EditMask = "0|1|3|5|8"
        Me.TbxACTYPE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxACTYPE.Size = New System.Drawing.Size(41, 24)
        Me.TbxACTYPE.TabIndex = 64
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Appearance.Options.UseTextOptions = True
        Me.LabelControl21.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl21.Location = New System.Drawing.Point(49, 13)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(58, 16)
        Me.LabelControl21.TabIndex = 67
        Me.LabelControl21.Text = "ACTYPE :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.Location = New System.Drawing.Point(60, 42)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(46, 16)
        Me.LabelControl2.TabIndex = 66
        Me.LabelControl2.Text = "PS NO :"
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.header_bg
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.lblScreenName)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(916, 70)
        Me.Panel1.TabIndex = 39
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = My.Resources.Resources.header_logo
        Me.PictureBox1.Location = New System.Drawing.Point(846, 0)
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
        Me.lblScreenName.Size = New System.Drawing.Size(315, 41)
        Me.lblScreenName.TabIndex = 0
        Me.lblScreenName.Text = "PSD03 แฟ้มรายการซื้อ(DETAIL)"
        '
        'btnCLEAR
        '
        Me.btnCLEAR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCLEAR.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnCLEAR.Appearance.Options.UseFont = True
        Me.btnCLEAR.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnCLEAR.Image = My.Resources.Resources.refresh_32
        Me.btnCLEAR.Location = New System.Drawing.Point(780, 564)
        Me.btnCLEAR.Name = "btnCLEAR"
        Me.btnCLEAR.Size = New System.Drawing.Size(116, 42)
        Me.btnCLEAR.TabIndex = 137
        Me.btnCLEAR.Text = "Clear"
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.tbxUPDATE_DATE)
        Me.GroupControl2.Controls.Add(Me.LabelControl34)
        Me.GroupControl2.Controls.Add(Me.tbxUSER_ID)
        Me.GroupControl2.Controls.Add(Me.LabelControl35)
        Me.GroupControl2.Location = New System.Drawing.Point(23, 564)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.ShowCaption = False
        Me.GroupControl2.Size = New System.Drawing.Size(511, 42)
        Me.GroupControl2.TabIndex = 138
        Me.GroupControl2.Text = "GroupControl2"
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
        Me.tbxUPDATE_DATE.Size = New System.Drawing.Size(196, 24)
        Me.tbxUPDATE_DATE.TabIndex = 16
        '
        'LabelControl34
        '
        Me.LabelControl34.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl34.Appearance.Options.UseFont = True
        Me.LabelControl34.Appearance.Options.UseTextOptions = True
        Me.LabelControl34.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl34.Location = New System.Drawing.Point(205, 13)
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.Size = New System.Drawing.Size(81, 16)
        Me.LabelControl34.TabIndex = 15
        Me.LabelControl34.Text = "Updated at :"
        '
        'tbxUSER_ID
        '
        Me.tbxUSER_ID.Enabled = False
        Me.tbxUSER_ID.Location = New System.Drawing.Point(75, 10)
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
        Me.tbxUSER_ID.TabIndex = 14
        '
        'LabelControl35
        '
        Me.LabelControl35.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl35.Appearance.Options.UseFont = True
        Me.LabelControl35.Appearance.Options.UseTextOptions = True
        Me.LabelControl35.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl35.Location = New System.Drawing.Point(13, 13)
        Me.LabelControl35.Name = "LabelControl35"
        Me.LabelControl35.Size = New System.Drawing.Size(56, 16)
        Me.LabelControl35.TabIndex = 13
        Me.LabelControl35.Text = "User ID :"
        '
        'PSD03
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(916, 618)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.btnCLEAR)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "PSD03"
        Me.Text = "PSD03 แฟ้มรายการซื้อ(DETAIL)"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResChk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxACTYPE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.tbxUPDATE_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxUSER_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblScreenName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnCLEAR As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents tbxUPDATE_DATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl34 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tbxUSER_ID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl35 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxPS_NO As EVREREX.textboxSearchPFRF
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxACTYPE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ResChk As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents DataSet1 As System.Data.DataSet
    Friend WithEvents DataTable1 As System.Data.DataTable
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents DataColumn3 As System.Data.DataColumn
    Friend WithEvents DataColumn4 As System.Data.DataColumn
    Friend WithEvents DataColumn5 As System.Data.DataColumn
    Friend WithEvents DataColumn6 As System.Data.DataColumn
    Friend WithEvents DataColumn7 As System.Data.DataColumn
    Friend WithEvents DataColumn8 As System.Data.DataColumn
    Friend WithEvents DataColumn9 As System.Data.DataColumn
    Friend WithEvents DataColumn10 As System.Data.DataColumn
    Friend WithEvents DataColumn11 As System.Data.DataColumn
    Friend WithEvents DataColumn12 As System.Data.DataColumn
    Friend WithEvents DataColumn13 As System.Data.DataColumn
    Friend WithEvents DataColumn14 As System.Data.DataColumn
    Friend WithEvents DataColumn15 As System.Data.DataColumn
    Friend WithEvents DataColumn16 As System.Data.DataColumn
    Friend WithEvents DataColumn17 As System.Data.DataColumn
    Friend WithEvents DataColumn18 As System.Data.DataColumn
    Friend WithEvents DataColumn19 As System.Data.DataColumn
    Friend WithEvents DataColumn20 As System.Data.DataColumn
    Friend WithEvents DataColumn21 As System.Data.DataColumn
    Friend WithEvents DataColumn22 As System.Data.DataColumn
    Friend WithEvents DataColumn23 As System.Data.DataColumn
    Friend WithEvents DataColumn24 As System.Data.DataColumn
    Friend WithEvents DataColumn25 As System.Data.DataColumn
    Friend WithEvents DataColumn26 As System.Data.DataColumn
    Friend WithEvents DataColumn27 As System.Data.DataColumn
    Friend WithEvents DataColumn28 As System.Data.DataColumn
    Friend WithEvents DataColumn29 As System.Data.DataColumn
    Friend WithEvents DataColumn30 As System.Data.DataColumn
    Friend WithEvents DataColumn31 As System.Data.DataColumn
    Friend WithEvents DataColumn32 As System.Data.DataColumn
    Friend WithEvents colITEM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPS_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDUE_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colINV_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPAY_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDO_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVCODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVAT_FLAG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVAT_PCT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSTORE_FLAG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCASH_FLAG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPS_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colACODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPCODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPNAME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPSIZE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPUNIT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPQTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBAMT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPERCENT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPPRC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPO_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGCODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMONTH As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colYEAR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colINV_MONTH As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colINV_YEAR As DevExpress.XtraGrid.Columns.GridColumn
End Class
