Partial Class STP04
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnCLEAR = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCANCEL = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.tbxUPDATE_DATE = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.tbxUSER_ID = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.btnSAVE = New DevExpress.XtraEditors.SimpleButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblScreenName = New DevExpress.XtraEditors.LabelControl()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxLastNo = New DevExpress.XtraEditors.TextEdit()
        Me.ChkSubmakerFlag = New DevExpress.XtraEditors.CheckEdit()
        Me.TbxGName = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxMCName = New DevExpress.XtraEditors.TextEdit()
        Me.TbxJobNo = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxEmpName = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxRefNo = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxSDate = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.DataSet1 = New System.Data.DataSet()
        Me.DataTable1 = New System.Data.DataTable()
        Me.DataColumn1 = New System.Data.DataColumn()
        Me.DataColumn2 = New System.Data.DataColumn()
        Me.DataColumn3 = New System.Data.DataColumn()
        Me.DataColumn4 = New System.Data.DataColumn()
        Me.DataColumn5 = New System.Data.DataColumn()
        Me.DataColumn6 = New System.Data.DataColumn()
        Me.DataColumn7 = New System.Data.DataColumn()
        Me.DataColumn8 = New System.Data.DataColumn()
        Me.DataColumn9 = New System.Data.DataColumn()
        Me.DataColumn19 = New System.Data.DataColumn()
        Me.DataColumn21 = New System.Data.DataColumn()
        Me.DataTable2 = New System.Data.DataTable()
        Me.DataColumn10 = New System.Data.DataColumn()
        Me.DataColumn11 = New System.Data.DataColumn()
        Me.DataColumn12 = New System.Data.DataColumn()
        Me.DataColumn13 = New System.Data.DataColumn()
        Me.DataColumn14 = New System.Data.DataColumn()
        Me.DataColumn15 = New System.Data.DataColumn()
        Me.DataColumn16 = New System.Data.DataColumn()
        Me.DataColumn17 = New System.Data.DataColumn()
        Me.DataColumn18 = New System.Data.DataColumn()
        Me.DataColumn20 = New System.Data.DataColumn()
        Me.DataColumn22 = New System.Data.DataColumn()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit9 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit10 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit11 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit12 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit13 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit14 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit15 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit16 = New DevExpress.XtraEditors.TextEdit()
        Me.TbxPPRC = New DevExpress.XtraEditors.TextEdit()
        Me.BtnGUpdate = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnGDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.tbxGRQTY = New DevExpress.XtraEditors.TextEdit()
        Me.btnGAdd = New DevExpress.XtraEditors.SimpleButton()
        Me.tbxGACODE = New DevExpress.XtraEditors.TextEdit()
        Me.tbxGQTY = New DevExpress.XtraEditors.TextEdit()
        Me.tbxGREMAIN = New DevExpress.XtraEditors.TextEdit()
        Me.tbxGPSIZE = New DevExpress.XtraEditors.TextEdit()
        Me.tbxGPNAME = New DevExpress.XtraEditors.TextEdit()
        Me.tbxGPCODE = New DevExpress.XtraEditors.TextEdit()
        Me.tbxGOBJECT_NO = New DevExpress.XtraEditors.TextEdit()
        Me.tbxGITEM = New DevExpress.XtraEditors.TextEdit()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colITEM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOBJ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPCODE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPNAME = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPSIZE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colREMAIN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQTY = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colACODE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.TbxEmpCode = New EVREREX.textboxSearchPFRF()
        Me.TbxMCCode = New EVREREX.textboxSearchPFRF()
        Me.TbxGCode = New EVREREX.textboxSearchPFRF()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.tbxUPDATE_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxUSER_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLastNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkSubmakerFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxGName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMCName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxJobNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxEmpName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRefNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit14.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit15.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit16.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPPRC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxGRQTY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxGACODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxGQTY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxGREMAIN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxGPSIZE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxGPNAME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxGPCODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxGOBJECT_NO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxGITEM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCLEAR
        '
        Me.btnCLEAR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCLEAR.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnCLEAR.Appearance.Options.UseFont = True
        Me.btnCLEAR.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnCLEAR.Image = My.Resources.Resources.refresh_32
        Me.btnCLEAR.Location = New System.Drawing.Point(862, 690)
        Me.btnCLEAR.Name = "btnCLEAR"
        Me.btnCLEAR.Size = New System.Drawing.Size(107, 42)
        Me.btnCLEAR.TabIndex = 4
        Me.btnCLEAR.Text = "Clear"
        '
        'btnCANCEL
        '
        Me.btnCANCEL.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCANCEL.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnCANCEL.Appearance.Options.UseFont = True
        Me.btnCANCEL.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnCANCEL.Image = My.Resources.Resources.Critical32
        Me.btnCANCEL.Location = New System.Drawing.Point(3, 690)
        Me.btnCANCEL.Name = "btnCANCEL"
        Me.btnCANCEL.Size = New System.Drawing.Size(106, 42)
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
        Me.GroupControl1.Location = New System.Drawing.Point(115, 690)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(629, 42)
        Me.GroupControl1.TabIndex = 2
        Me.GroupControl1.Text = "GroupControl1"
        '
        'tbxUPDATE_DATE
        '
        Me.tbxUPDATE_DATE.Enabled = False
        Me.tbxUPDATE_DATE.EnterMoveNextControl = True
        Me.tbxUPDATE_DATE.Location = New System.Drawing.Point(317, 10)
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
        Me.LabelControl7.Location = New System.Drawing.Point(230, 13)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(81, 16)
        Me.LabelControl7.TabIndex = 2
        Me.LabelControl7.Text = "Updated at :"
        '
        'tbxUSER_ID
        '
        Me.tbxUSER_ID.Enabled = False
        Me.tbxUSER_ID.EnterMoveNextControl = True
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
        Me.btnSAVE.Location = New System.Drawing.Point(750, 690)
        Me.btnSAVE.Name = "btnSAVE"
        Me.btnSAVE.Size = New System.Drawing.Size(106, 42)
        Me.btnSAVE.TabIndex = 3
        Me.btnSAVE.Text = "Save"
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.header_bg
        Me.Panel1.Controls.Add(Me.lblScreenName)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(971, 70)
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
        Me.lblScreenName.Size = New System.Drawing.Size(437, 41)
        Me.lblScreenName.TabIndex = 0
        Me.lblScreenName.Text = "STP04 รายการเบิกของใช้ทั่วไปจากการสั่งซื้อ"
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = My.Resources.Resources.header_logo
        Me.PictureBox1.Location = New System.Drawing.Point(901, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseTextOptions = True
        Me.LabelControl13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl13.Location = New System.Drawing.Point(517, 37)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(140, 16)
        Me.LabelControl13.TabIndex = 5
        Me.LabelControl13.Text = "เลขที่ใบเบิกครั้งหลังสุด :"
        '
        'TbxLastNo
        '
        Me.TbxLastNo.Enabled = False
        Me.TbxLastNo.EnterMoveNextControl = True
        Me.TbxLastNo.Location = New System.Drawing.Point(663, 31)
        Me.TbxLastNo.Name = "TbxLastNo"
        Me.TbxLastNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxLastNo.Properties.Appearance.Options.UseFont = True
        Me.TbxLastNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxLastNo.Size = New System.Drawing.Size(95, 24)
        Me.TbxLastNo.TabIndex = 6
        Me.TbxLastNo.TabStop = False
        '
        'ChkSubmakerFlag
        '
        Me.ChkSubmakerFlag.Location = New System.Drawing.Point(153, 173)
        Me.ChkSubmakerFlag.Name = "ChkSubmakerFlag"
        Me.ChkSubmakerFlag.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkSubmakerFlag.Properties.Appearance.Options.UseFont = True
        Me.ChkSubmakerFlag.Properties.Caption = "ใช่"
        Me.ChkSubmakerFlag.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        Me.ChkSubmakerFlag.Size = New System.Drawing.Size(137, 21)
        Me.ChkSubmakerFlag.TabIndex = 19
        '
        'TbxGName
        '
        Me.TbxGName.Enabled = False
        Me.TbxGName.EnterMoveNextControl = True
        Me.TbxGName.Location = New System.Drawing.Point(256, 143)
        Me.TbxGName.Name = "TbxGName"
        Me.TbxGName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxGName.Properties.Appearance.Options.UseFont = True
        Me.TbxGName.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxGName.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TbxGName.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TbxGName.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TbxGName.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxGName.Size = New System.Drawing.Size(502, 24)
        Me.TbxGName.TabIndex = 17
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseTextOptions = True
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl8.Location = New System.Drawing.Point(83, 147)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(66, 16)
        Me.LabelControl8.TabIndex = 15
        Me.LabelControl8.Text = "หน่วยงาน :"
        '
        'TbxMCName
        '
        Me.TbxMCName.Enabled = False
        Me.TbxMCName.EnterMoveNextControl = True
        Me.TbxMCName.Location = New System.Drawing.Point(256, 87)
        Me.TbxMCName.Name = "TbxMCName"
        Me.TbxMCName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxMCName.Properties.Appearance.Options.UseFont = True
        Me.TbxMCName.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxMCName.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TbxMCName.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TbxMCName.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TbxMCName.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxMCName.Size = New System.Drawing.Size(502, 24)
        Me.TbxMCName.TabIndex = 12
        '
        'TbxJobNo
        '
        Me.TbxJobNo.EnterMoveNextControl = True
        Me.TbxJobNo.Location = New System.Drawing.Point(155, 115)
        Me.TbxJobNo.Name = "TbxJobNo"
        Me.TbxJobNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxJobNo.Properties.Appearance.Options.UseFont = True
        Me.TbxJobNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxJobNo.Size = New System.Drawing.Size(95, 24)
        Me.TbxJobNo.TabIndex = 14
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseTextOptions = True
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl5.Location = New System.Drawing.Point(32, 119)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(117, 16)
        Me.LabelControl5.TabIndex = 13
        Me.LabelControl5.Text = "ตามเลขที่ใบสั่งงาน :"
        '
        'TbxEmpName
        '
        Me.TbxEmpName.Enabled = False
        Me.TbxEmpName.EnterMoveNextControl = True
        Me.TbxEmpName.Location = New System.Drawing.Point(256, 59)
        Me.TbxEmpName.Name = "TbxEmpName"
        Me.TbxEmpName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxEmpName.Properties.Appearance.Options.UseFont = True
        Me.TbxEmpName.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxEmpName.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TbxEmpName.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TbxEmpName.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TbxEmpName.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxEmpName.Size = New System.Drawing.Size(502, 24)
        Me.TbxEmpName.TabIndex = 9
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.Location = New System.Drawing.Point(77, 91)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl4.TabIndex = 10
        Me.LabelControl4.Text = "เบิกไปใช้ที่ :"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.Location = New System.Drawing.Point(109, 63)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(40, 16)
        Me.LabelControl3.TabIndex = 7
        Me.LabelControl3.Text = "ผู้เบิก :"
        '
        'TbxRefNo
        '
        Me.TbxRefNo.EnterMoveNextControl = True
        Me.TbxRefNo.Location = New System.Drawing.Point(155, 31)
        Me.TbxRefNo.Name = "TbxRefNo"
        Me.TbxRefNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxRefNo.Properties.Appearance.Options.UseFont = True
        Me.TbxRefNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxRefNo.Properties.Mask.EditMask = "[A-Z0-9][0-9]{6,7}"
        Me.TbxRefNo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxRefNo.Size = New System.Drawing.Size(95, 24)
        Me.TbxRefNo.TabIndex = 3
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.Location = New System.Drawing.Point(73, 36)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(76, 16)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "เลขที่ใบเบิก :"
        '
        'TbxSDate
        '
        Me.TbxSDate.EnterMoveNextControl = True
        Me.TbxSDate.Location = New System.Drawing.Point(155, 3)
        Me.TbxSDate.Name = "TbxSDate"
        Me.TbxSDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxSDate.Properties.Appearance.Options.UseFont = True
        Me.TbxSDate.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxSDate.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Strong
        Me.TbxSDate.Properties.Mask.EditMask = "([012]?[1-9]|[123]0|31)/(0?[1-9]|1[012])/([123][0-9])?[0-9][0-9]"
        Me.TbxSDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxSDate.Properties.ValidateOnEnterKey = True
        Me.TbxSDate.Size = New System.Drawing.Size(95, 24)
        Me.TbxSDate.TabIndex = 1
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.Location = New System.Drawing.Point(78, 7)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(71, 16)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "ประจำวันที่ :"
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1, Me.DataTable2})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn19, Me.DataColumn21})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "ITEM"
        Me.DataColumn1.DataType = GetType(Integer)
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "OBJECT_NO"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "PCODE"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "PNAME"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "PSIZE"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "REMAIN_QTY"
        Me.DataColumn6.DataType = GetType(Decimal)
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "ISSUE_QTY"
        Me.DataColumn7.DataType = GetType(Decimal)
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "ISSUE_ACODE"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "RQTY"
        Me.DataColumn9.DataType = GetType(Decimal)
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "PPRC"
        Me.DataColumn19.DataType = GetType(Decimal)
        '
        'DataColumn21
        '
        Me.DataColumn21.ColumnName = "RECORD_NO"
        Me.DataColumn21.DataType = GetType(Integer)
        '
        'DataTable2
        '
        Me.DataTable2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn20, Me.DataColumn22})
        Me.DataTable2.TableName = "Table2"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "ITEM"
        Me.DataColumn10.DataType = GetType(Integer)
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "OBJECT_NO"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "PCODE"
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "PNAME"
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "PSIZE"
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "REMAIN_QTY"
        Me.DataColumn15.DataType = GetType(Decimal)
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "ISSUE_QTY"
        Me.DataColumn16.DataType = GetType(Decimal)
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "ISSUE_ACODE"
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "RQTY"
        Me.DataColumn18.DataType = GetType(Decimal)
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "PPRC"
        Me.DataColumn20.DataType = GetType(Decimal)
        '
        'DataColumn22
        '
        Me.DataColumn22.ColumnName = "RECORD_NO"
        Me.DataColumn22.DataType = GetType(Integer)
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainerControl1.Horizontal = False
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 76)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.TbxGCode)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.TbxMCCode)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.TbxEmpCode)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl12)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl9)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl1)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl13)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.TbxLastNo)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.TbxSDate)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl2)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.ChkSubmakerFlag)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.TbxRefNo)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.TbxGName)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl3)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl8)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl4)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.TbxMCName)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.TbxJobNo)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.TbxEmpName)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl5)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.TextEdit1)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.TextEdit9)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.TextEdit10)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.TextEdit11)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.TextEdit12)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.TextEdit13)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.TextEdit14)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.TextEdit15)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.TextEdit16)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.TbxPPRC)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.BtnGUpdate)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.BtnGDelete)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.tbxGRQTY)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.btnGAdd)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.tbxGACODE)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.tbxGQTY)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.tbxGREMAIN)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.tbxGPSIZE)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.tbxGPNAME)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.tbxGPCODE)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.tbxGOBJECT_NO)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.tbxGITEM)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GridControl1)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(971, 608)
        Me.SplitContainerControl1.SplitterPosition = 204
        Me.SplitContainerControl1.TabIndex = 1
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseTextOptions = True
        Me.LabelControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl12.Location = New System.Drawing.Point(256, 36)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(255, 16)
        Me.LabelControl12.TabIndex = 4
        Me.LabelControl12.Text = "[MMDDNNN -ถ้ากรอกใหม่เว้นว่างที่ช่องเลขที่รับ]"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseTextOptions = True
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl9.Location = New System.Drawing.Point(50, 176)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(MAXITEM, 16)
        Me.LabelControl9.TabIndex = 18
        Me.LabelControl9.Text = "รับเหมามาเบิก? :"
        '
        'TextEdit1
        '
        Me.TextEdit1.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextEdit1.EditValue = "RQTY"
        Me.TextEdit1.Enabled = False
        Me.TextEdit1.Location = New System.Drawing.Point(787, 10)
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
        Me.TextEdit1.Size = New System.Drawing.Size(64, 20)
        Me.TextEdit1.TabIndex = 8
        Me.TextEdit1.TabStop = False
        Me.TextEdit1.Visible = False
        '
        'TextEdit9
        '
        Me.TextEdit9.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextEdit9.EditValue = "รหัสบัญชี"
        Me.TextEdit9.Enabled = False
        Me.TextEdit9.Location = New System.Drawing.Point(714, 10)
        Me.TextEdit9.Name = "TextEdit9"
        Me.TextEdit9.Properties.Appearance.BackColor = System.Drawing.Color.Silver
        Me.TextEdit9.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit9.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit9.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit9.Properties.Appearance.Options.UseFont = True
        Me.TextEdit9.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit9.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit9.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit9.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit9.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit9.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit9.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit9.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit9.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit9.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit9.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit9.Size = New System.Drawing.Size(74, 20)
        Me.TextEdit9.TabIndex = 7
        Me.TextEdit9.TabStop = False
        '
        'TextEdit10
        '
        Me.TextEdit10.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextEdit10.EditValue = "จำนวนเบิก"
        Me.TextEdit10.Enabled = False
        Me.TextEdit10.Location = New System.Drawing.Point(647, 10)
        Me.TextEdit10.Name = "TextEdit10"
        Me.TextEdit10.Properties.Appearance.BackColor = System.Drawing.Color.Silver
        Me.TextEdit10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit10.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit10.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit10.Properties.Appearance.Options.UseFont = True
        Me.TextEdit10.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit10.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit10.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit10.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit10.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit10.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit10.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit10.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit10.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit10.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit10.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit10.Size = New System.Drawing.Size(68, 20)
        Me.TextEdit10.TabIndex = 6
        Me.TextEdit10.TabStop = False
        '
        'TextEdit11
        '
        Me.TextEdit11.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextEdit11.EditValue = "จำนวนคงเหลือ"
        Me.TextEdit11.Enabled = False
        Me.TextEdit11.Location = New System.Drawing.Point(568, 10)
        Me.TextEdit11.Name = "TextEdit11"
        Me.TextEdit11.Properties.Appearance.BackColor = System.Drawing.Color.Silver
        Me.TextEdit11.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit11.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit11.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit11.Properties.Appearance.Options.UseFont = True
        Me.TextEdit11.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit11.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit11.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit11.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit11.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit11.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit11.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit11.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit11.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit11.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit11.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit11.Size = New System.Drawing.Size(80, 20)
        Me.TextEdit11.TabIndex = 5
        Me.TextEdit11.TabStop = False
        '
        'TextEdit12
        '
        Me.TextEdit12.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextEdit12.EditValue = "ขนาด, ยี่ห้อ"
        Me.TextEdit12.Enabled = False
        Me.TextEdit12.Location = New System.Drawing.Point(434, 10)
        Me.TextEdit12.Name = "TextEdit12"
        Me.TextEdit12.Properties.Appearance.BackColor = System.Drawing.Color.Silver
        Me.TextEdit12.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit12.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit12.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit12.Properties.Appearance.Options.UseFont = True
        Me.TextEdit12.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit12.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit12.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit12.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit12.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit12.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit12.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit12.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit12.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit12.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit12.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit12.Size = New System.Drawing.Size(135, 20)
        Me.TextEdit12.TabIndex = 4
        Me.TextEdit12.TabStop = False
        '
        'TextEdit13
        '
        Me.TextEdit13.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextEdit13.EditValue = "รายการสินค้า"
        Me.TextEdit13.Enabled = False
        Me.TextEdit13.Location = New System.Drawing.Point(312, 10)
        Me.TextEdit13.Name = "TextEdit13"
        Me.TextEdit13.Properties.Appearance.BackColor = System.Drawing.Color.Silver
        Me.TextEdit13.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit13.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit13.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit13.Properties.Appearance.Options.UseFont = True
        Me.TextEdit13.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit13.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit13.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit13.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit13.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit13.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit13.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit13.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit13.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit13.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit13.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit13.Size = New System.Drawing.Size(123, 20)
        Me.TextEdit13.TabIndex = 3
        Me.TextEdit13.TabStop = False
        '
        'TextEdit14
        '
        Me.TextEdit14.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextEdit14.EditValue = "รหัสสินค้าแยกประเภท"
        Me.TextEdit14.Enabled = False
        Me.TextEdit14.Location = New System.Drawing.Point(192, 10)
        Me.TextEdit14.Name = "TextEdit14"
        Me.TextEdit14.Properties.Appearance.BackColor = System.Drawing.Color.Silver
        Me.TextEdit14.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit14.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit14.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit14.Properties.Appearance.Options.UseFont = True
        Me.TextEdit14.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit14.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit14.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit14.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit14.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit14.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit14.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit14.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit14.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit14.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit14.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit14.Size = New System.Drawing.Size(121, 20)
        Me.TextEdit14.TabIndex = 2
        Me.TextEdit14.TabStop = False
        '
        'TextEdit15
        '
        Me.TextEdit15.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextEdit15.EditValue = "เลขที่วัสดุ"
        Me.TextEdit15.Enabled = False
        Me.TextEdit15.Location = New System.Drawing.Point(76, 10)
        Me.TextEdit15.Name = "TextEdit15"
        Me.TextEdit15.Properties.Appearance.BackColor = System.Drawing.Color.Silver
        Me.TextEdit15.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit15.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit15.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit15.Properties.Appearance.Options.UseFont = True
        Me.TextEdit15.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit15.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit15.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit15.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit15.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit15.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit15.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit15.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit15.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit15.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit15.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit15.Size = New System.Drawing.Size(117, 20)
        Me.TextEdit15.TabIndex = 1
        Me.TextEdit15.TabStop = False
        '
        'TextEdit16
        '
        Me.TextEdit16.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextEdit16.EditValue = "ลำดับที่"
        Me.TextEdit16.Enabled = False
        Me.TextEdit16.Location = New System.Drawing.Point(18, 10)
        Me.TextEdit16.Name = "TextEdit16"
        Me.TextEdit16.Properties.Appearance.BackColor = System.Drawing.Color.Silver
        Me.TextEdit16.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit16.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit16.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit16.Properties.Appearance.Options.UseFont = True
        Me.TextEdit16.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit16.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit16.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit16.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit16.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit16.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit16.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit16.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit16.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit16.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit16.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit16.Size = New System.Drawing.Size(59, 20)
        Me.TextEdit16.TabIndex = 0
        Me.TextEdit16.TabStop = False
        '
        'TbxPPRC
        '
        Me.TbxPPRC.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TbxPPRC.Enabled = False
        Me.TbxPPRC.EnterMoveNextControl = True
        Me.TbxPPRC.Location = New System.Drawing.Point(894, -1)
        Me.TbxPPRC.Name = "TbxPPRC"
        Me.TbxPPRC.Size = New System.Drawing.Size(64, 20)
        Me.TbxPPRC.TabIndex = 24
        Me.TbxPPRC.TabStop = False
        Me.TbxPPRC.Visible = False
        '
        'BtnGUpdate
        '
        Me.BtnGUpdate.Image = My.Resources.Resources.button_ok20
        Me.BtnGUpdate.Location = New System.Drawing.Point(897, 25)
        Me.BtnGUpdate.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.BtnGUpdate.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BtnGUpdate.Name = "BtnGUpdate"
        Me.BtnGUpdate.Size = New System.Drawing.Size(30, 24)
        Me.BtnGUpdate.TabIndex = 19
        '
        'BtnGDelete
        '
        Me.BtnGDelete.Image = My.Resources.Resources.delete_16x16
        Me.BtnGDelete.Location = New System.Drawing.Point(928, 25)
        Me.BtnGDelete.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.BtnGDelete.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BtnGDelete.Name = "BtnGDelete"
        Me.BtnGDelete.Size = New System.Drawing.Size(30, 24)
        Me.BtnGDelete.TabIndex = 20
        '
        'tbxGRQTY
        '
        Me.tbxGRQTY.Enabled = False
        Me.tbxGRQTY.EnterMoveNextControl = True
        Me.tbxGRQTY.Location = New System.Drawing.Point(787, 29)
        Me.tbxGRQTY.Name = "tbxGRQTY"
        Me.tbxGRQTY.Properties.Mask.EditMask = "n"
        Me.tbxGRQTY.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.tbxGRQTY.Size = New System.Drawing.Size(64, 20)
        Me.tbxGRQTY.TabIndex = 17
        Me.tbxGRQTY.TabStop = False
        Me.tbxGRQTY.Visible = False
        '
        'btnGAdd
        '
        Me.btnGAdd.Image = My.Resources.Resources.add_16x16
        Me.btnGAdd.Location = New System.Drawing.Point(866, 25)
        Me.btnGAdd.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.btnGAdd.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnGAdd.Name = "btnGAdd"
        Me.btnGAdd.Size = New System.Drawing.Size(30, 24)
        Me.btnGAdd.TabIndex = 18
        '
        'tbxGACODE
        '
        Me.tbxGACODE.EnterMoveNextControl = True
        Me.tbxGACODE.Location = New System.Drawing.Point(714, 29)
        Me.tbxGACODE.Name = "tbxGACODE"
        Me.tbxGACODE.Properties.ReadOnly = True
        Me.tbxGACODE.Size = New System.Drawing.Size(74, 20)
        Me.tbxGACODE.TabIndex = 16
        '
        'tbxGQTY
        '
        Me.tbxGQTY.EnterMoveNextControl = True
        Me.tbxGQTY.Location = New System.Drawing.Point(647, 29)
        Me.tbxGQTY.Name = "tbxGQTY"
        Me.tbxGQTY.Properties.Mask.EditMask = "n2"
        Me.tbxGQTY.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.tbxGQTY.Size = New System.Drawing.Size(68, 20)
        Me.tbxGQTY.TabIndex = 15
        '
        'tbxGREMAIN
        '
        Me.tbxGREMAIN.EnterMoveNextControl = True
        Me.tbxGREMAIN.Location = New System.Drawing.Point(568, 29)
        Me.tbxGREMAIN.Name = "tbxGREMAIN"
        Me.tbxGREMAIN.Properties.Mask.EditMask = "n2"
        Me.tbxGREMAIN.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.tbxGREMAIN.Properties.ReadOnly = True
        Me.tbxGREMAIN.Size = New System.Drawing.Size(80, 20)
        Me.tbxGREMAIN.TabIndex = 14
        '
        'tbxGPSIZE
        '
        Me.tbxGPSIZE.EnterMoveNextControl = True
        Me.tbxGPSIZE.Location = New System.Drawing.Point(434, 29)
        Me.tbxGPSIZE.Name = "tbxGPSIZE"
        Me.tbxGPSIZE.Properties.ReadOnly = True
        Me.tbxGPSIZE.Size = New System.Drawing.Size(135, 20)
        Me.tbxGPSIZE.TabIndex = 13
        '
        'tbxGPNAME
        '
        Me.tbxGPNAME.EnterMoveNextControl = True
        Me.tbxGPNAME.Location = New System.Drawing.Point(312, 29)
        Me.tbxGPNAME.Name = "tbxGPNAME"
        Me.tbxGPNAME.Properties.ReadOnly = True
        Me.tbxGPNAME.Size = New System.Drawing.Size(123, 20)
        Me.tbxGPNAME.TabIndex = 12
        '
        'tbxGPCODE
        '
        Me.tbxGPCODE.EnterMoveNextControl = True
        Me.tbxGPCODE.Location = New System.Drawing.Point(192, 29)
        Me.tbxGPCODE.Name = "tbxGPCODE"
        Me.tbxGPCODE.Properties.ReadOnly = True
        Me.tbxGPCODE.Size = New System.Drawing.Size(121, 20)
        Me.tbxGPCODE.TabIndex = 11
        '
        'tbxGOBJECT_NO
        '
        Me.tbxGOBJECT_NO.EnterMoveNextControl = True
        Me.tbxGOBJECT_NO.Location = New System.Drawing.Point(76, 29)
        Me.tbxGOBJECT_NO.Name = "tbxGOBJECT_NO"
        Me.tbxGOBJECT_NO.Size = New System.Drawing.Size(117, 20)
        Me.tbxGOBJECT_NO.TabIndex = 10
        '
        'tbxGITEM
        '
        Me.tbxGITEM.Enabled = False
        Me.tbxGITEM.EnterMoveNextControl = True
        Me.tbxGITEM.Location = New System.Drawing.Point(18, 29)
        Me.tbxGITEM.Name = "tbxGITEM"
        Me.tbxGITEM.Properties.Mask.EditMask = "\d+"
        Me.tbxGITEM.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.tbxGITEM.Size = New System.Drawing.Size(59, 20)
        Me.tbxGITEM.TabIndex = 9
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
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(0, 55)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(966, 338)
        Me.GridControl1.TabIndex = 21
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colITEM, Me.colOBJ, Me.colPCODE, Me.colPNAME, Me.colPSIZE, Me.colREMAIN, Me.colQTY, Me.colACODE})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colITEM
        '
        Me.colITEM.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colITEM.AppearanceHeader.Options.UseFont = True
        Me.colITEM.AppearanceHeader.Options.UseTextOptions = True
        Me.colITEM.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colITEM.Caption = "ลำดับที่"
        Me.colITEM.FieldName = "ITEM"
        Me.colITEM.Name = "colITEM"
        Me.colITEM.OptionsColumn.AllowEdit = False
        Me.colITEM.Visible = True
        Me.colITEM.VisibleIndex = 0
        Me.colITEM.Width = 58
        '
        'colOBJ
        '
        Me.colOBJ.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colOBJ.AppearanceHeader.Options.UseFont = True
        Me.colOBJ.AppearanceHeader.Options.UseTextOptions = True
        Me.colOBJ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOBJ.Caption = "เลขที่วัสดุ"
        Me.colOBJ.FieldName = "OBJECT_NO"
        Me.colOBJ.Name = "colOBJ"
        Me.colOBJ.OptionsColumn.AllowEdit = False
        Me.colOBJ.Visible = True
        Me.colOBJ.VisibleIndex = 1
        Me.colOBJ.Width = 115
        '
        'colPCODE
        '
        Me.colPCODE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colPCODE.AppearanceHeader.Options.UseFont = True
        Me.colPCODE.AppearanceHeader.Options.UseTextOptions = True
        Me.colPCODE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPCODE.Caption = "รหัสสินค้าแยกประเภท"
        Me.colPCODE.FieldName = "PCODE"
        Me.colPCODE.Name = "colPCODE"
        Me.colPCODE.OptionsColumn.AllowEdit = False
        Me.colPCODE.Visible = True
        Me.colPCODE.VisibleIndex = 2
        Me.colPCODE.Width = 139
        '
        'colPNAME
        '
        Me.colPNAME.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colPNAME.AppearanceHeader.Options.UseFont = True
        Me.colPNAME.AppearanceHeader.Options.UseTextOptions = True
        Me.colPNAME.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPNAME.Caption = "รายการสินค้า"
        Me.colPNAME.FieldName = "PNAME"
        Me.colPNAME.Name = "colPNAME"
        Me.colPNAME.OptionsColumn.AllowEdit = False
        Me.colPNAME.Visible = True
        Me.colPNAME.VisibleIndex = 3
        Me.colPNAME.Width = 117
        '
        'colPSIZE
        '
        Me.colPSIZE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colPSIZE.AppearanceHeader.Options.UseFont = True
        Me.colPSIZE.AppearanceHeader.Options.UseTextOptions = True
        Me.colPSIZE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPSIZE.Caption = "ขนาด, ยี่ห้อ"
        Me.colPSIZE.FieldName = "PSIZE"
        Me.colPSIZE.Name = "colPSIZE"
        Me.colPSIZE.OptionsColumn.AllowEdit = False
        Me.colPSIZE.Visible = True
        Me.colPSIZE.VisibleIndex = 4
        Me.colPSIZE.Width = 130
        '
        'colREMAIN
        '
        Me.colREMAIN.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colREMAIN.AppearanceHeader.Options.UseFont = True
        Me.colREMAIN.AppearanceHeader.Options.UseTextOptions = True
        Me.colREMAIN.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colREMAIN.Caption = "จำนวนคงเหลือ"
        Me.colREMAIN.DisplayFormat.FormatString = "n2"
        Me.colREMAIN.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colREMAIN.FieldName = "REMAIN_QTY"
        Me.colREMAIN.Name = "colREMAIN"
        Me.colREMAIN.OptionsColumn.AllowEdit = False
        Me.colREMAIN.Visible = True
        Me.colREMAIN.VisibleIndex = 5
        Me.colREMAIN.Width = 101
        '
        'colQTY
        '
        Me.colQTY.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colQTY.AppearanceHeader.Options.UseFont = True
        Me.colQTY.AppearanceHeader.Options.UseTextOptions = True
        Me.colQTY.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colQTY.Caption = "จำนวนเบิก"
        Me.colQTY.DisplayFormat.FormatString = "n2"
        Me.colQTY.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colQTY.FieldName = "ISSUE_QTY"
        Me.colQTY.Name = "colQTY"
        Me.colQTY.OptionsColumn.AllowEdit = False
        Me.colQTY.Visible = True
        Me.colQTY.VisibleIndex = 6
        '
        'colACODE
        '
        Me.colACODE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colACODE.AppearanceHeader.Options.UseFont = True
        Me.colACODE.AppearanceHeader.Options.UseTextOptions = True
        Me.colACODE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colACODE.Caption = "รหัสบัญชี"
        Me.colACODE.FieldName = "ISSUE_ACODE"
        Me.colACODE.Name = "colACODE"
        Me.colACODE.OptionsColumn.AllowEdit = False
        Me.colACODE.Visible = True
        Me.colACODE.VisibleIndex = 7
        Me.colACODE.Width = 96
        '
        'TbxEmpCode
        '
        Me.TbxEmpCode.Location = New System.Drawing.Point(155, 61)
        Me.TbxEmpCode.Name = "TbxEmpCode"
        Me.TbxEmpCode.Size = New System.Drawing.Size(95, 22)
        Me.TbxEmpCode.TabIndex = 8
        '
        'TbxMCCode
        '
        Me.TbxMCCode.Location = New System.Drawing.Point(155, 87)
        Me.TbxMCCode.Name = "TbxMCCode"
        Me.TbxMCCode.Size = New System.Drawing.Size(95, 22)
        Me.TbxMCCode.TabIndex = 11
        '
        'TbxGCode
        '
        Me.TbxGCode.Location = New System.Drawing.Point(155, 145)
        Me.TbxGCode.Name = "TbxGCode"
        Me.TbxGCode.Size = New System.Drawing.Size(95, 22)
        Me.TbxGCode.TabIndex = 16
        '
        'STP04
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(971, 734)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.btnCLEAR)
        Me.Controls.Add(Me.btnCANCEL)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.btnSAVE)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "STP04"
        Me.Text = "STP04 รายการเบิกของใช้ทั่วไปจากการสั่งซื้อ"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.tbxUPDATE_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxUSER_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLastNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkSubmakerFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxGName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMCName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxJobNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxEmpName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRefNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit13.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit14.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit15.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit16.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPPRC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxGRQTY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxGACODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxGQTY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxGREMAIN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxGPSIZE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxGPNAME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxGPCODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxGOBJECT_NO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxGITEM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
 
End Class
