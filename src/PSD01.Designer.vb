<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PSD01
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
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.tbxUPDATE_DATE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl34 = New DevExpress.XtraEditors.LabelControl
        Me.tbxUSER_ID = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl35 = New DevExpress.XtraEditors.LabelControl
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lblScreenName = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.TbxPO_NO = New EVREREX.textboxSearchPFRF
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
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colITEM = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPO_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPS_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPNAME = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPSIZE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPUNIT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPQTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPPRC = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPAMT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colEMP_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colGCODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVCODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colNEED_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colJOB_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMC_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colALLOW_FLAG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResChk = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.colORDER_FLAG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRCV_QTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCANCEL_FLAG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMONTH = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colYEAR = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colREM = New DevExpress.XtraGrid.Columns.GridColumn
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.btnCLEAR = New DevExpress.XtraEditors.SimpleButton
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.tbxUPDATE_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxUSER_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResChk, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.tbxUPDATE_DATE)
        Me.GroupControl2.Controls.Add(Me.LabelControl34)
        Me.GroupControl2.Controls.Add(Me.tbxUSER_ID)
        Me.GroupControl2.Controls.Add(Me.LabelControl35)
        Me.GroupControl2.Location = New System.Drawing.Point(16, 470)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.ShowCaption = False
        Me.GroupControl2.Size = New System.Drawing.Size(511, 42)
        Me.GroupControl2.TabIndex = 28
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
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.header_bg
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.lblScreenName)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(839, 70)
        Me.Panel1.TabIndex = 27
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = My.Resources.Resources.header_logo
        Me.PictureBox1.Location = New System.Drawing.Point(769, 0)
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
        Me.lblScreenName.Size = New System.Drawing.Size(269, 41)
        Me.lblScreenName.TabIndex = 0
        Me.lblScreenName.Text = "PSD01   แฟ้มใบสั่งซื้อสินค้า"
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.TbxPO_NO)
        Me.PanelControl1.Controls.Add(Me.GridControl1)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Location = New System.Drawing.Point(16, 76)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(811, 388)
        Me.PanelControl1.TabIndex = 32
        Me.PanelControl1.Text = "PanelControl1"
        '
        'TbxPO_NO
        '
        Me.TbxPO_NO.Location = New System.Drawing.Point(108, 11)
        Me.TbxPO_NO.Name = "TbxPO_NO"
        Me.TbxPO_NO.Size = New System.Drawing.Size(141, 23)
        Me.TbxPO_NO.TabIndex = 22
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(7, 41)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ResChk})
        Me.GridControl1.Size = New System.Drawing.Size(799, 342)
        Me.GridControl1.TabIndex = 21
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn20, Me.DataColumn21, Me.DataColumn22, Me.DataColumn23, Me.DataColumn24, Me.DataColumn25})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "PO_NO"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "ITEM"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "PO_DATE"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "PS_CODE"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "PNAME"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "PSIZE"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "PUNIT"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "PQTY"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "PPRC"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "PAMT"
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "EMP_CODE"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "GCODE"
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "VCODE"
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "NEED_DATE"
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
        Me.DataColumn19.ColumnName = "RCV_QTY"
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "CANCEL_FLAG"
        '
        'DataColumn21
        '
        Me.DataColumn21.ColumnName = "MONTH"
        '
        'DataColumn22
        '
        Me.DataColumn22.ColumnName = "YEAR"
        '
        'DataColumn23
        '
        Me.DataColumn23.ColumnName = "REM"
        '
        'DataColumn24
        '
        Me.DataColumn24.ColumnName = "USER_ID"
        '
        'DataColumn25
        '
        Me.DataColumn25.ColumnName = "UPDATE_DATE"
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colITEM, Me.colPO_DATE, Me.colPS_CODE, Me.colPNAME, Me.colPSIZE, Me.colPUNIT, Me.colPQTY, Me.colPPRC, Me.colPAMT, Me.colEMP_CODE, Me.colGCODE, Me.colVCODE, Me.colNEED_DATE, Me.colJOB_NO, Me.colMC_NO, Me.colALLOW_FLAG, Me.colORDER_FLAG, Me.colRCV_QTY, Me.colCANCEL_FLAG, Me.colMONTH, Me.colYEAR, Me.colREM})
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
        '
        'colPO_DATE
        '
        Me.colPO_DATE.Caption = "PO-DATE"
        Me.colPO_DATE.FieldName = "PO_DATE"
        Me.colPO_DATE.Name = "colPO_DATE"
        Me.colPO_DATE.Visible = True
        Me.colPO_DATE.VisibleIndex = 1
        '
        'colPS_CODE
        '
        Me.colPS_CODE.Caption = "PS-CODE"
        Me.colPS_CODE.FieldName = "PS_CODE"
        Me.colPS_CODE.Name = "colPS_CODE"
        Me.colPS_CODE.Visible = True
        Me.colPS_CODE.VisibleIndex = 2
        '
        'colPNAME
        '
        Me.colPNAME.Caption = "PNAME"
        Me.colPNAME.FieldName = "PNAME"
        Me.colPNAME.Name = "colPNAME"
        Me.colPNAME.Visible = True
        Me.colPNAME.VisibleIndex = 3
        Me.colPNAME.Width = 112
        '
        'colPSIZE
        '
        Me.colPSIZE.Caption = "PSIZE"
        Me.colPSIZE.FieldName = "PSIZE"
        Me.colPSIZE.Name = "colPSIZE"
        Me.colPSIZE.Visible = True
        Me.colPSIZE.VisibleIndex = 4
        Me.colPSIZE.Width = 95
        '
        'colPUNIT
        '
        Me.colPUNIT.Caption = "PUNIT"
        Me.colPUNIT.FieldName = "PUNIT"
        Me.colPUNIT.Name = "colPUNIT"
        Me.colPUNIT.Visible = True
        Me.colPUNIT.VisibleIndex = 5
        '
        'colPQTY
        '
        Me.colPQTY.Caption = "PQTY"
        Me.colPQTY.FieldName = "PQTY"
        Me.colPQTY.Name = "colPQTY"
        Me.colPQTY.Visible = True
        Me.colPQTY.VisibleIndex = 6
        '
        'colPPRC
        '
        Me.colPPRC.Caption = "PPRC"
        Me.colPPRC.FieldName = "PPRC"
        Me.colPPRC.Name = "colPPRC"
        Me.colPPRC.Visible = True
        Me.colPPRC.VisibleIndex = 7
        '
        'colPAMT
        '
        Me.colPAMT.Caption = "PAMT"
        Me.colPAMT.FieldName = "PAMT"
        Me.colPAMT.Name = "colPAMT"
        Me.colPAMT.Visible = True
        Me.colPAMT.VisibleIndex = 8
        '
        'colEMP_CODE
        '
        Me.colEMP_CODE.Caption = "EMP-CODE"
        Me.colEMP_CODE.FieldName = "EMP_CODE"
        Me.colEMP_CODE.Name = "colEMP_CODE"
        Me.colEMP_CODE.Visible = True
        Me.colEMP_CODE.VisibleIndex = 9
        '
        'colGCODE
        '
        Me.colGCODE.Caption = "GCODE"
        Me.colGCODE.FieldName = "GCODE"
        Me.colGCODE.Name = "colGCODE"
        Me.colGCODE.Visible = True
        Me.colGCODE.VisibleIndex = 10
        '
        'colVCODE
        '
        Me.colVCODE.Caption = "VCODE"
        Me.colVCODE.FieldName = "VCODE"
        Me.colVCODE.Name = "colVCODE"
        Me.colVCODE.Visible = True
        Me.colVCODE.VisibleIndex = 11
        '
        'colNEED_DATE
        '
        Me.colNEED_DATE.Caption = "NEED-DATE"
        Me.colNEED_DATE.FieldName = "NEED_DATE"
        Me.colNEED_DATE.Name = "colNEED_DATE"
        Me.colNEED_DATE.Visible = True
        Me.colNEED_DATE.VisibleIndex = 12
        '
        'colJOB_NO
        '
        Me.colJOB_NO.Caption = "JOB-NO"
        Me.colJOB_NO.FieldName = "JOB_NO"
        Me.colJOB_NO.Name = "colJOB_NO"
        Me.colJOB_NO.Visible = True
        Me.colJOB_NO.VisibleIndex = 13
        '
        'colMC_NO
        '
        Me.colMC_NO.Caption = "MC-NO"
        Me.colMC_NO.FieldName = "MC_NO"
        Me.colMC_NO.Name = "colMC_NO"
        Me.colMC_NO.Visible = True
        Me.colMC_NO.VisibleIndex = 14
        '
        'colALLOW_FLAG
        '
        Me.colALLOW_FLAG.Caption = "ALLOW-FLAG"
        Me.colALLOW_FLAG.ColumnEdit = Me.ResChk
        Me.colALLOW_FLAG.FieldName = "ALLOW_FLAG"
        Me.colALLOW_FLAG.Name = "colALLOW_FLAG"
        Me.colALLOW_FLAG.Visible = True
        Me.colALLOW_FLAG.VisibleIndex = 15
        Me.colALLOW_FLAG.Width = 96
        '
        'ResChk
        '
        Me.ResChk.AutoHeight = False
        Me.ResChk.Name = "ResChk"
        Me.ResChk.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        Me.ResChk.ValueChecked = "*"
        Me.ResChk.ValueUnchecked = Nothing
        '
        'colORDER_FLAG
        '
        Me.colORDER_FLAG.Caption = "ORDER-FLAG"
        Me.colORDER_FLAG.ColumnEdit = Me.ResChk
        Me.colORDER_FLAG.FieldName = "ORDER_FLAG"
        Me.colORDER_FLAG.Name = "colORDER_FLAG"
        Me.colORDER_FLAG.Visible = True
        Me.colORDER_FLAG.VisibleIndex = 16
        Me.colORDER_FLAG.Width = 89
        '
        'colRCV_QTY
        '
        Me.colRCV_QTY.Caption = "RCV-QTY"
        Me.colRCV_QTY.FieldName = "RCV_QTY"
        Me.colRCV_QTY.Name = "colRCV_QTY"
        Me.colRCV_QTY.Visible = True
        Me.colRCV_QTY.VisibleIndex = 17
        '
        'colCANCEL_FLAG
        '
        Me.colCANCEL_FLAG.Caption = "CANCEL-FLAG"
        Me.colCANCEL_FLAG.ColumnEdit = Me.ResChk
        Me.colCANCEL_FLAG.FieldName = "CANCEL_FLAG"
        Me.colCANCEL_FLAG.Name = "colCANCEL_FLAG"
        Me.colCANCEL_FLAG.Visible = True
        Me.colCANCEL_FLAG.VisibleIndex = 18
        Me.colCANCEL_FLAG.Width = 92
        '
        'colMONTH
        '
        Me.colMONTH.Caption = "MONTH"
        Me.colMONTH.FieldName = "MONTH"
        Me.colMONTH.Name = "colMONTH"
        Me.colMONTH.Visible = True
        Me.colMONTH.VisibleIndex = 19
        '
        'colYEAR
        '
        Me.colYEAR.Caption = "YEAR"
        Me.colYEAR.FieldName = "YEAR"
        Me.colYEAR.Name = "colYEAR"
        Me.colYEAR.Visible = True
        Me.colYEAR.VisibleIndex = 20
        '
        'colREM
        '
        Me.colREM.Caption = "REM"
        Me.colREM.FieldName = "REM"
        Me.colREM.Name = "colREM"
        Me.colREM.Visible = True
        Me.colREM.VisibleIndex = 21
        Me.colREM.Width = 175
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.Location = New System.Drawing.Point(55, 15)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(47, 16)
        Me.LabelControl2.TabIndex = 19
        Me.LabelControl2.Text = "PO NO :"
        '
        'btnCLEAR
        '
        Me.btnCLEAR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCLEAR.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnCLEAR.Appearance.Options.UseFont = True
        Me.btnCLEAR.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnCLEAR.Image = My.Resources.Resources.refresh_32
        Me.btnCLEAR.Location = New System.Drawing.Point(711, 470)
        Me.btnCLEAR.Name = "btnCLEAR"
        Me.btnCLEAR.Size = New System.Drawing.Size(116, 42)
        Me.btnCLEAR.TabIndex = 63
        Me.btnCLEAR.Text = "Clear"
        '
        'PSD01
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(839, 517)
        Me.Controls.Add(Me.btnCLEAR)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "PSD01"
        Me.Text = "PSD01   แฟ้มใบสั่งซื้อสินค้า"
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.tbxUPDATE_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxUSER_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResChk, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents tbxUPDATE_DATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl34 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tbxUSER_ID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl35 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblScreenName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnCLEAR As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents TbxPO_NO As EVREREX.textboxSearchPFRF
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
    Friend WithEvents colITEM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPO_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPS_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPNAME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPSIZE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPUNIT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPQTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPPRC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPAMT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEMP_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGCODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVCODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNEED_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJOB_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMC_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colALLOW_FLAG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ResChk As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colORDER_FLAG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRCV_QTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCANCEL_FLAG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMONTH As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colYEAR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colREM As DevExpress.XtraGrid.Columns.GridColumn
End Class
