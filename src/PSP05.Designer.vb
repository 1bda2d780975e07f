<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PSP05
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
        Me.TbxProcessDate = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.btnCLEAR = New DevExpress.XtraEditors.SimpleButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblScreenName = New DevExpress.XtraEditors.LabelControl
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.btnPROCESS = New DevExpress.XtraEditors.SimpleButton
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
        Me.BtnList = New DevExpress.XtraEditors.SimpleButton
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.BandedGridView1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.colPS_NO = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colITEM = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colVCODE = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colPNAME = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colPSIZE = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colPQTY = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colPCODE = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.GridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.colR_REFNO = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colR_ITEM = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colR_YEAR = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colR_VCODE = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colR_PNAME = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colR_PSIZE = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colR_PQTY = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.DataColumn32 = New System.Data.DataColumn
        Me.DataColumn33 = New System.Data.DataColumn
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.TbxProcessDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BandedGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.RosyBrown
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.Controls.Add(Me.TbxProcessDate)
        Me.PanelControl1.Controls.Add(Me.LabelControl11)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 76)
        Me.PanelControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(312, 57)
        Me.PanelControl1.TabIndex = 1
        Me.PanelControl1.Text = "PanelControl1"
        '
        'TbxProcessDate
        '
        Me.TbxProcessDate.EnterMoveNextControl = True
        Me.TbxProcessDate.Location = New System.Drawing.Point(167, 18)
        Me.TbxProcessDate.Name = "TbxProcessDate"
        Me.TbxProcessDate.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxProcessDate.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxProcessDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxProcessDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxProcessDate.Size = New System.Drawing.Size(95, 22)
        Me.TbxProcessDate.TabIndex = 1
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.Brown
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseForeColor = True
        Me.LabelControl11.Appearance.Options.UseTextOptions = True
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LabelControl11.Location = New System.Drawing.Point(58, 14)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(0, 16)
        Me.LabelControl11.TabIndex = 46
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.Location = New System.Drawing.Point(57, 21)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(104, 16)
        Me.LabelControl3.TabIndex = 0
        Me.LabelControl3.Text = "วันที่ต้องการโอน :"
        '
        'btnCLEAR
        '
        Me.btnCLEAR.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnCLEAR.Appearance.Options.UseFont = True
        Me.btnCLEAR.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnCLEAR.Image = My.Resources.Resources.refresh_32
        Me.btnCLEAR.Location = New System.Drawing.Point(574, 84)
        Me.btnCLEAR.Name = "btnCLEAR"
        Me.btnCLEAR.Size = New System.Drawing.Size(89, 42)
        Me.btnCLEAR.TabIndex = 4
        Me.btnCLEAR.Text = "Clear"
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.header_bg
        Me.Panel1.Controls.Add(Me.lblScreenName)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1016, 70)
        Me.Panel1.TabIndex = 0
        '
        'lblScreenName
        '
        Me.lblScreenName.Appearance.Font = New System.Drawing.Font("Browallia New", 24.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScreenName.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblScreenName.Appearance.Options.UseFont = True
        Me.lblScreenName.Appearance.Options.UseForeColor = True
        Me.lblScreenName.Location = New System.Drawing.Point(23, 16)
        Me.lblScreenName.Name = "lblScreenName"
        Me.lblScreenName.Size = New System.Drawing.Size(557, 41)
        Me.lblScreenName.TabIndex = 0
        Me.lblScreenName.Text = "PSP05  โอนข้อมูลไปยัง STP01 รายการรับสินค้าประจำวัน"
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = My.Resources.Resources.header_logo
        Me.PictureBox1.Location = New System.Drawing.Point(946, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'btnPROCESS
        '
        Me.btnPROCESS.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnPROCESS.Appearance.Options.UseFont = True
        Me.btnPROCESS.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnPROCESS.Image = My.Resources.Resources.AQUA_ICONS_APPLICATIONS_MEDIA_PLAYER_32
        Me.btnPROCESS.Location = New System.Drawing.Point(464, 84)
        Me.btnPROCESS.Name = "btnPROCESS"
        Me.btnPROCESS.Size = New System.Drawing.Size(104, 42)
        Me.btnPROCESS.TabIndex = 3
        Me.btnPROCESS.Text = "PROCESS"
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn20, Me.DataColumn21, Me.DataColumn22, Me.DataColumn23, Me.DataColumn24, Me.DataColumn25, Me.DataColumn26, Me.DataColumn27, Me.DataColumn28, Me.DataColumn29, Me.DataColumn30, Me.DataColumn31, Me.DataColumn32, Me.DataColumn33})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "PS_NO"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "ITEM"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "INV_DATE"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "DO_NO"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "VCODE"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "PNAME"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "PSIZE"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "PQTY"
        Me.DataColumn8.DataType = GetType(Decimal)
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "BAMT"
        Me.DataColumn9.DataType = GetType(Decimal)
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "PERCENT"
        Me.DataColumn10.DataType = GetType(Decimal)
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "PPRC"
        Me.DataColumn11.DataType = GetType(Decimal)
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "GCODE"
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "PUNIT"
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "PCODE"
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "ACODE"
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "CASH_FLAG"
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "PO_NO"
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "DUE_DATE"
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "ISEXIST"
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "ISEQUALQTY"
        '
        'DataColumn21
        '
        Me.DataColumn21.ColumnName = "R_REFNO"
        '
        'DataColumn22
        '
        Me.DataColumn22.ColumnName = "R_ITEM"
        '
        'DataColumn23
        '
        Me.DataColumn23.ColumnName = "R_YEAR"
        '
        'DataColumn24
        '
        Me.DataColumn24.ColumnName = "R_INVNO"
        '
        'DataColumn25
        '
        Me.DataColumn25.ColumnName = "R_INVDATE"
        '
        'DataColumn26
        '
        Me.DataColumn26.ColumnName = "R_VCODE"
        '
        'DataColumn27
        '
        Me.DataColumn27.ColumnName = "R_PNAME"
        '
        'DataColumn28
        '
        Me.DataColumn28.ColumnName = "R_PSIZE"
        '
        'DataColumn29
        '
        Me.DataColumn29.ColumnName = "R_PQTY"
        Me.DataColumn29.DataType = GetType(Decimal)
        '
        'DataColumn30
        '
        Me.DataColumn30.ColumnName = "R_BAMT"
        Me.DataColumn30.DataType = GetType(Decimal)
        '
        'DataColumn31
        '
        Me.DataColumn31.AutoIncrement = True
        Me.DataColumn31.ColumnName = "grid_item"
        Me.DataColumn31.DataType = GetType(Integer)
        '
        'BtnList
        '
        Me.BtnList.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BtnList.Appearance.Options.UseFont = True
        Me.BtnList.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.BtnList.Image = My.Resources.Resources.Magnifier2
        Me.BtnList.Location = New System.Drawing.Point(354, 84)
        Me.BtnList.Name = "BtnList"
        Me.BtnList.Size = New System.Drawing.Size(104, 42)
        Me.BtnList.TabIndex = 2
        Me.BtnList.Text = "List Data"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        '
        'GridControl1.EmbeddedNavigator
        '
        Me.GridControl1.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(0, 139)
        Me.GridControl1.MainView = Me.BandedGridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1016, 534)
        Me.GridControl1.TabIndex = 5
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.BandedGridView1})
        '
        'BandedGridView1
        '
        Me.BandedGridView1.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand1, Me.GridBand2})
        Me.BandedGridView1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colPS_NO, Me.colITEM, Me.colVCODE, Me.colPNAME, Me.colPSIZE, Me.colPQTY, Me.colPCODE, Me.colR_REFNO, Me.colR_ITEM, Me.colR_YEAR, Me.colR_VCODE, Me.colR_PNAME, Me.colR_PSIZE, Me.colR_PQTY})
        Me.BandedGridView1.GridControl = Me.GridControl1
        Me.BandedGridView1.Name = "BandedGridView1"
        Me.BandedGridView1.OptionsBehavior.AutoExpandAllGroups = True
        Me.BandedGridView1.OptionsBehavior.Editable = False
        Me.BandedGridView1.OptionsNavigation.EnterMoveNextColumn = True
        Me.BandedGridView1.OptionsSelection.MultiSelect = True
        Me.BandedGridView1.OptionsView.ShowGroupPanel = False
        '
        'GridBand1
        '
        Me.GridBand1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridBand1.AppearanceHeader.Options.UseFont = True
        Me.GridBand1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridBand1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridBand1.Caption = "DATA FROM PURCHASE"
        Me.GridBand1.Columns.Add(Me.colPS_NO)
        Me.GridBand1.Columns.Add(Me.colITEM)
        Me.GridBand1.Columns.Add(Me.colVCODE)
        Me.GridBand1.Columns.Add(Me.colPNAME)
        Me.GridBand1.Columns.Add(Me.colPSIZE)
        Me.GridBand1.Columns.Add(Me.colPQTY)
        Me.GridBand1.Columns.Add(Me.colPCODE)
        Me.GridBand1.Name = "GridBand1"
        Me.GridBand1.Width = 490
        '
        'colPS_NO
        '
        Me.colPS_NO.Caption = "PS_NO"
        Me.colPS_NO.FieldName = "PS_NO"
        Me.colPS_NO.Name = "colPS_NO"
        Me.colPS_NO.Visible = True
        Me.colPS_NO.Width = 66
        '
        'colITEM
        '
        Me.colITEM.Caption = "ITEM"
        Me.colITEM.FieldName = "ITEM"
        Me.colITEM.Name = "colITEM"
        Me.colITEM.Visible = True
        Me.colITEM.Width = 45
        '
        'colVCODE
        '
        Me.colVCODE.Caption = "VCODE"
        Me.colVCODE.FieldName = "VCODE"
        Me.colVCODE.Name = "colVCODE"
        Me.colVCODE.Visible = True
        Me.colVCODE.Width = 55
        '
        'colPNAME
        '
        Me.colPNAME.Caption = "PNAME"
        Me.colPNAME.FieldName = "PNAME"
        Me.colPNAME.Name = "colPNAME"
        Me.colPNAME.Visible = True
        Me.colPNAME.Width = 100
        '
        'colPSIZE
        '
        Me.colPSIZE.Caption = "PSIZE"
        Me.colPSIZE.FieldName = "PSIZE"
        Me.colPSIZE.Name = "colPSIZE"
        Me.colPSIZE.Visible = True
        Me.colPSIZE.Width = 81
        '
        'colPQTY
        '
        Me.colPQTY.Caption = "PQTY"
        Me.colPQTY.DisplayFormat.FormatString = "n2"
        Me.colPQTY.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPQTY.FieldName = "PQTY"
        Me.colPQTY.Name = "colPQTY"
        Me.colPQTY.Visible = True
        Me.colPQTY.Width = 47
        '
        'colPCODE
        '
        Me.colPCODE.Caption = "PCODE"
        Me.colPCODE.FieldName = "PCODE"
        Me.colPCODE.Name = "colPCODE"
        Me.colPCODE.Visible = True
        Me.colPCODE.Width = 96
        '
        'GridBand2
        '
        Me.GridBand2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridBand2.AppearanceHeader.Options.UseFont = True
        Me.GridBand2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridBand2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridBand2.Caption = "DATA FROM STORE"
        Me.GridBand2.Columns.Add(Me.colR_REFNO)
        Me.GridBand2.Columns.Add(Me.colR_ITEM)
        Me.GridBand2.Columns.Add(Me.colR_YEAR)
        Me.GridBand2.Columns.Add(Me.colR_VCODE)
        Me.GridBand2.Columns.Add(Me.colR_PNAME)
        Me.GridBand2.Columns.Add(Me.colR_PSIZE)
        Me.GridBand2.Columns.Add(Me.colR_PQTY)
        Me.GridBand2.Name = "GridBand2"
        Me.GridBand2.Width = 505
        '
        'colR_REFNO
        '
        Me.colR_REFNO.Caption = "REFNO"
        Me.colR_REFNO.FieldName = "R_REFNO"
        Me.colR_REFNO.Name = "colR_REFNO"
        Me.colR_REFNO.Visible = True
        Me.colR_REFNO.Width = 58
        '
        'colR_ITEM
        '
        Me.colR_ITEM.Caption = "ITEM"
        Me.colR_ITEM.FieldName = "R_ITEM"
        Me.colR_ITEM.Name = "colR_ITEM"
        Me.colR_ITEM.Visible = True
        Me.colR_ITEM.Width = 40
        '
        'colR_YEAR
        '
        Me.colR_YEAR.Caption = "YEAR"
        Me.colR_YEAR.FieldName = "R_YEAR"
        Me.colR_YEAR.Name = "colR_YEAR"
        Me.colR_YEAR.Visible = True
        Me.colR_YEAR.Width = 67
        '
        'colR_VCODE
        '
        Me.colR_VCODE.Caption = "VCODE"
        Me.colR_VCODE.FieldName = "R_VCODE"
        Me.colR_VCODE.Name = "colR_VCODE"
        Me.colR_VCODE.Visible = True
        Me.colR_VCODE.Width = 65
        '
        'colR_PNAME
        '
        Me.colR_PNAME.Caption = "PNAME"
        Me.colR_PNAME.FieldName = "R_PNAME"
        Me.colR_PNAME.Name = "colR_PNAME"
        Me.colR_PNAME.Visible = True
        Me.colR_PNAME.Width = 93
        '
        'colR_PSIZE
        '
        Me.colR_PSIZE.Caption = "PSIZE"
        Me.colR_PSIZE.FieldName = "R_PSIZE"
        Me.colR_PSIZE.Name = "colR_PSIZE"
        Me.colR_PSIZE.Visible = True
        Me.colR_PSIZE.Width = 99
        '
        'colR_PQTY
        '
        Me.colR_PQTY.Caption = "PQTY"
        Me.colR_PQTY.DisplayFormat.FormatString = "n2"
        Me.colR_PQTY.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colR_PQTY.FieldName = "R_PQTY"
        Me.colR_PQTY.Name = "colR_PQTY"
        Me.colR_PQTY.Visible = True
        Me.colR_PQTY.Width = 83
        '
        'DataColumn32
        '
        Me.DataColumn32.ColumnName = "PO_ITEM"
        '
        'DataColumn33
        '
        Me.DataColumn33.ColumnName = "ACTYPE"
        '
        'PSP05
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 679)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.BtnList)
        Me.Controls.Add(Me.btnPROCESS)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.btnCLEAR)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "PSP05"
        Me.Text = "PSP05"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.TbxProcessDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BandedGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxProcessDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnCLEAR As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblScreenName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnPROCESS As DevExpress.XtraEditors.SimpleButton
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
    Friend WithEvents BtnList As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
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
    Friend WithEvents BandedGridView1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colPS_NO As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colITEM As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colVCODE As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPNAME As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPSIZE As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPQTY As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPCODE As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colR_REFNO As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colR_ITEM As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colR_YEAR As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colR_VCODE As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colR_PNAME As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colR_PSIZE As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colR_PQTY As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents DataColumn31 As System.Data.DataColumn
    Friend WithEvents DataColumn32 As System.Data.DataColumn
    Friend WithEvents DataColumn33 As System.Data.DataColumn
End Class
