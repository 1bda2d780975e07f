Partial Class STP01
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TbxOldPqty = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit18 = New DevExpress.XtraEditors.TextEdit
        Me.lblScreenName = New DevExpress.XtraEditors.LabelControl
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.TbxRCVQTY = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit17 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit6 = New DevExpress.XtraEditors.TextEdit
        Me.TbxGOldOrder = New DevExpress.XtraEditors.TextEdit
        Me.TbxGOldItem = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit3 = New DevExpress.XtraEditors.TextEdit
        Me.TbxIPNO = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit4 = New DevExpress.XtraEditors.TextEdit
        Me.btnCLEAR = New DevExpress.XtraEditors.SimpleButton
        Me.btnCANCEL = New DevExpress.XtraEditors.SimpleButton
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.tbxUPDATE_DATE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.tbxUSER_ID = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.btnSAVE = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.lblCheckDate = New DevExpress.XtraEditors.LabelControl
        Me.TbxTransno = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl
        Me.TbxStampNo = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.TbxLastNo = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.ChkCashFlag = New DevExpress.XtraEditors.CheckEdit
        Me.TbxVName = New DevExpress.XtraEditors.TextEdit
        Me.TbxVCode = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.TbxInvNo = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.TbxInvDate = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.TbxRefNo = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.TbxCurrentDate = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.TextEdit5 = New DevExpress.XtraEditors.TextEdit
        Me.TbxGBqty = New DevExpress.XtraEditors.TextEdit
        Me.TbxBahtAmt = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.TbxEAmt = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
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
        Me.DataColumn10 = New System.Data.DataColumn
        Me.DataColumn9 = New System.Data.DataColumn
        Me.DataColumn21 = New System.Data.DataColumn
        Me.DataColumn22 = New System.Data.DataColumn
        Me.DataColumn25 = New System.Data.DataColumn
        Me.DataColumn27 = New System.Data.DataColumn
        Me.DataColumn28 = New System.Data.DataColumn
        Me.DataColumn31 = New System.Data.DataColumn
        Me.DataColumn32 = New System.Data.DataColumn
        Me.DataColumn35 = New System.Data.DataColumn
        Me.DataColumn36 = New System.Data.DataColumn
        Me.DataColumn39 = New System.Data.DataColumn
        Me.DataColumn41 = New System.Data.DataColumn
        Me.DataColumn42 = New System.Data.DataColumn
        Me.DataColumn43 = New System.Data.DataColumn
        Me.DataColumn44 = New System.Data.DataColumn
        Me.DataColumn45 = New System.Data.DataColumn
        Me.DataTable2 = New System.Data.DataTable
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
        Me.DataColumn23 = New System.Data.DataColumn
        Me.DataColumn24 = New System.Data.DataColumn
        Me.DataColumn26 = New System.Data.DataColumn
        Me.DataColumn29 = New System.Data.DataColumn
        Me.DataColumn30 = New System.Data.DataColumn
        Me.DataColumn33 = New System.Data.DataColumn
        Me.DataColumn34 = New System.Data.DataColumn
        Me.DataColumn37 = New System.Data.DataColumn
        Me.DataColumn38 = New System.Data.DataColumn
        Me.DataColumn40 = New System.Data.DataColumn
        Me.DataColumn46 = New System.Data.DataColumn
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colPNAME = New DevExpress.XtraGrid.Columns.GridColumn
        Me.rpTbxGPNAME = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colPSIZE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPUNIT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.rpTbxPUNIT = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colORDER = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colORDER_ITEM = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colGCODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.rpTbxGCODE = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colPQTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.rpTbxGQTY = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colBAMT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.rpTbxGBAMT = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colPERCENT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.rpTbxGPERCENT = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colITEM = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colORDER_QTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPCODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSERIAL = New DevExpress.XtraGrid.Columns.GridColumn
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.TbxGSerial = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit20 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl
        Me.TbxUnit = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit15 = New DevExpress.XtraEditors.TextEdit
        Me.tbxGPNAME = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl
        Me.tbxGPSIZE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl
        Me.TextEdit16 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl
        Me.tbxPRC = New DevExpress.XtraEditors.TextEdit
        Me.tbxPSIZE = New DevExpress.XtraEditors.TextEdit
        Me.tbxPNAME = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit8 = New DevExpress.XtraEditors.TextEdit
        Me.TbxPCODE = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit7 = New DevExpress.XtraEditors.TextEdit
        Me.TbxOrderQty = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit
        Me.TbxGOrderItem = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit
        Me.tbxGITEM = New DevExpress.XtraEditors.TextEdit
        Me.BtnGUpdate = New DevExpress.XtraEditors.SimpleButton
        Me.btnGDelete = New DevExpress.XtraEditors.SimpleButton
        Me.btnGAdd = New DevExpress.XtraEditors.SimpleButton
        Me.TextEdit9 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit10 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit11 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit12 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit13 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit14 = New DevExpress.XtraEditors.TextEdit
        Me.tbxGPERCENT = New DevExpress.XtraEditors.TextEdit
        Me.tbxGBAMT = New DevExpress.XtraEditors.TextEdit
        Me.tbxGPQTY = New DevExpress.XtraEditors.TextEdit
        Me.tbxGGCODE = New DevExpress.XtraEditors.TextEdit
        Me.tbxGORDER = New DevExpress.XtraEditors.TextEdit
        Me.tbxGPUNIT = New DevExpress.XtraEditors.TextEdit
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.XtraScrollableControl1 = New DevExpress.XtraEditors.XtraScrollableControl
        Me.Panel1.SuspendLayout()
        CType(Me.TbxOldPqty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit18.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRCVQTY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit17.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxGOldOrder.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxGOldItem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxIPNO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.tbxUPDATE_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxUSER_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.TbxTransno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxStampNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLastNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkCashFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxInvNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxInvDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRefNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCurrentDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxGBqty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBahtAmt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxEAmt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rpTbxGPNAME, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rpTbxPUNIT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rpTbxGCODE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rpTbxGQTY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rpTbxGBAMT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rpTbxGPERCENT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.TbxGSerial.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit20.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUnit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit15.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxGPNAME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxGPSIZE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit16.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxPRC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxPSIZE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxPNAME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPCODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOrderQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxGOrderItem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxGITEM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit14.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxGPERCENT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxGBAMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxGPQTY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxGGCODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxGORDER.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxGPUNIT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        Me.XtraScrollableControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.header_bg
        Me.Panel1.Controls.Add(Me.TbxOldPqty)
        Me.Panel1.Controls.Add(Me.TextEdit18)
        Me.Panel1.Controls.Add(Me.lblScreenName)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.TbxRCVQTY)
        Me.Panel1.Controls.Add(Me.TextEdit17)
        Me.Panel1.Controls.Add(Me.TextEdit6)
        Me.Panel1.Controls.Add(Me.TbxGOldOrder)
        Me.Panel1.Controls.Add(Me.TbxGOldItem)
        Me.Panel1.Controls.Add(Me.TextEdit3)
        Me.Panel1.Controls.Add(Me.TbxIPNO)
        Me.Panel1.Controls.Add(Me.TextEdit4)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(993, 69)
        Me.Panel1.TabIndex = 0
        '
        'TbxOldPqty
        '
        Me.TbxOldPqty.EnterMoveNextControl = True
        Me.TbxOldPqty.Location = New System.Drawing.Point(769, 12)
        Me.TbxOldPqty.Name = "TbxOldPqty"
        Me.TbxOldPqty.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxOldPqty.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxOldPqty.Properties.Mask.EditMask = "n2"
        Me.TbxOldPqty.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxOldPqty.Properties.ReadOnly = True
        Me.TbxOldPqty.Size = New System.Drawing.Size(85, 20)
        Me.TbxOldPqty.TabIndex = 29
        Me.TbxOldPqty.Visible = False
        '
        'TextEdit18
        '
        Me.TextEdit18.EditValue = "จน.รับเดิม"
        Me.TextEdit18.Enabled = False
        Me.TextEdit18.Location = New System.Drawing.Point(702, 13)
        Me.TextEdit18.Name = "TextEdit18"
        Me.TextEdit18.Properties.Appearance.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit18.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit18.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit18.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit18.Properties.Appearance.Options.UseFont = True
        Me.TextEdit18.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit18.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit18.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit18.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit18.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit18.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit18.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit18.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit18.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit18.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit18.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit18.Size = New System.Drawing.Size(64, 20)
        Me.TextEdit18.TabIndex = 28
        Me.TextEdit18.TabStop = False
        Me.TextEdit18.Visible = False
        '
        'lblScreenName
        '
        Me.lblScreenName.Appearance.Font = New System.Drawing.Font("Browallia New", 24.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScreenName.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblScreenName.Appearance.Options.UseFont = True
        Me.lblScreenName.Appearance.Options.UseForeColor = True
        Me.lblScreenName.Location = New System.Drawing.Point(23, 16)
        Me.lblScreenName.Name = "lblScreenName"
        Me.lblScreenName.Size = New System.Drawing.Size(332, 41)
        Me.lblScreenName.TabIndex = 0
        Me.lblScreenName.Text = "STP01 รายการรับสินค้าประจำวัน "
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = My.Resources.Resources.header_logo
        Me.PictureBox1.Location = New System.Drawing.Point(923, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'TbxRCVQTY
        '
        Me.TbxRCVQTY.EnterMoveNextControl = True
        Me.TbxRCVQTY.Location = New System.Drawing.Point(588, 38)
        Me.TbxRCVQTY.Name = "TbxRCVQTY"
        Me.TbxRCVQTY.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxRCVQTY.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxRCVQTY.Properties.Mask.EditMask = "n2"
        Me.TbxRCVQTY.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxRCVQTY.Properties.ReadOnly = True
        Me.TbxRCVQTY.Size = New System.Drawing.Size(108, 20)
        Me.TbxRCVQTY.TabIndex = 27
        Me.TbxRCVQTY.Visible = False
        '
        'TextEdit17
        '
        Me.TextEdit17.EditValue = "จน.รับ"
        Me.TextEdit17.Enabled = False
        Me.TextEdit17.Location = New System.Drawing.Point(547, 37)
        Me.TextEdit17.Name = "TextEdit17"
        Me.TextEdit17.Properties.Appearance.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit17.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit17.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit17.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit17.Properties.Appearance.Options.UseFont = True
        Me.TextEdit17.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit17.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit17.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit17.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit17.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit17.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit17.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit17.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit17.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit17.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit17.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit17.Size = New System.Drawing.Size(41, 20)
        Me.TextEdit17.TabIndex = 26
        Me.TextEdit17.TabStop = False
        Me.TextEdit17.Visible = False
        '
        'TextEdit6
        '
        Me.TextEdit6.EditValue = "OLD_ORDER"
        Me.TextEdit6.Enabled = False
        Me.TextEdit6.Location = New System.Drawing.Point(368, 13)
        Me.TextEdit6.Name = "TextEdit6"
        Me.TextEdit6.Properties.Appearance.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit6.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit6.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit6.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit6.Properties.Appearance.Options.UseFont = True
        Me.TextEdit6.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit6.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit6.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit6.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit6.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit6.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit6.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit6.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit6.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit6.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit6.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit6.Size = New System.Drawing.Size(81, 20)
        Me.TextEdit6.TabIndex = 20
        Me.TextEdit6.TabStop = False
        Me.TextEdit6.Visible = False
        '
        'TbxGOldOrder
        '
        Me.TbxGOldOrder.EnterMoveNextControl = True
        Me.TbxGOldOrder.Location = New System.Drawing.Point(455, 12)
        Me.TbxGOldOrder.Name = "TbxGOldOrder"
        Me.TbxGOldOrder.Size = New System.Drawing.Size(86, 20)
        Me.TbxGOldOrder.TabIndex = 21
        Me.TbxGOldOrder.Visible = False
        '
        'TbxGOldItem
        '
        Me.TbxGOldItem.EnterMoveNextControl = True
        Me.TbxGOldItem.Location = New System.Drawing.Point(455, 37)
        Me.TbxGOldItem.Name = "TbxGOldItem"
        Me.TbxGOldItem.Size = New System.Drawing.Size(86, 20)
        Me.TbxGOldItem.TabIndex = 23
        Me.TbxGOldItem.Visible = False
        '
        'TextEdit3
        '
        Me.TextEdit3.EditValue = "OLD_ITEM"
        Me.TextEdit3.Enabled = False
        Me.TextEdit3.Location = New System.Drawing.Point(368, 37)
        Me.TextEdit3.Name = "TextEdit3"
        Me.TextEdit3.Properties.Appearance.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit3.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit3.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit3.Properties.Appearance.Options.UseFont = True
        Me.TextEdit3.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit3.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit3.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit3.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit3.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit3.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit3.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit3.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit3.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit3.Size = New System.Drawing.Size(70, 20)
        Me.TextEdit3.TabIndex = 22
        Me.TextEdit3.TabStop = False
        Me.TextEdit3.Visible = False
        '
        'TbxIPNO
        '
        Me.TbxIPNO.EnterMoveNextControl = True
        Me.TbxIPNO.Location = New System.Drawing.Point(588, 12)
        Me.TbxIPNO.Name = "TbxIPNO"
        Me.TbxIPNO.Size = New System.Drawing.Size(108, 20)
        Me.TbxIPNO.TabIndex = 25
        Me.TbxIPNO.Visible = False
        '
        'TextEdit4
        '
        Me.TextEdit4.EditValue = "IP"
        Me.TextEdit4.Enabled = False
        Me.TextEdit4.Location = New System.Drawing.Point(547, 13)
        Me.TextEdit4.Name = "TextEdit4"
        Me.TextEdit4.Properties.Appearance.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit4.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit4.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit4.Properties.Appearance.Options.UseFont = True
        Me.TextEdit4.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit4.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit4.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit4.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit4.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit4.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit4.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit4.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit4.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit4.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit4.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit4.Size = New System.Drawing.Size(41, 20)
        Me.TextEdit4.TabIndex = 24
        Me.TextEdit4.TabStop = False
        Me.TextEdit4.Visible = False
        '
        'btnCLEAR
        '
        Me.btnCLEAR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCLEAR.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnCLEAR.Appearance.Options.UseFont = True
        Me.btnCLEAR.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.btnCLEAR.Image = My.Resources.Resources.refresh_32
        Me.btnCLEAR.Location = New System.Drawing.Point(882, 603)
        Me.btnCLEAR.Name = "btnCLEAR"
        Me.btnCLEAR.Size = New System.Drawing.Size(101, 42)
        Me.btnCLEAR.TabIndex = 4
        Me.btnCLEAR.Text = "Clear"
        '
        'btnCANCEL
        '
        Me.btnCANCEL.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCANCEL.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnCANCEL.Appearance.Options.UseFont = True
        Me.btnCANCEL.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.btnCANCEL.Image = My.Resources.Resources.Critical32
        Me.btnCANCEL.Location = New System.Drawing.Point(3, 603)
        Me.btnCANCEL.Name = "btnCANCEL"
        Me.btnCANCEL.Size = New System.Drawing.Size(101, 42)
        Me.btnCANCEL.TabIndex = 5
        Me.btnCANCEL.Text = "Cancel"
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.tbxUPDATE_DATE)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.tbxUSER_ID)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Location = New System.Drawing.Point(115, 603)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(649, 42)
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
        Me.tbxUPDATE_DATE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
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
        Me.tbxUSER_ID.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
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
        Me.btnSAVE.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.btnSAVE.Image = My.Resources.Resources.diskette_32_Green
        Me.btnSAVE.Location = New System.Drawing.Point(775, 603)
        Me.btnSAVE.Name = "btnSAVE"
        Me.btnSAVE.Size = New System.Drawing.Size(101, 42)
        Me.btnSAVE.TabIndex = 3
        Me.btnSAVE.Text = "Save"
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.lblCheckDate)
        Me.PanelControl1.Controls.Add(Me.TbxTransno)
        Me.PanelControl1.Controls.Add(Me.LabelControl13)
        Me.PanelControl1.Controls.Add(Me.TbxStampNo)
        Me.PanelControl1.Controls.Add(Me.LabelControl28)
        Me.PanelControl1.Controls.Add(Me.LabelControl12)
        Me.PanelControl1.Controls.Add(Me.LabelControl8)
        Me.PanelControl1.Controls.Add(Me.TbxLastNo)
        Me.PanelControl1.Controls.Add(Me.LabelControl11)
        Me.PanelControl1.Controls.Add(Me.ChkCashFlag)
        Me.PanelControl1.Controls.Add(Me.TbxVName)
        Me.PanelControl1.Controls.Add(Me.TbxVCode)
        Me.PanelControl1.Controls.Add(Me.LabelControl5)
        Me.PanelControl1.Controls.Add(Me.TbxInvNo)
        Me.PanelControl1.Controls.Add(Me.LabelControl4)
        Me.PanelControl1.Controls.Add(Me.TbxInvDate)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Controls.Add(Me.TbxRefNo)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.TbxCurrentDate)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Location = New System.Drawing.Point(3, -1)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(987, 91)
        Me.PanelControl1.TabIndex = 0
        Me.PanelControl1.Text = "PanelControl1"
        '
        'lblCheckDate
        '
        Me.lblCheckDate.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lblCheckDate.Appearance.ForeColor = System.Drawing.Color.DarkRed
        Me.lblCheckDate.Appearance.Options.UseFont = True
        Me.lblCheckDate.Appearance.Options.UseForeColor = True
        Me.lblCheckDate.Appearance.Options.UseTextOptions = True
        Me.lblCheckDate.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblCheckDate.Location = New System.Drawing.Point(549, 90)
        Me.lblCheckDate.Name = "lblCheckDate"
        Me.lblCheckDate.Size = New System.Drawing.Size(0, 16)
        Me.lblCheckDate.TabIndex = 20
        '
        'TbxTransno
        '
        Me.TbxTransno.EnterMoveNextControl = True
        Me.TbxTransno.Location = New System.Drawing.Point(740, 2)
        Me.TbxTransno.Name = "TbxTransno"
        Me.TbxTransno.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxTransno.Properties.Appearance.Options.UseFont = True
        Me.TbxTransno.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.TbxTransno.Properties.Mask.EditMask = "([A-Z])([0-9]{2})(0?[1-9]|1[012])([012]?[1-9]|[123]0|31)([0-9]{3})"
        Me.TbxTransno.Size = New System.Drawing.Size(95, 24)
        Me.TbxTransno.TabIndex = 7
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseTextOptions = True
        Me.LabelControl13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl13.Location = New System.Drawing.Point(662, 6)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl13.TabIndex = 6
        Me.LabelControl13.Text = "ใบขนเลขที่ :"
        '
        'TbxStampNo
        '
        Me.TbxStampNo.EnterMoveNextControl = True
        Me.TbxStampNo.Location = New System.Drawing.Point(549, 3)
        Me.TbxStampNo.Name = "TbxStampNo"
        Me.TbxStampNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxStampNo.Properties.Appearance.Options.UseFont = True
        Me.TbxStampNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.TbxStampNo.Properties.Mask.EditMask = "([A-Z])([0-9]{2})(0?[1-9]|1[012])([012]?[1-9]|[123]0|31)([0-9]{3})"
        Me.TbxStampNo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxStampNo.Size = New System.Drawing.Size(95, 24)
        Me.TbxStampNo.TabIndex = 5
        '
        'LabelControl28
        '
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl28.Appearance.Options.UseFont = True
        Me.LabelControl28.Appearance.Options.UseTextOptions = True
        Me.LabelControl28.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl28.Location = New System.Drawing.Point(469, 6)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(74, 16)
        Me.LabelControl28.TabIndex = 4
        Me.LabelControl28.Text = "Stamp No. :"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseTextOptions = True
        Me.LabelControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl12.Location = New System.Drawing.Point(229, 37)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(255, 16)
        Me.LabelControl12.TabIndex = 10
        Me.LabelControl12.Text = "[MMDDNNN -ถ้ากรอกใหม่เว้นว่างที่ช่องเลขที่รับ]"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseTextOptions = True
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl8.Location = New System.Drawing.Point(229, 7)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(119, 16)
        Me.LabelControl8.TabIndex = 2
        Me.LabelControl8.Text = "เลขที่รับครั้งหลังสุด :"
        '
        'TbxLastNo
        '
        Me.TbxLastNo.Enabled = False
        Me.TbxLastNo.Location = New System.Drawing.Point(351, 2)
        Me.TbxLastNo.Name = "TbxLastNo"
        Me.TbxLastNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxLastNo.Properties.Appearance.Options.UseFont = True
        Me.TbxLastNo.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TbxLastNo.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxLastNo.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TbxLastNo.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TbxLastNo.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TbxLastNo.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TbxLastNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.TbxLastNo.Properties.ReadOnly = True
        Me.TbxLastNo.Size = New System.Drawing.Size(95, 24)
        Me.TbxLastNo.TabIndex = 3
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseTextOptions = True
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl11.Location = New System.Drawing.Point(694, 66)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(40, 16)
        Me.LabelControl11.TabIndex = 18
        Me.LabelControl11.Text = "Cash :"
        '
        'ChkCashFlag
        '
        Me.ChkCashFlag.Location = New System.Drawing.Point(740, 64)
        Me.ChkCashFlag.Name = "ChkCashFlag"
        Me.ChkCashFlag.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkCashFlag.Properties.Appearance.Options.UseFont = True
        Me.ChkCashFlag.Properties.Caption = "ใช่"
        Me.ChkCashFlag.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        Me.ChkCashFlag.Size = New System.Drawing.Size(52, 21)
        Me.ChkCashFlag.TabIndex = 19
        '
        'TbxVName
        '
        Me.TbxVName.Enabled = False
        Me.TbxVName.EnterMoveNextControl = True
        Me.TbxVName.Location = New System.Drawing.Point(190, 62)
        Me.TbxVName.Name = "TbxVName"
        Me.TbxVName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxVName.Properties.Appearance.Options.UseFont = True
        Me.TbxVName.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TbxVName.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxVName.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TbxVName.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TbxVName.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TbxVName.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TbxVName.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.TbxVName.Size = New System.Drawing.Size(454, 24)
        Me.TbxVName.TabIndex = 17
        '
        'TbxVCode
        '
        Me.TbxVCode.EnterMoveNextControl = True
        Me.TbxVCode.Location = New System.Drawing.Point(122, 63)
        Me.TbxVCode.Name = "TbxVCode"
        Me.TbxVCode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxVCode.Properties.Appearance.Options.UseFont = True
        Me.TbxVCode.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.TbxVCode.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxVCode.Properties.MaxLength = 4
        Me.TbxVCode.Size = New System.Drawing.Size(62, 24)
        Me.TbxVCode.TabIndex = 16
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseTextOptions = True
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl5.Location = New System.Drawing.Point(49, 67)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(67, 16)
        Me.LabelControl5.TabIndex = 15
        Me.LabelControl5.Text = "รหัสผู้ขาย :"
        '
        'TbxInvNo
        '
        Me.TbxInvNo.EnterMoveNextControl = True
        Me.TbxInvNo.Location = New System.Drawing.Point(740, 33)
        Me.TbxInvNo.Name = "TbxInvNo"
        Me.TbxInvNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxInvNo.Properties.Appearance.Options.UseFont = True
        Me.TbxInvNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.TbxInvNo.Size = New System.Drawing.Size(95, 24)
        Me.TbxInvNo.TabIndex = 14
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.Location = New System.Drawing.Point(665, 36)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(69, 16)
        Me.LabelControl4.TabIndex = 13
        Me.LabelControl4.Text = "เลขที่ใบส่ง :"
        '
        'TbxInvDate
        '
        Me.TbxInvDate.EnterMoveNextControl = True
        Me.TbxInvDate.Location = New System.Drawing.Point(549, 33)
        Me.TbxInvDate.Name = "TbxInvDate"
        Me.TbxInvDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxInvDate.Properties.Appearance.Options.UseFont = True
        Me.TbxInvDate.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.TbxInvDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxInvDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxInvDate.Size = New System.Drawing.Size(95, 24)
        Me.TbxInvDate.TabIndex = 12
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.Location = New System.Drawing.Point(509, 37)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(34, 16)
        Me.LabelControl3.TabIndex = 11
        Me.LabelControl3.Text = "วันที่ :"
        '
        'TbxRefNo
        '
        Me.TbxRefNo.EnterMoveNextControl = True
        Me.TbxRefNo.Location = New System.Drawing.Point(122, 33)
        Me.TbxRefNo.Name = "TbxRefNo"
        Me.TbxRefNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxRefNo.Properties.Appearance.Options.UseFont = True
        Me.TbxRefNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.TbxRefNo.Properties.Mask.EditMask = "(0?[1-9]|1[012])([012]?[1-9]|[123]0|31)([0-9]{3})"
        Me.TbxRefNo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxRefNo.Size = New System.Drawing.Size(95, 24)
        Me.TbxRefNo.TabIndex = 9
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.Location = New System.Drawing.Point(61, 38)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(55, 16)
        Me.LabelControl2.TabIndex = 8
        Me.LabelControl2.Text = "เลขที่รับ :"
        '
        'TbxCurrentDate
        '
        Me.TbxCurrentDate.EnterMoveNextControl = True
        Me.TbxCurrentDate.Location = New System.Drawing.Point(122, 3)
        Me.TbxCurrentDate.Name = "TbxCurrentDate"
        Me.TbxCurrentDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxCurrentDate.Properties.Appearance.Options.UseFont = True
        Me.TbxCurrentDate.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.TbxCurrentDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxCurrentDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxCurrentDate.Size = New System.Drawing.Size(95, 24)
        Me.TbxCurrentDate.TabIndex = 1
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.Location = New System.Drawing.Point(49, 7)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(67, 16)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "กรอกวันที่ :"
        '
        'TextEdit5
        '
        Me.TextEdit5.EditValue = "จน.สั่งคงเหลือ"
        Me.TextEdit5.Enabled = False
        Me.TextEdit5.Location = New System.Drawing.Point(629, 6)
        Me.TextEdit5.Name = "TextEdit5"
        Me.TextEdit5.Properties.Appearance.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit5.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit5.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit5.Properties.Appearance.Options.UseFont = True
        Me.TextEdit5.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit5.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit5.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit5.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit5.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit5.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit5.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit5.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit5.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit5.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit5.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit5.Size = New System.Drawing.Size(81, 20)
        Me.TextEdit5.TabIndex = 9
        Me.TextEdit5.TabStop = False
        '
        'TbxGBqty
        '
        Me.TbxGBqty.EnterMoveNextControl = True
        Me.TbxGBqty.Location = New System.Drawing.Point(629, 25)
        Me.TbxGBqty.Name = "TbxGBqty"
        Me.TbxGBqty.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxGBqty.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxGBqty.Properties.Mask.EditMask = "n2"
        Me.TbxGBqty.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxGBqty.Properties.ReadOnly = True
        Me.TbxGBqty.Size = New System.Drawing.Size(81, 20)
        Me.TbxGBqty.TabIndex = 23
        '
        'TbxBahtAmt
        '
        Me.TbxBahtAmt.Location = New System.Drawing.Point(216, 7)
        Me.TbxBahtAmt.Name = "TbxBahtAmt"
        Me.TbxBahtAmt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxBahtAmt.Properties.Appearance.Options.UseFont = True
        Me.TbxBahtAmt.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.TbxBahtAmt.Properties.ReadOnly = True
        Me.TbxBahtAmt.Size = New System.Drawing.Size(183, 24)
        Me.TbxBahtAmt.TabIndex = 1
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseTextOptions = True
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl10.Location = New System.Drawing.Point(102, 12)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(108, 16)
        Me.LabelControl10.TabIndex = 0
        Me.LabelControl10.Text = "รวมมูลค่าก่อนลด :"
        '
        'TbxEAmt
        '
        Me.TbxEAmt.Location = New System.Drawing.Point(576, 8)
        Me.TbxEAmt.Name = "TbxEAmt"
        Me.TbxEAmt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxEAmt.Properties.Appearance.Options.UseFont = True
        Me.TbxEAmt.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.TbxEAmt.Properties.ReadOnly = True
        Me.TbxEAmt.Size = New System.Drawing.Size(183, 24)
        Me.TbxEAmt.TabIndex = 3
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseTextOptions = True
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl9.Location = New System.Drawing.Point(466, 13)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(106, 16)
        Me.LabelControl9.TabIndex = 2
        Me.LabelControl9.Text = "รวมมูลค่าหลังลด :"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(2, 73)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.rpTbxPUNIT, Me.rpTbxGCODE, Me.rpTbxGQTY, Me.rpTbxGPERCENT, Me.rpTbxGPNAME, Me.rpTbxGBAMT})
        Me.GridControl1.Size = New System.Drawing.Size(983, 303)
        Me.GridControl1.TabIndex = 39
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1, Me.DataTable2})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn10, Me.DataColumn9, Me.DataColumn21, Me.DataColumn22, Me.DataColumn25, Me.DataColumn27, Me.DataColumn28, Me.DataColumn31, Me.DataColumn32, Me.DataColumn35, Me.DataColumn36, Me.DataColumn39, Me.DataColumn41, Me.DataColumn42, Me.DataColumn43, Me.DataColumn44, Me.DataColumn45})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "PNAME"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "PSIZE"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "PUNIT"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "ORDER"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "GCODE"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "PQTY"
        Me.DataColumn6.DataType = GetType(Decimal)
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "BAMT"
        Me.DataColumn7.DataType = GetType(Decimal)
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "PERCENT"
        Me.DataColumn8.DataType = GetType(Decimal)
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "ITEM"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "REMAIN_QTY"
        Me.DataColumn9.DataType = GetType(Decimal)
        '
        'DataColumn21
        '
        Me.DataColumn21.ColumnName = "OLD_ORDER"
        '
        'DataColumn22
        '
        Me.DataColumn22.ColumnName = "OLD_ORDER_ITEM"
        Me.DataColumn22.DataType = GetType(Integer)
        '
        'DataColumn25
        '
        Me.DataColumn25.ColumnName = "ORDER_QTY"
        Me.DataColumn25.DataType = GetType(Decimal)
        '
        'DataColumn27
        '
        Me.DataColumn27.ColumnName = "ORDER_ITEM"
        Me.DataColumn27.DataType = GetType(Integer)
        '
        'DataColumn28
        '
        Me.DataColumn28.ColumnName = "OLD_PQTY"
        Me.DataColumn28.DataType = GetType(Decimal)
        '
        'DataColumn31
        '
        Me.DataColumn31.ColumnName = "IP_NO"
        '
        'DataColumn32
        '
        Me.DataColumn32.ColumnName = "OLD_IP_NO"
        '
        'DataColumn35
        '
        Me.DataColumn35.ColumnName = "ORDER_REMAIN_QTY"
        Me.DataColumn35.DataType = GetType(Decimal)
        '
        'DataColumn36
        '
        Me.DataColumn36.ColumnName = "RCV_QTY"
        Me.DataColumn36.DataType = GetType(Decimal)
        '
        'DataColumn39
        '
        Me.DataColumn39.ColumnName = "PCODE"
        '
        'DataColumn41
        '
        Me.DataColumn41.ColumnName = "PPNAME"
        '
        'DataColumn42
        '
        Me.DataColumn42.ColumnName = "PPSIZE"
        '
        'DataColumn43
        '
        Me.DataColumn43.ColumnName = "PPUNIT"
        '
        'DataColumn44
        '
        Me.DataColumn44.ColumnName = "PREFER_PRC"
        '
        'DataColumn45
        '
        Me.DataColumn45.ColumnName = "SERIAL"
        '
        'DataTable2
        '
        Me.DataTable2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn20, Me.DataColumn23, Me.DataColumn24, Me.DataColumn26, Me.DataColumn29, Me.DataColumn30, Me.DataColumn33, Me.DataColumn34, Me.DataColumn37, Me.DataColumn38, Me.DataColumn40, Me.DataColumn46})
        Me.DataTable2.TableName = "Table2"
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "PNAME"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "PSIZE"
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "PUNIT"
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "ORDER"
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "GCODE"
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "PQTY"
        Me.DataColumn16.DataType = GetType(Decimal)
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "BAMT"
        Me.DataColumn17.DataType = GetType(Decimal)
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "PERCENT"
        Me.DataColumn18.DataType = GetType(Decimal)
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "ITEM"
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "REMAIN_QTY"
        Me.DataColumn20.DataType = GetType(Decimal)
        '
        'DataColumn23
        '
        Me.DataColumn23.ColumnName = "OLD_ORDER"
        '
        'DataColumn24
        '
        Me.DataColumn24.ColumnName = "OLD_ORDER_ITEM"
        Me.DataColumn24.DataType = GetType(Integer)
        '
        'DataColumn26
        '
        Me.DataColumn26.ColumnName = "ORDER_QTY"
        Me.DataColumn26.DataType = GetType(Decimal)
        '
        'DataColumn29
        '
        Me.DataColumn29.ColumnName = "ORDER_ITEM"
        Me.DataColumn29.DataType = GetType(Integer)
        '
        'DataColumn30
        '
        Me.DataColumn30.ColumnName = "OLD_PQTY"
        Me.DataColumn30.DataType = GetType(Decimal)
        '
        'DataColumn33
        '
        Me.DataColumn33.ColumnName = "IP_NO"
        '
        'DataColumn34
        '
        Me.DataColumn34.ColumnName = "OLD_IP_NO"
        '
        'DataColumn37
        '
        Me.DataColumn37.ColumnName = "ORDER_REMAIN_QTY"
        Me.DataColumn37.DataType = GetType(Decimal)
        '
        'DataColumn38
        '
        Me.DataColumn38.ColumnName = "RCV_QTY"
        Me.DataColumn38.DataType = GetType(Decimal)
        '
        'DataColumn40
        '
        Me.DataColumn40.ColumnName = "PCODE"
        '
        'DataColumn46
        '
        Me.DataColumn46.ColumnName = "SERIAL"
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPNAME, Me.colPSIZE, Me.colPUNIT, Me.colORDER, Me.colORDER_ITEM, Me.colGCODE, Me.colPQTY, Me.colBAMT, Me.colPERCENT, Me.colITEM, Me.colORDER_QTY, Me.colPCODE, Me.colSERIAL})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colPNAME
        '
        Me.colPNAME.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPNAME.AppearanceHeader.Options.UseFont = True
        Me.colPNAME.AppearanceHeader.Options.UseTextOptions = True
        Me.colPNAME.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPNAME.Caption = "ชื่อสินค้า"
        Me.colPNAME.ColumnEdit = Me.rpTbxGPNAME
        Me.colPNAME.FieldName = "PNAME"
        Me.colPNAME.Name = "colPNAME"
        Me.colPNAME.OptionsColumn.AllowEdit = False
        Me.colPNAME.Visible = True
        Me.colPNAME.VisibleIndex = 1
        Me.colPNAME.Width = 100
        '
        'rpTbxGPNAME
        '
        Me.rpTbxGPNAME.AutoHeight = False
        Me.rpTbxGPNAME.Name = "rpTbxGPNAME"
        '
        'colPSIZE
        '
        Me.colPSIZE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPSIZE.AppearanceHeader.Options.UseFont = True
        Me.colPSIZE.AppearanceHeader.Options.UseTextOptions = True
        Me.colPSIZE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPSIZE.Caption = "ขนาด, ยี่ห้อ"
        Me.colPSIZE.FieldName = "PSIZE"
        Me.colPSIZE.Name = "colPSIZE"
        Me.colPSIZE.OptionsColumn.AllowEdit = False
        Me.colPSIZE.Visible = True
        Me.colPSIZE.VisibleIndex = 2
        Me.colPSIZE.Width = 96
        '
        'colPUNIT
        '
        Me.colPUNIT.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPUNIT.AppearanceHeader.Options.UseFont = True
        Me.colPUNIT.AppearanceHeader.Options.UseTextOptions = True
        Me.colPUNIT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPUNIT.Caption = "ช/อ"
        Me.colPUNIT.ColumnEdit = Me.rpTbxPUNIT
        Me.colPUNIT.FieldName = "PUNIT"
        Me.colPUNIT.Name = "colPUNIT"
        Me.colPUNIT.OptionsColumn.AllowEdit = False
        Me.colPUNIT.Visible = True
        Me.colPUNIT.VisibleIndex = 3
        Me.colPUNIT.Width = 41
        '
        'rpTbxPUNIT
        '
        Me.rpTbxPUNIT.AutoHeight = False
        Me.rpTbxPUNIT.Mask.EditMask = "ช|อ|ส|ก|ต|ผ|บ"
        Me.rpTbxPUNIT.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.rpTbxPUNIT.Name = "rpTbxPUNIT"
        '
        'colORDER
        '
        Me.colORDER.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colORDER.AppearanceHeader.Options.UseFont = True
        Me.colORDER.AppearanceHeader.Options.UseTextOptions = True
        Me.colORDER.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colORDER.Caption = "เลขที่ P/O"
        Me.colORDER.FieldName = "ORDER"
        Me.colORDER.Name = "colORDER"
        Me.colORDER.OptionsColumn.AllowEdit = False
        Me.colORDER.Visible = True
        Me.colORDER.VisibleIndex = 5
        '
        'colORDER_ITEM
        '
        Me.colORDER_ITEM.Caption = "ITEM"
        Me.colORDER_ITEM.FieldName = "ORDER_ITEM"
        Me.colORDER_ITEM.Name = "colORDER_ITEM"
        Me.colORDER_ITEM.OptionsColumn.AllowEdit = False
        Me.colORDER_ITEM.Visible = True
        Me.colORDER_ITEM.VisibleIndex = 6
        Me.colORDER_ITEM.Width = 48
        '
        'colGCODE
        '
        Me.colGCODE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colGCODE.AppearanceHeader.Options.UseFont = True
        Me.colGCODE.AppearanceHeader.Options.UseTextOptions = True
        Me.colGCODE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colGCODE.Caption = "รหัสผู้สั่ง"
        Me.colGCODE.ColumnEdit = Me.rpTbxGCODE
        Me.colGCODE.FieldName = "GCODE"
        Me.colGCODE.Name = "colGCODE"
        Me.colGCODE.OptionsColumn.AllowEdit = False
        Me.colGCODE.Visible = True
        Me.colGCODE.VisibleIndex = 4
        Me.colGCODE.Width = 68
        '
        'rpTbxGCODE
        '
        Me.rpTbxGCODE.AutoHeight = False
        Me.rpTbxGCODE.Name = "rpTbxGCODE"
        '
        'colPQTY
        '
        Me.colPQTY.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPQTY.AppearanceHeader.Options.UseFont = True
        Me.colPQTY.AppearanceHeader.Options.UseTextOptions = True
        Me.colPQTY.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPQTY.Caption = "จำนวนของ"
        Me.colPQTY.ColumnEdit = Me.rpTbxGQTY
        Me.colPQTY.DisplayFormat.FormatString = "n2"
        Me.colPQTY.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPQTY.FieldName = "PQTY"
        Me.colPQTY.Name = "colPQTY"
        Me.colPQTY.OptionsColumn.AllowEdit = False
        Me.colPQTY.Visible = True
        Me.colPQTY.VisibleIndex = 8
        Me.colPQTY.Width = 76
        '
        'rpTbxGQTY
        '
        Me.rpTbxGQTY.AutoHeight = False
        Me.rpTbxGQTY.Mask.EditMask = "f2"
        Me.rpTbxGQTY.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.rpTbxGQTY.Name = "rpTbxGQTY"
        '
        'colBAMT
        '
        Me.colBAMT.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colBAMT.AppearanceHeader.Options.UseFont = True
        Me.colBAMT.AppearanceHeader.Options.UseTextOptions = True
        Me.colBAMT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBAMT.Caption = "มูลค่าก่อนลด"
        Me.colBAMT.ColumnEdit = Me.rpTbxGBAMT
        Me.colBAMT.DisplayFormat.FormatString = "n2"
        Me.colBAMT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBAMT.FieldName = "BAMT"
        Me.colBAMT.Name = "colBAMT"
        Me.colBAMT.OptionsColumn.AllowEdit = False
        Me.colBAMT.Visible = True
        Me.colBAMT.VisibleIndex = 9
        Me.colBAMT.Width = 85
        '
        'rpTbxGBAMT
        '
        Me.rpTbxGBAMT.AutoHeight = False
        Me.rpTbxGBAMT.Mask.EditMask = "f2"
        Me.rpTbxGBAMT.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.rpTbxGBAMT.Name = "rpTbxGBAMT"
        '
        'colPERCENT
        '
        Me.colPERCENT.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPERCENT.AppearanceHeader.Options.UseFont = True
        Me.colPERCENT.AppearanceHeader.Options.UseTextOptions = True
        Me.colPERCENT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPERCENT.Caption = "% ลด"
        Me.colPERCENT.ColumnEdit = Me.rpTbxGPERCENT
        Me.colPERCENT.DisplayFormat.FormatString = "n2"
        Me.colPERCENT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPERCENT.FieldName = "PERCENT"
        Me.colPERCENT.Name = "colPERCENT"
        Me.colPERCENT.OptionsColumn.AllowEdit = False
        Me.colPERCENT.Visible = True
        Me.colPERCENT.VisibleIndex = 10
        Me.colPERCENT.Width = 59
        '
        'rpTbxGPERCENT
        '
        Me.rpTbxGPERCENT.AutoHeight = False
        Me.rpTbxGPERCENT.Mask.EditMask = "f2"
        Me.rpTbxGPERCENT.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.rpTbxGPERCENT.Name = "rpTbxGPERCENT"
        '
        'colITEM
        '
        Me.colITEM.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colITEM.AppearanceHeader.Options.UseFont = True
        Me.colITEM.AppearanceHeader.Options.UseTextOptions = True
        Me.colITEM.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colITEM.Caption = "ที่"
        Me.colITEM.FieldName = "ITEM"
        Me.colITEM.Name = "colITEM"
        Me.colITEM.OptionsColumn.AllowEdit = False
        Me.colITEM.Visible = True
        Me.colITEM.VisibleIndex = 0
        Me.colITEM.Width = 40
        '
        'colORDER_QTY
        '
        Me.colORDER_QTY.Caption = "จน.สั่ง"
        Me.colORDER_QTY.DisplayFormat.FormatString = "n2"
        Me.colORDER_QTY.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colORDER_QTY.FieldName = "ORDER_QTY"
        Me.colORDER_QTY.Name = "colORDER_QTY"
        Me.colORDER_QTY.OptionsColumn.AllowEdit = False
        Me.colORDER_QTY.Visible = True
        Me.colORDER_QTY.VisibleIndex = 7
        Me.colORDER_QTY.Width = 62
        '
        'colPCODE
        '
        Me.colPCODE.Caption = "รหัสแยกประเภท"
        Me.colPCODE.FieldName = "PCODE"
        Me.colPCODE.Name = "colPCODE"
        Me.colPCODE.OptionsColumn.AllowEdit = False
        Me.colPCODE.Visible = True
        Me.colPCODE.VisibleIndex = 11
        Me.colPCODE.Width = 116
        '
        'colSERIAL
        '
        Me.colSERIAL.Caption = "Serial No"
        Me.colSERIAL.FieldName = "SERIAL"
        Me.colSERIAL.Name = "colSERIAL"
        Me.colSERIAL.Visible = True
        Me.colSERIAL.VisibleIndex = 12
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.TbxGSerial)
        Me.PanelControl2.Controls.Add(Me.TextEdit20)
        Me.PanelControl2.Controls.Add(Me.LabelControl17)
        Me.PanelControl2.Controls.Add(Me.TbxUnit)
        Me.PanelControl2.Controls.Add(Me.TextEdit15)
        Me.PanelControl2.Controls.Add(Me.tbxGPNAME)
        Me.PanelControl2.Controls.Add(Me.LabelControl16)
        Me.PanelControl2.Controls.Add(Me.tbxGPSIZE)
        Me.PanelControl2.Controls.Add(Me.LabelControl15)
        Me.PanelControl2.Controls.Add(Me.TextEdit16)
        Me.PanelControl2.Controls.Add(Me.LabelControl14)
        Me.PanelControl2.Controls.Add(Me.tbxPRC)
        Me.PanelControl2.Controls.Add(Me.tbxPSIZE)
        Me.PanelControl2.Controls.Add(Me.tbxPNAME)
        Me.PanelControl2.Controls.Add(Me.TextEdit8)
        Me.PanelControl2.Controls.Add(Me.TbxPCODE)
        Me.PanelControl2.Controls.Add(Me.TextEdit7)
        Me.PanelControl2.Controls.Add(Me.TbxOrderQty)
        Me.PanelControl2.Controls.Add(Me.TextEdit2)
        Me.PanelControl2.Controls.Add(Me.TbxGOrderItem)
        Me.PanelControl2.Controls.Add(Me.TextEdit5)
        Me.PanelControl2.Controls.Add(Me.TextEdit1)
        Me.PanelControl2.Controls.Add(Me.tbxGITEM)
        Me.PanelControl2.Controls.Add(Me.BtnGUpdate)
        Me.PanelControl2.Controls.Add(Me.TbxGBqty)
        Me.PanelControl2.Controls.Add(Me.btnGDelete)
        Me.PanelControl2.Controls.Add(Me.btnGAdd)
        Me.PanelControl2.Controls.Add(Me.TextEdit9)
        Me.PanelControl2.Controls.Add(Me.TextEdit10)
        Me.PanelControl2.Controls.Add(Me.TextEdit11)
        Me.PanelControl2.Controls.Add(Me.TextEdit12)
        Me.PanelControl2.Controls.Add(Me.TextEdit13)
        Me.PanelControl2.Controls.Add(Me.TextEdit14)
        Me.PanelControl2.Controls.Add(Me.tbxGPERCENT)
        Me.PanelControl2.Controls.Add(Me.tbxGBAMT)
        Me.PanelControl2.Controls.Add(Me.tbxGPQTY)
        Me.PanelControl2.Controls.Add(Me.tbxGGCODE)
        Me.PanelControl2.Controls.Add(Me.tbxGORDER)
        Me.PanelControl2.Controls.Add(Me.tbxGPUNIT)
        Me.PanelControl2.Controls.Add(Me.GridControl1)
        Me.PanelControl2.Location = New System.Drawing.Point(3, 92)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(987, 381)
        Me.PanelControl2.TabIndex = 1
        Me.PanelControl2.Text = "PanelControl2"
        '
        'TbxGSerial
        '
        Me.TbxGSerial.EnterMoveNextControl = True
        Me.TbxGSerial.Location = New System.Drawing.Point(877, 25)
        Me.TbxGSerial.Name = "TbxGSerial"
        Me.TbxGSerial.Size = New System.Drawing.Size(106, 20)
        Me.TbxGSerial.TabIndex = 27
        '
        'TextEdit20
        '
        Me.TextEdit20.EditValue = "Serial"
        Me.TextEdit20.Enabled = False
        Me.TextEdit20.Location = New System.Drawing.Point(877, 6)
        Me.TextEdit20.Name = "TextEdit20"
        Me.TextEdit20.Properties.Appearance.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit20.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit20.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit20.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit20.Properties.Appearance.Options.UseFont = True
        Me.TextEdit20.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit20.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit20.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit20.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit20.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit20.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit20.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit20.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit20.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit20.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit20.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit20.Size = New System.Drawing.Size(106, 20)
        Me.TextEdit20.TabIndex = 13
        Me.TextEdit20.TabStop = False
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Appearance.Options.UseTextOptions = True
        Me.LabelControl17.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl17.Location = New System.Drawing.Point(654, 49)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(39, 16)
        Me.LabelControl17.TabIndex = 34
        Me.LabelControl17.Text = "ราคา :"
        '
        'TbxUnit
        '
        Me.TbxUnit.Enabled = False
        Me.TbxUnit.EnterMoveNextControl = True
        Me.TbxUnit.Location = New System.Drawing.Point(524, 49)
        Me.TbxUnit.Name = "TbxUnit"
        Me.TbxUnit.Properties.ReadOnly = True
        Me.TbxUnit.Size = New System.Drawing.Size(103, 20)
        Me.TbxUnit.TabIndex = 33
        '
        'TextEdit15
        '
        Me.TextEdit15.EditValue = "ขนาด, ยี่ห้อ"
        Me.TextEdit15.Enabled = False
        Me.TextEdit15.Location = New System.Drawing.Point(266, 6)
        Me.TextEdit15.Name = "TextEdit15"
        Me.TextEdit15.Properties.Appearance.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit15.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit15.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit15.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit15.Properties.Appearance.Options.UseFont = True
        Me.TextEdit15.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit15.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit15.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit15.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit15.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit15.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit15.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit15.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit15.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit15.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit15.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit15.Size = New System.Drawing.Size(100, 20)
        Me.TextEdit15.TabIndex = 3
        Me.TextEdit15.TabStop = False
        '
        'tbxGPNAME
        '
        Me.tbxGPNAME.EnterMoveNextControl = True
        Me.tbxGPNAME.Location = New System.Drawing.Point(161, 25)
        Me.tbxGPNAME.Name = "tbxGPNAME"
        Me.tbxGPNAME.Size = New System.Drawing.Size(106, 20)
        Me.tbxGPNAME.TabIndex = 16
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Appearance.Options.UseTextOptions = True
        Me.LabelControl16.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl16.Location = New System.Drawing.Point(474, 50)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(43, 16)
        Me.LabelControl16.TabIndex = 32
        Me.LabelControl16.Text = "หน่วย :"
        '
        'tbxGPSIZE
        '
        Me.tbxGPSIZE.EnterMoveNextControl = True
        Me.tbxGPSIZE.Location = New System.Drawing.Point(266, 25)
        Me.tbxGPSIZE.Name = "tbxGPSIZE"
        Me.tbxGPSIZE.Size = New System.Drawing.Size(100, 20)
        Me.tbxGPSIZE.TabIndex = 17
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Appearance.Options.UseTextOptions = True
        Me.LabelControl15.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl15.Location = New System.Drawing.Point(277, 50)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(77, 16)
        Me.LabelControl15.TabIndex = 30
        Me.LabelControl15.Text = "ขนาด, ยี่ห้อ :"
        '
        'TextEdit16
        '
        Me.TextEdit16.EditValue = "ชื่อสินค้า"
        Me.TextEdit16.Enabled = False
        Me.TextEdit16.Location = New System.Drawing.Point(161, 6)
        Me.TextEdit16.Name = "TextEdit16"
        Me.TextEdit16.Properties.Appearance.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit16.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit16.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit16.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit16.Properties.Appearance.Options.UseFont = True
        Me.TextEdit16.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit16.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit16.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit16.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit16.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit16.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit16.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit16.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit16.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit16.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit16.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit16.Size = New System.Drawing.Size(106, 20)
        Me.TextEdit16.TabIndex = 2
        Me.TextEdit16.TabStop = False
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Appearance.Options.UseTextOptions = True
        Me.LabelControl14.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl14.Location = New System.Drawing.Point(61, 51)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl14.TabIndex = 28
        Me.LabelControl14.Text = "ชื่อสินค้า :"
        '
        'tbxPRC
        '
        Me.tbxPRC.EnterMoveNextControl = True
        Me.tbxPRC.Location = New System.Drawing.Point(699, 48)
        Me.tbxPRC.Name = "tbxPRC"
        Me.tbxPRC.Properties.Mask.EditMask = "n2"
        Me.tbxPRC.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.tbxPRC.Properties.MaxLength = 1
        Me.tbxPRC.Properties.ReadOnly = True
        Me.tbxPRC.Size = New System.Drawing.Size(79, 20)
        Me.tbxPRC.TabIndex = 35
        Me.tbxPRC.TabStop = False
        '
        'tbxPSIZE
        '
        Me.tbxPSIZE.Enabled = False
        Me.tbxPSIZE.EnterMoveNextControl = True
        Me.tbxPSIZE.Location = New System.Drawing.Point(360, 48)
        Me.tbxPSIZE.Name = "tbxPSIZE"
        Me.tbxPSIZE.Properties.ReadOnly = True
        Me.tbxPSIZE.Size = New System.Drawing.Size(103, 20)
        Me.tbxPSIZE.TabIndex = 31
        '
        'tbxPNAME
        '
        Me.tbxPNAME.Enabled = False
        Me.tbxPNAME.EnterMoveNextControl = True
        Me.tbxPNAME.Location = New System.Drawing.Point(127, 49)
        Me.tbxPNAME.Name = "tbxPNAME"
        Me.tbxPNAME.Properties.ReadOnly = True
        Me.tbxPNAME.Size = New System.Drawing.Size(133, 20)
        Me.tbxPNAME.TabIndex = 29
        '
        'TextEdit8
        '
        Me.TextEdit8.EditValue = "รหัสแยกประเภท"
        Me.TextEdit8.Enabled = False
        Me.TextEdit8.Location = New System.Drawing.Point(56, 6)
        Me.TextEdit8.Name = "TextEdit8"
        Me.TextEdit8.Properties.Appearance.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit8.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit8.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit8.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit8.Properties.Appearance.Options.UseFont = True
        Me.TextEdit8.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit8.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit8.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit8.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit8.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit8.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit8.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit8.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit8.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit8.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit8.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit8.Size = New System.Drawing.Size(106, 20)
        Me.TextEdit8.TabIndex = 1
        Me.TextEdit8.TabStop = False
        '
        'TbxPCODE
        '
        Me.TbxPCODE.EnterMoveNextControl = True
        Me.TbxPCODE.Location = New System.Drawing.Point(56, 25)
        Me.TbxPCODE.Name = "TbxPCODE"
        Me.TbxPCODE.Properties.Mask.EditMask = "\d\d-\d{5}-\d\d"
        Me.TbxPCODE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxPCODE.Size = New System.Drawing.Size(106, 20)
        Me.TbxPCODE.TabIndex = 15
        '
        'TextEdit7
        '
        Me.TextEdit7.EditValue = "จน.สั่ง"
        Me.TextEdit7.Enabled = False
        Me.TextEdit7.Location = New System.Drawing.Point(579, 6)
        Me.TextEdit7.Name = "TextEdit7"
        Me.TextEdit7.Properties.Appearance.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit7.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit7.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit7.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit7.Properties.Appearance.Options.UseFont = True
        Me.TextEdit7.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit7.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit7.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit7.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit7.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit7.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit7.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit7.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit7.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit7.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit7.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit7.Size = New System.Drawing.Size(51, 20)
        Me.TextEdit7.TabIndex = 8
        Me.TextEdit7.TabStop = False
        '
        'TbxOrderQty
        '
        Me.TbxOrderQty.EnterMoveNextControl = True
        Me.TbxOrderQty.Location = New System.Drawing.Point(579, 25)
        Me.TbxOrderQty.Name = "TbxOrderQty"
        Me.TbxOrderQty.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxOrderQty.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxOrderQty.Properties.Mask.EditMask = "n2"
        Me.TbxOrderQty.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxOrderQty.Properties.ReadOnly = True
        Me.TbxOrderQty.Size = New System.Drawing.Size(51, 20)
        Me.TbxOrderQty.TabIndex = 22
        '
        'TextEdit2
        '
        Me.TextEdit2.EditValue = "ITEM"
        Me.TextEdit2.Enabled = False
        Me.TextEdit2.Location = New System.Drawing.Point(537, 6)
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.Properties.Appearance.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit2.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit2.Properties.Appearance.Options.UseFont = True
        Me.TextEdit2.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit2.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit2.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit2.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit2.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit2.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit2.Size = New System.Drawing.Size(43, 20)
        Me.TextEdit2.TabIndex = 7
        Me.TextEdit2.TabStop = False
        '
        'TbxGOrderItem
        '
        Me.TbxGOrderItem.EnterMoveNextControl = True
        Me.TbxGOrderItem.Location = New System.Drawing.Point(537, 25)
        Me.TbxGOrderItem.Name = "TbxGOrderItem"
        Me.TbxGOrderItem.Size = New System.Drawing.Size(43, 20)
        Me.TbxGOrderItem.TabIndex = 21
        '
        'TextEdit1
        '
        Me.TextEdit1.EditValue = "ที่"
        Me.TextEdit1.Enabled = False
        Me.TextEdit1.Location = New System.Drawing.Point(21, 6)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Silver
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit1.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit1.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit1.Size = New System.Drawing.Size(36, 20)
        Me.TextEdit1.TabIndex = 0
        '
        'tbxGITEM
        '
        Me.tbxGITEM.Enabled = False
        Me.tbxGITEM.EnterMoveNextControl = True
        Me.tbxGITEM.Location = New System.Drawing.Point(21, 25)
        Me.tbxGITEM.Name = "tbxGITEM"
        Me.tbxGITEM.Properties.Mask.EditMask = "\d+"
        Me.tbxGITEM.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.tbxGITEM.Size = New System.Drawing.Size(36, 20)
        Me.tbxGITEM.TabIndex = 14
        '
        'BtnGUpdate
        '
        Me.BtnGUpdate.Image = My.Resources.Resources.button_ok20
        Me.BtnGUpdate.Location = New System.Drawing.Point(910, 47)
        Me.BtnGUpdate.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.BtnGUpdate.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BtnGUpdate.Name = "BtnGUpdate"
        Me.BtnGUpdate.Size = New System.Drawing.Size(30, 24)
        Me.BtnGUpdate.TabIndex = 37
        '
        'btnGDelete
        '
        Me.btnGDelete.Image = My.Resources.Resources.delete_16x16
        Me.btnGDelete.Location = New System.Drawing.Point(941, 47)
        Me.btnGDelete.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.btnGDelete.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnGDelete.Name = "btnGDelete"
        Me.btnGDelete.Size = New System.Drawing.Size(30, 24)
        Me.btnGDelete.TabIndex = 38
        '
        'btnGAdd
        '
        Me.btnGAdd.Image = My.Resources.Resources.add_16x16
        Me.btnGAdd.Location = New System.Drawing.Point(879, 47)
        Me.btnGAdd.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.btnGAdd.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnGAdd.Name = "btnGAdd"
        Me.btnGAdd.Size = New System.Drawing.Size(30, 24)
        Me.btnGAdd.TabIndex = 36
        '
        'TextEdit9
        '
        Me.TextEdit9.EditValue = "% ลด"
        Me.TextEdit9.Enabled = False
        Me.TextEdit9.Location = New System.Drawing.Point(837, 6)
        Me.TextEdit9.Name = "TextEdit9"
        Me.TextEdit9.Properties.Appearance.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit9.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit9.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit9.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit9.Properties.Appearance.Options.UseFont = True
        Me.TextEdit9.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit9.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit9.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit9.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit9.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit9.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit9.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit9.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit9.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit9.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit9.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit9.Size = New System.Drawing.Size(41, 20)
        Me.TextEdit9.TabIndex = 12
        Me.TextEdit9.TabStop = False
        '
        'TextEdit10
        '
        Me.TextEdit10.EditValue = "มูลค่าก่อนลด"
        Me.TextEdit10.Enabled = False
        Me.TextEdit10.Location = New System.Drawing.Point(762, 6)
        Me.TextEdit10.Name = "TextEdit10"
        Me.TextEdit10.Properties.Appearance.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit10.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit10.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit10.Properties.Appearance.Options.UseFont = True
        Me.TextEdit10.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit10.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit10.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit10.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit10.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit10.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit10.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit10.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit10.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit10.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit10.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit10.Size = New System.Drawing.Size(76, 20)
        Me.TextEdit10.TabIndex = 11
        Me.TextEdit10.TabStop = False
        '
        'TextEdit11
        '
        Me.TextEdit11.EditValue = "จน.ของ"
        Me.TextEdit11.Enabled = False
        Me.TextEdit11.Location = New System.Drawing.Point(709, 6)
        Me.TextEdit11.Name = "TextEdit11"
        Me.TextEdit11.Properties.Appearance.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit11.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit11.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit11.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit11.Properties.Appearance.Options.UseFont = True
        Me.TextEdit11.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit11.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit11.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit11.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit11.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit11.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit11.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit11.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit11.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit11.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit11.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit11.Size = New System.Drawing.Size(54, 20)
        Me.TextEdit11.TabIndex = 10
        Me.TextEdit11.TabStop = False
        '
        'TextEdit12
        '
        Me.TextEdit12.EditValue = "รหัสผู้สั่ง"
        Me.TextEdit12.Enabled = False
        Me.TextEdit12.Location = New System.Drawing.Point(404, 6)
        Me.TextEdit12.Name = "TextEdit12"
        Me.TextEdit12.Properties.Appearance.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit12.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit12.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit12.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit12.Properties.Appearance.Options.UseFont = True
        Me.TextEdit12.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit12.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit12.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit12.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit12.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit12.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit12.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit12.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit12.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit12.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit12.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit12.Size = New System.Drawing.Size(53, 20)
        Me.TextEdit12.TabIndex = 5
        Me.TextEdit12.TabStop = False
        '
        'TextEdit13
        '
        Me.TextEdit13.EditValue = "เลขที่ P/O"
        Me.TextEdit13.Enabled = False
        Me.TextEdit13.Location = New System.Drawing.Point(456, 6)
        Me.TextEdit13.Name = "TextEdit13"
        Me.TextEdit13.Properties.Appearance.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit13.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit13.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit13.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit13.Properties.Appearance.Options.UseFont = True
        Me.TextEdit13.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit13.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit13.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit13.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit13.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit13.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit13.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit13.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit13.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit13.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit13.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit13.Size = New System.Drawing.Size(82, 20)
        Me.TextEdit13.TabIndex = 6
        Me.TextEdit13.TabStop = False
        '
        'TextEdit14
        '
        Me.TextEdit14.EditValue = "ช/อ"
        Me.TextEdit14.Enabled = False
        Me.TextEdit14.Location = New System.Drawing.Point(365, 6)
        Me.TextEdit14.Name = "TextEdit14"
        Me.TextEdit14.Properties.Appearance.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit14.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit14.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit14.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit14.Properties.Appearance.Options.UseFont = True
        Me.TextEdit14.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit14.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit14.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit14.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit14.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit14.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit14.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit14.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit14.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit14.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit14.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit14.Size = New System.Drawing.Size(40, 20)
        Me.TextEdit14.TabIndex = 4
        Me.TextEdit14.TabStop = False
        '
        'tbxGPERCENT
        '
        Me.tbxGPERCENT.EnterMoveNextControl = True
        Me.tbxGPERCENT.Location = New System.Drawing.Point(837, 25)
        Me.tbxGPERCENT.Name = "tbxGPERCENT"
        Me.tbxGPERCENT.Properties.Appearance.Options.UseTextOptions = True
        Me.tbxGPERCENT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.tbxGPERCENT.Properties.Mask.EditMask = "n2"
        Me.tbxGPERCENT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.tbxGPERCENT.Size = New System.Drawing.Size(41, 20)
        Me.tbxGPERCENT.TabIndex = 26
        '
        'tbxGBAMT
        '
        Me.tbxGBAMT.EnterMoveNextControl = True
        Me.tbxGBAMT.Location = New System.Drawing.Point(762, 25)
        Me.tbxGBAMT.Name = "tbxGBAMT"
        Me.tbxGBAMT.Properties.Appearance.Options.UseTextOptions = True
        Me.tbxGBAMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.tbxGBAMT.Properties.Mask.EditMask = "f2"
        Me.tbxGBAMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.tbxGBAMT.Size = New System.Drawing.Size(76, 20)
        Me.tbxGBAMT.TabIndex = 25
        '
        'tbxGPQTY
        '
        Me.tbxGPQTY.EnterMoveNextControl = True
        Me.tbxGPQTY.Location = New System.Drawing.Point(709, 25)
        Me.tbxGPQTY.Name = "tbxGPQTY"
        Me.tbxGPQTY.Properties.Appearance.Options.UseTextOptions = True
        Me.tbxGPQTY.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.tbxGPQTY.Properties.Mask.EditMask = "n2"
        Me.tbxGPQTY.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.tbxGPQTY.Size = New System.Drawing.Size(54, 20)
        Me.tbxGPQTY.TabIndex = 24
        '
        'tbxGGCODE
        '
        Me.tbxGGCODE.EnterMoveNextControl = True
        Me.tbxGGCODE.Location = New System.Drawing.Point(404, 25)
        Me.tbxGGCODE.Name = "tbxGGCODE"
        Me.tbxGGCODE.Properties.MaxLength = 4
        Me.tbxGGCODE.Size = New System.Drawing.Size(53, 20)
        Me.tbxGGCODE.TabIndex = 19
        '
        'tbxGORDER
        '
        Me.tbxGORDER.EnterMoveNextControl = True
        Me.tbxGORDER.Location = New System.Drawing.Point(456, 25)
        Me.tbxGORDER.Name = "tbxGORDER"
        Me.tbxGORDER.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbxGORDER.Size = New System.Drawing.Size(82, 20)
        Me.tbxGORDER.TabIndex = 20
        '
        'tbxGPUNIT
        '
        Me.tbxGPUNIT.EnterMoveNextControl = True
        Me.tbxGPUNIT.Location = New System.Drawing.Point(365, 25)
        Me.tbxGPUNIT.Name = "tbxGPUNIT"
        Me.tbxGPUNIT.Properties.Mask.EditMask = "."
        Me.tbxGPUNIT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.tbxGPUNIT.Size = New System.Drawing.Size(40, 20)
        Me.tbxGPUNIT.TabIndex = 18
        '
        'PanelControl3
        '
        Me.PanelControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl3.Controls.Add(Me.LabelControl10)
        Me.PanelControl3.Controls.Add(Me.TbxBahtAmt)
        Me.PanelControl3.Controls.Add(Me.LabelControl9)
        Me.PanelControl3.Controls.Add(Me.TbxEAmt)
        Me.PanelControl3.Location = New System.Drawing.Point(3, 558)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(972, 39)
        Me.PanelControl3.TabIndex = 1
        Me.PanelControl3.Text = "PanelControl3"
        '
        'XtraScrollableControl1
        '
        Me.XtraScrollableControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraScrollableControl1.Controls.Add(Me.PanelControl1)
        Me.XtraScrollableControl1.Controls.Add(Me.PanelControl2)
        Me.XtraScrollableControl1.Location = New System.Drawing.Point(0, 76)
        Me.XtraScrollableControl1.Name = "XtraScrollableControl1"
        Me.XtraScrollableControl1.Size = New System.Drawing.Size(993, 476)
        Me.XtraScrollableControl1.TabIndex = 14
        '
        'STP01
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(993, 647)
        Me.Controls.Add(Me.XtraScrollableControl1)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.btnCLEAR)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnCANCEL)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.btnSAVE)
        Me.Name = "STP01"
        Me.Text = "STP01 รายการรับสินค้าประจำวัน "
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.TbxOldPqty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit18.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRCVQTY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit17.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxGOldOrder.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxGOldItem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxIPNO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.tbxUPDATE_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxUSER_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.TbxTransno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxStampNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLastNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkCashFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxInvNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxInvDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRefNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCurrentDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxGBqty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBahtAmt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxEAmt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rpTbxGPNAME, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rpTbxPUNIT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rpTbxGCODE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rpTbxGQTY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rpTbxGBAMT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rpTbxGPERCENT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.TbxGSerial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit20.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUnit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit15.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxGPNAME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxGPSIZE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit16.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxPRC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxPSIZE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxPNAME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPCODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOrderQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxGOrderItem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxGITEM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit13.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit14.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxGPERCENT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxGBAMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxGPQTY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxGGCODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxGORDER.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxGPUNIT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        Me.XtraScrollableControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
