Partial Class STD17
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblScreenName = New DevExpress.XtraEditors.LabelControl()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.TextEdit36 = New DevExpress.XtraEditors.TextEdit()
        Me.TbxEOY_PRC = New DevExpress.XtraEditors.TextEdit()
        Me.TbxEOY_QTY = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit35 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit34 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit31 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit32 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit33 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit25 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit26 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit30 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit23 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit24 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit21 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit22 = New DevExpress.XtraEditors.TextEdit()
        Me.TbxDEC_PRC = New DevExpress.XtraEditors.TextEdit()
        Me.TbxOCT_PRC = New DevExpress.XtraEditors.TextEdit()
        Me.TbxAUG_PRC = New DevExpress.XtraEditors.TextEdit()
        Me.TbxJUN_PRC = New DevExpress.XtraEditors.TextEdit()
        Me.TbxAPR_PRC = New DevExpress.XtraEditors.TextEdit()
        Me.TbxFEB_PRC = New DevExpress.XtraEditors.TextEdit()
        Me.TbxDEC_QTY = New DevExpress.XtraEditors.TextEdit()
        Me.TbxOCT_QTY = New DevExpress.XtraEditors.TextEdit()
        Me.TbxAUG_QTY = New DevExpress.XtraEditors.TextEdit()
        Me.TbxJUN_QTY = New DevExpress.XtraEditors.TextEdit()
        Me.TbxAPR_QTY = New DevExpress.XtraEditors.TextEdit()
        Me.TbxFEB_QTY = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit27 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit28 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit29 = New DevExpress.XtraEditors.TextEdit()
        Me.TbxNOV_PRC = New DevExpress.XtraEditors.TextEdit()
        Me.TbxSEP_PRC = New DevExpress.XtraEditors.TextEdit()
        Me.TbxJUL_PRC = New DevExpress.XtraEditors.TextEdit()
        Me.TbxMAY_PRC = New DevExpress.XtraEditors.TextEdit()
        Me.TbxMAR_PRC = New DevExpress.XtraEditors.TextEdit()
        Me.TbxJAN_PRC = New DevExpress.XtraEditors.TextEdit()
        Me.TbxNOV_QTY = New DevExpress.XtraEditors.TextEdit()
        Me.TbxSEP_QTY = New DevExpress.XtraEditors.TextEdit()
        Me.TbxJUL_QTY = New DevExpress.XtraEditors.TextEdit()
        Me.TbxMAY_QTY = New DevExpress.XtraEditors.TextEdit()
        Me.TbxMAR_QTY = New DevExpress.XtraEditors.TextEdit()
        Me.TbxJAN_QTY = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit18 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit17 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit16 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.TbxPCODE = New EVREREX.textboxSearchPFRF()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxSTD_PRC = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxORDER_QTY = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxREORDER = New DevExpress.XtraEditors.TextEdit()
        Me.TbxLAST_VCODE = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxLAST_DATE = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxPSIZE = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxLAST_PRC = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxAVR_PRC = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxSTOCK_QTY = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxMONTH = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxPNAME = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.btnCLEAR = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCANCEL = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSAVE = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.tbxUPDATE_DATE = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.tbxUSER_ID = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.TextEdit36.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxEOY_PRC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxEOY_QTY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit35.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit34.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit31.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit32.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit33.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit25.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit26.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit30.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit23.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit24.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit21.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit22.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDEC_PRC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOCT_PRC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAUG_PRC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxJUN_PRC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAPR_PRC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxFEB_PRC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDEC_QTY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOCT_QTY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAUG_QTY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxJUN_QTY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAPR_QTY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxFEB_QTY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit27.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit28.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit29.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxNOV_PRC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSEP_PRC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxJUL_PRC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMAY_PRC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMAR_PRC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxJAN_PRC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxNOV_QTY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSEP_QTY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxJUL_QTY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMAY_QTY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMAR_QTY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxJAN_QTY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit18.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit17.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit16.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.TbxSTD_PRC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxORDER_QTY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxREORDER.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLAST_VCODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLAST_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPSIZE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLAST_PRC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAVR_PRC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSTOCK_QTY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMONTH.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPNAME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.tbxUPDATE_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxUSER_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.header_bg
        Me.Panel1.Controls.Add(Me.lblScreenName)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(863, 70)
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
        Me.lblScreenName.Size = New System.Drawing.Size(353, 41)
        Me.lblScreenName.TabIndex = 0
        Me.lblScreenName.Text = "STD17 แฟ้ม LEDGER ของใช้ส่วนตัว"
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = My.Resources.Resources.header_logo
        Me.PictureBox1.Location = New System.Drawing.Point(793, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'GroupControl3
        '
        Me.GroupControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl3.Appearance.BackColor = System.Drawing.Color.Silver
        Me.GroupControl3.Appearance.Options.UseBackColor = True
        Me.GroupControl3.AppearanceCaption.BackColor = System.Drawing.Color.Silver
        Me.GroupControl3.AppearanceCaption.BackColor2 = System.Drawing.Color.Silver
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.Options.UseBackColor = True
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.Controls.Add(Me.TextEdit36)
        Me.GroupControl3.Controls.Add(Me.TbxEOY_PRC)
        Me.GroupControl3.Controls.Add(Me.TbxEOY_QTY)
        Me.GroupControl3.Controls.Add(Me.TextEdit35)
        Me.GroupControl3.Controls.Add(Me.TextEdit34)
        Me.GroupControl3.Controls.Add(Me.TextEdit31)
        Me.GroupControl3.Controls.Add(Me.TextEdit32)
        Me.GroupControl3.Controls.Add(Me.TextEdit33)
        Me.GroupControl3.Controls.Add(Me.TextEdit25)
        Me.GroupControl3.Controls.Add(Me.TextEdit26)
        Me.GroupControl3.Controls.Add(Me.TextEdit30)
        Me.GroupControl3.Controls.Add(Me.TextEdit23)
        Me.GroupControl3.Controls.Add(Me.TextEdit24)
        Me.GroupControl3.Controls.Add(Me.TextEdit21)
        Me.GroupControl3.Controls.Add(Me.TextEdit22)
        Me.GroupControl3.Controls.Add(Me.TbxDEC_PRC)
        Me.GroupControl3.Controls.Add(Me.TbxOCT_PRC)
        Me.GroupControl3.Controls.Add(Me.TbxAUG_PRC)
        Me.GroupControl3.Controls.Add(Me.TbxJUN_PRC)
        Me.GroupControl3.Controls.Add(Me.TbxAPR_PRC)
        Me.GroupControl3.Controls.Add(Me.TbxFEB_PRC)
        Me.GroupControl3.Controls.Add(Me.TbxDEC_QTY)
        Me.GroupControl3.Controls.Add(Me.TbxOCT_QTY)
        Me.GroupControl3.Controls.Add(Me.TbxAUG_QTY)
        Me.GroupControl3.Controls.Add(Me.TbxJUN_QTY)
        Me.GroupControl3.Controls.Add(Me.TbxAPR_QTY)
        Me.GroupControl3.Controls.Add(Me.TbxFEB_QTY)
        Me.GroupControl3.Controls.Add(Me.TextEdit27)
        Me.GroupControl3.Controls.Add(Me.TextEdit28)
        Me.GroupControl3.Controls.Add(Me.TextEdit29)
        Me.GroupControl3.Controls.Add(Me.TbxNOV_PRC)
        Me.GroupControl3.Controls.Add(Me.TbxSEP_PRC)
        Me.GroupControl3.Controls.Add(Me.TbxJUL_PRC)
        Me.GroupControl3.Controls.Add(Me.TbxMAY_PRC)
        Me.GroupControl3.Controls.Add(Me.TbxMAR_PRC)
        Me.GroupControl3.Controls.Add(Me.TbxJAN_PRC)
        Me.GroupControl3.Controls.Add(Me.TbxNOV_QTY)
        Me.GroupControl3.Controls.Add(Me.TbxSEP_QTY)
        Me.GroupControl3.Controls.Add(Me.TbxJUL_QTY)
        Me.GroupControl3.Controls.Add(Me.TbxMAY_QTY)
        Me.GroupControl3.Controls.Add(Me.TbxMAR_QTY)
        Me.GroupControl3.Controls.Add(Me.TbxJAN_QTY)
        Me.GroupControl3.Controls.Add(Me.TextEdit18)
        Me.GroupControl3.Controls.Add(Me.TextEdit17)
        Me.GroupControl3.Controls.Add(Me.TextEdit16)
        Me.GroupControl3.Location = New System.Drawing.Point(24, 293)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(817, 221)
        Me.GroupControl3.TabIndex = 2
        Me.GroupControl3.Text = "  จำนวนคงเหลือยกมา"
        '
        'TextEdit36
        '
        Me.TextEdit36.EditValue = "สิ้นปี"
        Me.TextEdit36.Location = New System.Drawing.Point(187, 192)
        Me.TextEdit36.Name = "TextEdit36"
        Me.TextEdit36.Properties.Appearance.BackColor = System.Drawing.Color.Lavender
        Me.TextEdit36.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit36.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit36.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit36.Properties.Appearance.Options.UseFont = True
        Me.TextEdit36.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit36.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit36.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit36.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit36.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit36.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit36.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit36.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit36.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit36.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit36.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit36.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TextEdit36.Properties.ReadOnly = True
        Me.TextEdit36.Size = New System.Drawing.Size(124, 22)
        Me.TextEdit36.TabIndex = 126
        '
        'TbxEOY_PRC
        '
        Me.TbxEOY_PRC.Location = New System.Drawing.Point(420, 192)
        Me.TbxEOY_PRC.Name = "TbxEOY_PRC"
        Me.TbxEOY_PRC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxEOY_PRC.Properties.Appearance.Options.UseFont = True
        Me.TbxEOY_PRC.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxEOY_PRC.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxEOY_PRC.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxEOY_PRC.Properties.Mask.EditMask = "n"
        Me.TbxEOY_PRC.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxEOY_PRC.Size = New System.Drawing.Size(117, 22)
        Me.TbxEOY_PRC.TabIndex = 25
        '
        'TbxEOY_QTY
        '
        Me.TbxEOY_QTY.Location = New System.Drawing.Point(310, 192)
        Me.TbxEOY_QTY.Name = "TbxEOY_QTY"
        Me.TbxEOY_QTY.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxEOY_QTY.Properties.Appearance.Options.UseFont = True
        Me.TbxEOY_QTY.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxEOY_QTY.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxEOY_QTY.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxEOY_QTY.Properties.Mask.EditMask = "n"
        Me.TbxEOY_QTY.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxEOY_QTY.Size = New System.Drawing.Size(111, 22)
        Me.TbxEOY_QTY.TabIndex = 24
        '
        'TextEdit35
        '
        Me.TextEdit35.EditValue = "ธันวาคม"
        Me.TextEdit35.Location = New System.Drawing.Point(432, 164)
        Me.TextEdit35.Name = "TextEdit35"
        Me.TextEdit35.Properties.Appearance.BackColor = System.Drawing.Color.Thistle
        Me.TextEdit35.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit35.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit35.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit35.Properties.Appearance.Options.UseFont = True
        Me.TextEdit35.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit35.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit35.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit35.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit35.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit35.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit35.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit35.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit35.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit35.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit35.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit35.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TextEdit35.Properties.ReadOnly = True
        Me.TextEdit35.Size = New System.Drawing.Size(124, 22)
        Me.TextEdit35.TabIndex = 123
        '
        'TextEdit34
        '
        Me.TextEdit34.EditValue = "มิถุนายน"
        Me.TextEdit34.Location = New System.Drawing.Point(432, 101)
        Me.TextEdit34.Name = "TextEdit34"
        Me.TextEdit34.Properties.Appearance.BackColor = System.Drawing.Color.Thistle
        Me.TextEdit34.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit34.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit34.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit34.Properties.Appearance.Options.UseFont = True
        Me.TextEdit34.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit34.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit34.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit34.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit34.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit34.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit34.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit34.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit34.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit34.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit34.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit34.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TextEdit34.Properties.ReadOnly = True
        Me.TextEdit34.Size = New System.Drawing.Size(124, 22)
        Me.TextEdit34.TabIndex = 122
        '
        'TextEdit31
        '
        Me.TextEdit31.EditValue = "พฤษภาคม"
        Me.TextEdit31.Location = New System.Drawing.Point(43, 101)
        Me.TextEdit31.Name = "TextEdit31"
        Me.TextEdit31.Properties.Appearance.BackColor = System.Drawing.Color.Thistle
        Me.TextEdit31.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit31.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit31.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit31.Properties.Appearance.Options.UseFont = True
        Me.TextEdit31.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit31.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit31.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit31.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit31.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit31.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit31.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit31.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit31.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit31.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit31.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit31.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TextEdit31.Properties.ReadOnly = True
        Me.TextEdit31.Size = New System.Drawing.Size(124, 22)
        Me.TextEdit31.TabIndex = 121
        '
        'TextEdit32
        '
        Me.TextEdit32.EditValue = "เมษายน"
        Me.TextEdit32.Location = New System.Drawing.Point(432, 80)
        Me.TextEdit32.Name = "TextEdit32"
        Me.TextEdit32.Properties.Appearance.BackColor = System.Drawing.Color.Thistle
        Me.TextEdit32.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit32.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit32.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit32.Properties.Appearance.Options.UseFont = True
        Me.TextEdit32.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit32.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit32.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit32.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit32.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit32.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit32.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit32.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit32.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit32.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit32.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit32.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TextEdit32.Properties.ReadOnly = True
        Me.TextEdit32.Size = New System.Drawing.Size(124, 22)
        Me.TextEdit32.TabIndex = 120
        '
        'TextEdit33
        '
        Me.TextEdit33.EditValue = "มีนาคม"
        Me.TextEdit33.Location = New System.Drawing.Point(43, 80)
        Me.TextEdit33.Name = "TextEdit33"
        Me.TextEdit33.Properties.Appearance.BackColor = System.Drawing.Color.Thistle
        Me.TextEdit33.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit33.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit33.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit33.Properties.Appearance.Options.UseFont = True
        Me.TextEdit33.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit33.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit33.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit33.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit33.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit33.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit33.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit33.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit33.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit33.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit33.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit33.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TextEdit33.Properties.ReadOnly = True
        Me.TextEdit33.Size = New System.Drawing.Size(124, 22)
        Me.TextEdit33.TabIndex = 119
        '
        'TextEdit25
        '
        Me.TextEdit25.EditValue = "พฤศจิกายน"
        Me.TextEdit25.Location = New System.Drawing.Point(43, 164)
        Me.TextEdit25.Name = "TextEdit25"
        Me.TextEdit25.Properties.Appearance.BackColor = System.Drawing.Color.Thistle
        Me.TextEdit25.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit25.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit25.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit25.Properties.Appearance.Options.UseFont = True
        Me.TextEdit25.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit25.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit25.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit25.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit25.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit25.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit25.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit25.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit25.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit25.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit25.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit25.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TextEdit25.Properties.ReadOnly = True
        Me.TextEdit25.Size = New System.Drawing.Size(124, 22)
        Me.TextEdit25.TabIndex = 118
        '
        'TextEdit26
        '
        Me.TextEdit26.EditValue = "ตุลาคม"
        Me.TextEdit26.Location = New System.Drawing.Point(432, 143)
        Me.TextEdit26.Name = "TextEdit26"
        Me.TextEdit26.Properties.Appearance.BackColor = System.Drawing.Color.Thistle
        Me.TextEdit26.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit26.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit26.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit26.Properties.Appearance.Options.UseFont = True
        Me.TextEdit26.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit26.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit26.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit26.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit26.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit26.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit26.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit26.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit26.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit26.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit26.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit26.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TextEdit26.Properties.ReadOnly = True
        Me.TextEdit26.Size = New System.Drawing.Size(124, 22)
        Me.TextEdit26.TabIndex = 117
        '
        'TextEdit30
        '
        Me.TextEdit30.EditValue = "กันยายน"
        Me.TextEdit30.Location = New System.Drawing.Point(43, 143)
        Me.TextEdit30.Name = "TextEdit30"
        Me.TextEdit30.Properties.Appearance.BackColor = System.Drawing.Color.Thistle
        Me.TextEdit30.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit30.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit30.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit30.Properties.Appearance.Options.UseFont = True
        Me.TextEdit30.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit30.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit30.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit30.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit30.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit30.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit30.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit30.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit30.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit30.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit30.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit30.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TextEdit30.Properties.ReadOnly = True
        Me.TextEdit30.Size = New System.Drawing.Size(124, 22)
        Me.TextEdit30.TabIndex = 116
        '
        'TextEdit23
        '
        Me.TextEdit23.EditValue = "สิงหาคม"
        Me.TextEdit23.Location = New System.Drawing.Point(432, 122)
        Me.TextEdit23.Name = "TextEdit23"
        Me.TextEdit23.Properties.Appearance.BackColor = System.Drawing.Color.Thistle
        Me.TextEdit23.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit23.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit23.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit23.Properties.Appearance.Options.UseFont = True
        Me.TextEdit23.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit23.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit23.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit23.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit23.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit23.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit23.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit23.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit23.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit23.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit23.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit23.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TextEdit23.Properties.ReadOnly = True
        Me.TextEdit23.Size = New System.Drawing.Size(124, 22)
        Me.TextEdit23.TabIndex = 115
        '
        'TextEdit24
        '
        Me.TextEdit24.EditValue = "กุมภาพันธ์"
        Me.TextEdit24.Location = New System.Drawing.Point(432, 59)
        Me.TextEdit24.Name = "TextEdit24"
        Me.TextEdit24.Properties.Appearance.BackColor = System.Drawing.Color.Thistle
        Me.TextEdit24.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit24.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit24.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit24.Properties.Appearance.Options.UseFont = True
        Me.TextEdit24.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit24.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit24.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit24.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit24.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit24.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit24.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit24.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit24.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit24.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit24.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit24.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TextEdit24.Properties.ReadOnly = True
        Me.TextEdit24.Size = New System.Drawing.Size(124, 22)
        Me.TextEdit24.TabIndex = 114
        '
        'TextEdit21
        '
        Me.TextEdit21.EditValue = "กรกฏาคม"
        Me.TextEdit21.Location = New System.Drawing.Point(43, 122)
        Me.TextEdit21.Name = "TextEdit21"
        Me.TextEdit21.Properties.Appearance.BackColor = System.Drawing.Color.Thistle
        Me.TextEdit21.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit21.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit21.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit21.Properties.Appearance.Options.UseFont = True
        Me.TextEdit21.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit21.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit21.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit21.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit21.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit21.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit21.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit21.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit21.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit21.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit21.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit21.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TextEdit21.Properties.ReadOnly = True
        Me.TextEdit21.Size = New System.Drawing.Size(124, 22)
        Me.TextEdit21.TabIndex = 113
        '
        'TextEdit22
        '
        Me.TextEdit22.EditValue = "มกราคม"
        Me.TextEdit22.Location = New System.Drawing.Point(43, 59)
        Me.TextEdit22.Name = "TextEdit22"
        Me.TextEdit22.Properties.Appearance.BackColor = System.Drawing.Color.Thistle
        Me.TextEdit22.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit22.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit22.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit22.Properties.Appearance.Options.UseFont = True
        Me.TextEdit22.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit22.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit22.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit22.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit22.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit22.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit22.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit22.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit22.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit22.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit22.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit22.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TextEdit22.Properties.ReadOnly = True
        Me.TextEdit22.Size = New System.Drawing.Size(124, 22)
        Me.TextEdit22.TabIndex = 112
        '
        'TbxDEC_PRC
        '
        Me.TbxDEC_PRC.Location = New System.Drawing.Point(665, 164)
        Me.TbxDEC_PRC.Name = "TbxDEC_PRC"
        Me.TbxDEC_PRC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxDEC_PRC.Properties.Appearance.Options.UseFont = True
        Me.TbxDEC_PRC.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxDEC_PRC.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxDEC_PRC.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxDEC_PRC.Properties.Mask.EditMask = "n"
        Me.TbxDEC_PRC.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxDEC_PRC.Size = New System.Drawing.Size(117, 22)
        Me.TbxDEC_PRC.TabIndex = 23
        '
        'TbxOCT_PRC
        '
        Me.TbxOCT_PRC.Location = New System.Drawing.Point(665, 143)
        Me.TbxOCT_PRC.Name = "TbxOCT_PRC"
        Me.TbxOCT_PRC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxOCT_PRC.Properties.Appearance.Options.UseFont = True
        Me.TbxOCT_PRC.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxOCT_PRC.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxOCT_PRC.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxOCT_PRC.Properties.Mask.EditMask = "n"
        Me.TbxOCT_PRC.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxOCT_PRC.Size = New System.Drawing.Size(117, 22)
        Me.TbxOCT_PRC.TabIndex = 19
        '
        'TbxAUG_PRC
        '
        Me.TbxAUG_PRC.Location = New System.Drawing.Point(665, 122)
        Me.TbxAUG_PRC.Name = "TbxAUG_PRC"
        Me.TbxAUG_PRC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxAUG_PRC.Properties.Appearance.Options.UseFont = True
        Me.TbxAUG_PRC.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxAUG_PRC.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxAUG_PRC.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxAUG_PRC.Properties.Mask.EditMask = "n"
        Me.TbxAUG_PRC.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxAUG_PRC.Size = New System.Drawing.Size(117, 22)
        Me.TbxAUG_PRC.TabIndex = 15
        '
        'TbxJUN_PRC
        '
        Me.TbxJUN_PRC.Location = New System.Drawing.Point(665, 101)
        Me.TbxJUN_PRC.Name = "TbxJUN_PRC"
        Me.TbxJUN_PRC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxJUN_PRC.Properties.Appearance.Options.UseFont = True
        Me.TbxJUN_PRC.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxJUN_PRC.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxJUN_PRC.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxJUN_PRC.Properties.Mask.EditMask = "n"
        Me.TbxJUN_PRC.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxJUN_PRC.Size = New System.Drawing.Size(117, 22)
        Me.TbxJUN_PRC.TabIndex = 11
        '
        'TbxAPR_PRC
        '
        Me.TbxAPR_PRC.Location = New System.Drawing.Point(665, 80)
        Me.TbxAPR_PRC.Name = "TbxAPR_PRC"
        Me.TbxAPR_PRC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxAPR_PRC.Properties.Appearance.Options.UseFont = True
        Me.TbxAPR_PRC.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxAPR_PRC.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxAPR_PRC.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxAPR_PRC.Properties.Mask.EditMask = "n"
        Me.TbxAPR_PRC.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxAPR_PRC.Size = New System.Drawing.Size(117, 22)
        Me.TbxAPR_PRC.TabIndex = 7
        '
        'TbxFEB_PRC
        '
        Me.TbxFEB_PRC.Location = New System.Drawing.Point(665, 59)
        Me.TbxFEB_PRC.Name = "TbxFEB_PRC"
        Me.TbxFEB_PRC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxFEB_PRC.Properties.Appearance.Options.UseFont = True
        Me.TbxFEB_PRC.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxFEB_PRC.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxFEB_PRC.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxFEB_PRC.Properties.Mask.EditMask = "n"
        Me.TbxFEB_PRC.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxFEB_PRC.Size = New System.Drawing.Size(117, 22)
        Me.TbxFEB_PRC.TabIndex = 3
        '
        'TbxDEC_QTY
        '
        Me.TbxDEC_QTY.Location = New System.Drawing.Point(555, 164)
        Me.TbxDEC_QTY.Name = "TbxDEC_QTY"
        Me.TbxDEC_QTY.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxDEC_QTY.Properties.Appearance.Options.UseFont = True
        Me.TbxDEC_QTY.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxDEC_QTY.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxDEC_QTY.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxDEC_QTY.Properties.Mask.EditMask = "n"
        Me.TbxDEC_QTY.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxDEC_QTY.Size = New System.Drawing.Size(111, 22)
        Me.TbxDEC_QTY.TabIndex = 22
        '
        'TbxOCT_QTY
        '
        Me.TbxOCT_QTY.Location = New System.Drawing.Point(555, 143)
        Me.TbxOCT_QTY.Name = "TbxOCT_QTY"
        Me.TbxOCT_QTY.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxOCT_QTY.Properties.Appearance.Options.UseFont = True
        Me.TbxOCT_QTY.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxOCT_QTY.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxOCT_QTY.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxOCT_QTY.Properties.Mask.EditMask = "n"
        Me.TbxOCT_QTY.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxOCT_QTY.Size = New System.Drawing.Size(111, 22)
        Me.TbxOCT_QTY.TabIndex = 18
        '
        'TbxAUG_QTY
        '
        Me.TbxAUG_QTY.Location = New System.Drawing.Point(555, 122)
        Me.TbxAUG_QTY.Name = "TbxAUG_QTY"
        Me.TbxAUG_QTY.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxAUG_QTY.Properties.Appearance.Options.UseFont = True
        Me.TbxAUG_QTY.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxAUG_QTY.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxAUG_QTY.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxAUG_QTY.Properties.Mask.EditMask = "n"
        Me.TbxAUG_QTY.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxAUG_QTY.Size = New System.Drawing.Size(111, 22)
        Me.TbxAUG_QTY.TabIndex = 14
        '
        'TbxJUN_QTY
        '
        Me.TbxJUN_QTY.Location = New System.Drawing.Point(555, 101)
        Me.TbxJUN_QTY.Name = "TbxJUN_QTY"
        Me.TbxJUN_QTY.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxJUN_QTY.Properties.Appearance.Options.UseFont = True
        Me.TbxJUN_QTY.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxJUN_QTY.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxJUN_QTY.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxJUN_QTY.Properties.Mask.EditMask = "n"
        Me.TbxJUN_QTY.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxJUN_QTY.Size = New System.Drawing.Size(111, 22)
        Me.TbxJUN_QTY.TabIndex = 10
        '
        'TbxAPR_QTY
        '
        Me.TbxAPR_QTY.Location = New System.Drawing.Point(555, 80)
        Me.TbxAPR_QTY.Name = "TbxAPR_QTY"
        Me.TbxAPR_QTY.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxAPR_QTY.Properties.Appearance.Options.UseFont = True
        Me.TbxAPR_QTY.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxAPR_QTY.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxAPR_QTY.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxAPR_QTY.Properties.Mask.EditMask = "n"
        Me.TbxAPR_QTY.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxAPR_QTY.Size = New System.Drawing.Size(111, 22)
        Me.TbxAPR_QTY.TabIndex = 6
        '
        'TbxFEB_QTY
        '
        Me.TbxFEB_QTY.Location = New System.Drawing.Point(555, 59)
        Me.TbxFEB_QTY.Name = "TbxFEB_QTY"
        Me.TbxFEB_QTY.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxFEB_QTY.Properties.Appearance.Options.UseFont = True
        Me.TbxFEB_QTY.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxFEB_QTY.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxFEB_QTY.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxFEB_QTY.Properties.Mask.EditMask = "n"
        Me.TbxFEB_QTY.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxFEB_QTY.Size = New System.Drawing.Size(111, 22)
        Me.TbxFEB_QTY.TabIndex = 2
        '
        'TextEdit27
        '
        Me.TextEdit27.EditValue = "ราคาเฉลี่ย"
        Me.TextEdit27.Location = New System.Drawing.Point(665, 38)
        Me.TextEdit27.Name = "TextEdit27"
        Me.TextEdit27.Properties.Appearance.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TextEdit27.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit27.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit27.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit27.Properties.Appearance.Options.UseFont = True
        Me.TextEdit27.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit27.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit27.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit27.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit27.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit27.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit27.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit27.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit27.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit27.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit27.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit27.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TextEdit27.Properties.ReadOnly = True
        Me.TextEdit27.Size = New System.Drawing.Size(117, 22)
        Me.TextEdit27.TabIndex = 93
        '
        'TextEdit28
        '
        Me.TextEdit28.EditValue = "จำนวนยกมา"
        Me.TextEdit28.Location = New System.Drawing.Point(555, 38)
        Me.TextEdit28.Name = "TextEdit28"
        Me.TextEdit28.Properties.Appearance.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TextEdit28.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit28.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit28.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit28.Properties.Appearance.Options.UseFont = True
        Me.TextEdit28.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit28.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit28.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit28.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit28.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit28.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit28.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit28.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit28.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit28.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit28.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit28.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TextEdit28.Properties.ReadOnly = True
        Me.TextEdit28.Size = New System.Drawing.Size(117, 22)
        Me.TextEdit28.TabIndex = 92
        '
        'TextEdit29
        '
        Me.TextEdit29.EditValue = "เดือน"
        Me.TextEdit29.Location = New System.Drawing.Point(432, 38)
        Me.TextEdit29.Name = "TextEdit29"
        Me.TextEdit29.Properties.Appearance.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TextEdit29.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit29.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit29.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit29.Properties.Appearance.Options.UseFont = True
        Me.TextEdit29.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit29.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit29.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit29.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit29.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit29.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit29.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit29.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit29.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit29.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit29.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit29.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TextEdit29.Properties.ReadOnly = True
        Me.TextEdit29.Size = New System.Drawing.Size(124, 22)
        Me.TextEdit29.TabIndex = 91
        '
        'TbxNOV_PRC
        '
        Me.TbxNOV_PRC.Location = New System.Drawing.Point(276, 164)
        Me.TbxNOV_PRC.Name = "TbxNOV_PRC"
        Me.TbxNOV_PRC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxNOV_PRC.Properties.Appearance.Options.UseFont = True
        Me.TbxNOV_PRC.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxNOV_PRC.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxNOV_PRC.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxNOV_PRC.Properties.Mask.EditMask = "n"
        Me.TbxNOV_PRC.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxNOV_PRC.Size = New System.Drawing.Size(117, 22)
        Me.TbxNOV_PRC.TabIndex = 21
        '
        'TbxSEP_PRC
        '
        Me.TbxSEP_PRC.Location = New System.Drawing.Point(276, 143)
        Me.TbxSEP_PRC.Name = "TbxSEP_PRC"
        Me.TbxSEP_PRC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxSEP_PRC.Properties.Appearance.Options.UseFont = True
        Me.TbxSEP_PRC.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxSEP_PRC.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxSEP_PRC.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxSEP_PRC.Properties.Mask.EditMask = "n"
        Me.TbxSEP_PRC.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxSEP_PRC.Size = New System.Drawing.Size(117, 22)
        Me.TbxSEP_PRC.TabIndex = 17
        '
        'TbxJUL_PRC
        '
        Me.TbxJUL_PRC.Location = New System.Drawing.Point(276, 122)
        Me.TbxJUL_PRC.Name = "TbxJUL_PRC"
        Me.TbxJUL_PRC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxJUL_PRC.Properties.Appearance.Options.UseFont = True
        Me.TbxJUL_PRC.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxJUL_PRC.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxJUL_PRC.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxJUL_PRC.Properties.Mask.EditMask = "n"
        Me.TbxJUL_PRC.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxJUL_PRC.Size = New System.Drawing.Size(117, 22)
        Me.TbxJUL_PRC.TabIndex = 13
        '
        'TbxMAY_PRC
        '
        Me.TbxMAY_PRC.Location = New System.Drawing.Point(276, 101)
        Me.TbxMAY_PRC.Name = "TbxMAY_PRC"
        Me.TbxMAY_PRC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxMAY_PRC.Properties.Appearance.Options.UseFont = True
        Me.TbxMAY_PRC.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxMAY_PRC.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxMAY_PRC.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxMAY_PRC.Properties.Mask.EditMask = "n"
        Me.TbxMAY_PRC.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxMAY_PRC.Size = New System.Drawing.Size(117, 22)
        Me.TbxMAY_PRC.TabIndex = 9
        '
        'TbxMAR_PRC
        '
        Me.TbxMAR_PRC.Location = New System.Drawing.Point(276, 80)
        Me.TbxMAR_PRC.Name = "TbxMAR_PRC"
        Me.TbxMAR_PRC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxMAR_PRC.Properties.Appearance.Options.UseFont = True
        Me.TbxMAR_PRC.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxMAR_PRC.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxMAR_PRC.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxMAR_PRC.Properties.Mask.EditMask = "n"
        Me.TbxMAR_PRC.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxMAR_PRC.Size = New System.Drawing.Size(117, 22)
        Me.TbxMAR_PRC.TabIndex = 5
        '
        'TbxJAN_PRC
        '
        Me.TbxJAN_PRC.Location = New System.Drawing.Point(276, 59)
        Me.TbxJAN_PRC.Name = "TbxJAN_PRC"
        Me.TbxJAN_PRC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxJAN_PRC.Properties.Appearance.Options.UseFont = True
        Me.TbxJAN_PRC.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxJAN_PRC.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxJAN_PRC.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxJAN_PRC.Properties.Mask.EditMask = "n"
        Me.TbxJAN_PRC.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxJAN_PRC.Size = New System.Drawing.Size(117, 22)
        Me.TbxJAN_PRC.TabIndex = 1
        '
        'TbxNOV_QTY
        '
        Me.TbxNOV_QTY.Location = New System.Drawing.Point(166, 164)
        Me.TbxNOV_QTY.Name = "TbxNOV_QTY"
        Me.TbxNOV_QTY.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxNOV_QTY.Properties.Appearance.Options.UseFont = True
        Me.TbxNOV_QTY.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxNOV_QTY.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxNOV_QTY.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxNOV_QTY.Properties.Mask.EditMask = "n"
        Me.TbxNOV_QTY.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxNOV_QTY.Size = New System.Drawing.Size(111, 22)
        Me.TbxNOV_QTY.TabIndex = 20
        '
        'TbxSEP_QTY
        '
        Me.TbxSEP_QTY.Location = New System.Drawing.Point(166, 143)
        Me.TbxSEP_QTY.Name = "TbxSEP_QTY"
        Me.TbxSEP_QTY.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxSEP_QTY.Properties.Appearance.Options.UseFont = True
        Me.TbxSEP_QTY.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxSEP_QTY.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxSEP_QTY.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxSEP_QTY.Properties.Mask.EditMask = "n"
        Me.TbxSEP_QTY.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxSEP_QTY.Size = New System.Drawing.Size(111, 22)
        Me.TbxSEP_QTY.TabIndex = 16
        '
        'TbxJUL_QTY
        '
        Me.TbxJUL_QTY.Location = New System.Drawing.Point(166, 122)
        Me.TbxJUL_QTY.Name = "TbxJUL_QTY"
        Me.TbxJUL_QTY.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxJUL_QTY.Properties.Appearance.Options.UseFont = True
        Me.TbxJUL_QTY.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxJUL_QTY.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxJUL_QTY.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxJUL_QTY.Properties.Mask.EditMask = "n"
        Me.TbxJUL_QTY.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxJUL_QTY.Size = New System.Drawing.Size(111, 22)
        Me.TbxJUL_QTY.TabIndex = 12
        '
        'TbxMAY_QTY
        '
        Me.TbxMAY_QTY.Location = New System.Drawing.Point(166, 101)
        Me.TbxMAY_QTY.Name = "TbxMAY_QTY"
        Me.TbxMAY_QTY.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxMAY_QTY.Properties.Appearance.Options.UseFont = True
        Me.TbxMAY_QTY.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxMAY_QTY.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxMAY_QTY.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxMAY_QTY.Properties.Mask.EditMask = "n"
        Me.TbxMAY_QTY.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxMAY_QTY.Size = New System.Drawing.Size(111, 22)
        Me.TbxMAY_QTY.TabIndex = 8
        '
        'TbxMAR_QTY
        '
        Me.TbxMAR_QTY.Location = New System.Drawing.Point(166, 80)
        Me.TbxMAR_QTY.Name = "TbxMAR_QTY"
        Me.TbxMAR_QTY.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxMAR_QTY.Properties.Appearance.Options.UseFont = True
        Me.TbxMAR_QTY.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxMAR_QTY.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxMAR_QTY.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxMAR_QTY.Properties.Mask.EditMask = "n"
        Me.TbxMAR_QTY.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxMAR_QTY.Size = New System.Drawing.Size(111, 22)
        Me.TbxMAR_QTY.TabIndex = 4
        '
        'TbxJAN_QTY
        '
        Me.TbxJAN_QTY.EditValue = ""
        Me.TbxJAN_QTY.Location = New System.Drawing.Point(166, 59)
        Me.TbxJAN_QTY.Name = "TbxJAN_QTY"
        Me.TbxJAN_QTY.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxJAN_QTY.Properties.Appearance.Options.UseFont = True
        Me.TbxJAN_QTY.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxJAN_QTY.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxJAN_QTY.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxJAN_QTY.Properties.Mask.EditMask = "n"
        Me.TbxJAN_QTY.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxJAN_QTY.Size = New System.Drawing.Size(111, 22)
        Me.TbxJAN_QTY.TabIndex = 0
        '
        'TextEdit18
        '
        Me.TextEdit18.EditValue = "ราคาเฉลี่ย"
        Me.TextEdit18.Location = New System.Drawing.Point(276, 38)
        Me.TextEdit18.Name = "TextEdit18"
        Me.TextEdit18.Properties.Appearance.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TextEdit18.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit18.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit18.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit18.Properties.Appearance.Options.UseFont = True
        Me.TextEdit18.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit18.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit18.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit18.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit18.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit18.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit18.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit18.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit18.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit18.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit18.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit18.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TextEdit18.Properties.ReadOnly = True
        Me.TextEdit18.Size = New System.Drawing.Size(117, 22)
        Me.TextEdit18.TabIndex = 62
        '
        'TextEdit17
        '
        Me.TextEdit17.EditValue = "จำนวนยกมา"
        Me.TextEdit17.Location = New System.Drawing.Point(166, 38)
        Me.TextEdit17.Name = "TextEdit17"
        Me.TextEdit17.Properties.Appearance.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TextEdit17.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit17.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit17.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit17.Properties.Appearance.Options.UseFont = True
        Me.TextEdit17.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit17.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit17.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit17.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit17.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit17.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit17.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit17.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit17.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit17.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit17.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit17.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TextEdit17.Properties.ReadOnly = True
        Me.TextEdit17.Size = New System.Drawing.Size(117, 22)
        Me.TextEdit17.TabIndex = 61
        '
        'TextEdit16
        '
        Me.TextEdit16.EditValue = "เดือน"
        Me.TextEdit16.Location = New System.Drawing.Point(43, 38)
        Me.TextEdit16.Name = "TextEdit16"
        Me.TextEdit16.Properties.Appearance.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TextEdit16.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit16.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit16.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit16.Properties.Appearance.Options.UseFont = True
        Me.TextEdit16.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit16.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit16.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit16.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit16.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit16.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit16.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit16.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit16.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit16.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit16.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit16.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TextEdit16.Properties.ReadOnly = True
        Me.TextEdit16.Size = New System.Drawing.Size(124, 22)
        Me.TextEdit16.TabIndex = 60
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.TbxPCODE)
        Me.GroupControl1.Controls.Add(Me.LabelControl14)
        Me.GroupControl1.Controls.Add(Me.TbxSTD_PRC)
        Me.GroupControl1.Controls.Add(Me.LabelControl13)
        Me.GroupControl1.Controls.Add(Me.TbxORDER_QTY)
        Me.GroupControl1.Controls.Add(Me.LabelControl18)
        Me.GroupControl1.Controls.Add(Me.TbxREORDER)
        Me.GroupControl1.Controls.Add(Me.TbxLAST_VCODE)
        Me.GroupControl1.Controls.Add(Me.LabelControl17)
        Me.GroupControl1.Controls.Add(Me.TbxLAST_DATE)
        Me.GroupControl1.Controls.Add(Me.LabelControl11)
        Me.GroupControl1.Controls.Add(Me.LabelControl10)
        Me.GroupControl1.Controls.Add(Me.LabelControl16)
        Me.GroupControl1.Controls.Add(Me.TbxPSIZE)
        Me.GroupControl1.Controls.Add(Me.LabelControl15)
        Me.GroupControl1.Controls.Add(Me.LabelControl12)
        Me.GroupControl1.Controls.Add(Me.TbxLAST_PRC)
        Me.GroupControl1.Controls.Add(Me.LabelControl9)
        Me.GroupControl1.Controls.Add(Me.TbxAVR_PRC)
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Controls.Add(Me.TbxSTOCK_QTY)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.TbxMONTH)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.TbxPNAME)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Location = New System.Drawing.Point(23, 77)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(818, 210)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "GroupControl1"
        '
        'TbxPCODE
        '
        Me.TbxPCODE.Location = New System.Drawing.Point(140, 14)
        Me.TbxPCODE.Name = "TbxPCODE"
        Me.TbxPCODE.Size = New System.Drawing.Size(117, 22)
        Me.TbxPCODE.TabIndex = 0
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Appearance.Options.UseTextOptions = True
        Me.LabelControl14.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl14.Location = New System.Drawing.Point(263, 182)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(23, 16)
        Me.LabelControl14.TabIndex = 70
        Me.LabelControl14.Text = "บาท"
        '
        'TbxSTD_PRC
        '
        Me.TbxSTD_PRC.EnterMoveNextControl = True
        Me.TbxSTD_PRC.Location = New System.Drawing.Point(140, 178)
        Me.TbxSTD_PRC.Name = "TbxSTD_PRC"
        Me.TbxSTD_PRC.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxSTD_PRC.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxSTD_PRC.Properties.Mask.EditMask = "n"
        Me.TbxSTD_PRC.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxSTD_PRC.Properties.Mask.ShowPlaceHolders = False
        Me.TbxSTD_PRC.Size = New System.Drawing.Size(117, 22)
        Me.TbxSTD_PRC.TabIndex = 11
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseTextOptions = True
        Me.LabelControl13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl13.Location = New System.Drawing.Point(33, 179)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(95, 16)
        Me.LabelControl13.TabIndex = 68
        Me.LabelControl13.Text = "ราคามาตรฐาน :"
        '
        'TbxORDER_QTY
        '
        Me.TbxORDER_QTY.EnterMoveNextControl = True
        Me.TbxORDER_QTY.Location = New System.Drawing.Point(569, 151)
        Me.TbxORDER_QTY.Name = "TbxORDER_QTY"
        Me.TbxORDER_QTY.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxORDER_QTY.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxORDER_QTY.Properties.Mask.EditMask = "n"
        Me.TbxORDER_QTY.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxORDER_QTY.Properties.Mask.ShowPlaceHolders = False
        Me.TbxORDER_QTY.Size = New System.Drawing.Size(117, 22)
        Me.TbxORDER_QTY.TabIndex = 10
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Appearance.Options.UseTextOptions = True
        Me.LabelControl18.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl18.Location = New System.Drawing.Point(474, 155)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(83, 16)
        Me.LabelControl18.TabIndex = 66
        Me.LabelControl18.Text = "ORDER-QTY :"
        '
        'TbxREORDER
        '
        Me.TbxREORDER.EnterMoveNextControl = True
        Me.TbxREORDER.Location = New System.Drawing.Point(140, 152)
        Me.TbxREORDER.Name = "TbxREORDER"
        Me.TbxREORDER.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxREORDER.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxREORDER.Properties.Mask.EditMask = "n"
        Me.TbxREORDER.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxREORDER.Properties.Mask.ShowPlaceHolders = False
        Me.TbxREORDER.Size = New System.Drawing.Size(117, 22)
        Me.TbxREORDER.TabIndex = 9
        '
        'TbxLAST_VCODE
        '
        Me.TbxLAST_VCODE.Location = New System.Drawing.Point(569, 124)
        Me.TbxLAST_VCODE.Name = "TbxLAST_VCODE"
        Me.TbxLAST_VCODE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxLAST_VCODE.Properties.Appearance.Options.UseFont = True
        Me.TbxLAST_VCODE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxLAST_VCODE.Size = New System.Drawing.Size(117, 24)
        Me.TbxLAST_VCODE.TabIndex = 8
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Appearance.Options.UseTextOptions = True
        Me.LabelControl17.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl17.Location = New System.Drawing.Point(514, 128)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(43, 16)
        Me.LabelControl17.TabIndex = 64
        Me.LabelControl17.Text = "ผู้ขาย :"
        '
        'TbxLAST_DATE
        '
        Me.TbxLAST_DATE.EnterMoveNextControl = True
        Me.TbxLAST_DATE.Location = New System.Drawing.Point(140, 126)
        Me.TbxLAST_DATE.Name = "TbxLAST_DATE"
        Me.TbxLAST_DATE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxLAST_DATE.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxLAST_DATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxLAST_DATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxLAST_DATE.Properties.Mask.ShowPlaceHolders = False
        Me.TbxLAST_DATE.Size = New System.Drawing.Size(117, 22)
        Me.TbxLAST_DATE.TabIndex = 7
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseTextOptions = True
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl11.Location = New System.Drawing.Point(76, 125)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(52, 16)
        Me.LabelControl11.TabIndex = 61
        Me.LabelControl11.Text = "วันที่ซื้อ :"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseTextOptions = True
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl10.Location = New System.Drawing.Point(172, 73)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(36, 16)
        Me.LabelControl10.TabIndex = 60
        Me.LabelControl10.Text = "(1-12)"
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Appearance.Options.UseTextOptions = True
        Me.LabelControl16.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl16.Location = New System.Drawing.Point(263, 101)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(23, 16)
        Me.LabelControl16.TabIndex = 59
        Me.LabelControl16.Text = "บาท"
        '
        'TbxPSIZE
        '
        Me.TbxPSIZE.Location = New System.Drawing.Point(569, 43)
        Me.TbxPSIZE.Name = "TbxPSIZE"
        Me.TbxPSIZE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxPSIZE.Properties.Appearance.Options.UseFont = True
        Me.TbxPSIZE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxPSIZE.Properties.ReadOnly = True
        Me.TbxPSIZE.Size = New System.Drawing.Size(117, 24)
        Me.TbxPSIZE.TabIndex = 2
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Appearance.Options.UseTextOptions = True
        Me.LabelControl15.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl15.Location = New System.Drawing.Point(484, 47)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(73, 16)
        Me.LabelControl15.TabIndex = 58
        Me.LabelControl15.Text = "ขนาด,ยี่ห้อ :"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseTextOptions = True
        Me.LabelControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl12.Location = New System.Drawing.Point(17, 152)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(111, 16)
        Me.LabelControl12.TabIndex = 49
        Me.LabelControl12.Text = "REORDER-LEVEL :"
        '
        'TbxLAST_PRC
        '
        Me.TbxLAST_PRC.Location = New System.Drawing.Point(569, 97)
        Me.TbxLAST_PRC.Name = "TbxLAST_PRC"
        Me.TbxLAST_PRC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxLAST_PRC.Properties.Appearance.Options.UseFont = True
        Me.TbxLAST_PRC.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxLAST_PRC.Size = New System.Drawing.Size(117, 24)
        Me.TbxLAST_PRC.TabIndex = 6
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseTextOptions = True
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl9.Location = New System.Drawing.Point(459, 101)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(98, 16)
        Me.LabelControl9.TabIndex = 43
        Me.LabelControl9.Text = "ราคาซื้อหลังสุด :"
        '
        'TbxAVR_PRC
        '
        Me.TbxAVR_PRC.Location = New System.Drawing.Point(140, 98)
        Me.TbxAVR_PRC.Name = "TbxAVR_PRC"
        Me.TbxAVR_PRC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxAVR_PRC.Properties.Appearance.Options.UseFont = True
        Me.TbxAVR_PRC.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxAVR_PRC.Size = New System.Drawing.Size(117, 24)
        Me.TbxAVR_PRC.TabIndex = 5
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseTextOptions = True
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl8.Location = New System.Drawing.Point(59, 98)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(69, 16)
        Me.LabelControl8.TabIndex = 41
        Me.LabelControl8.Text = "ราคาเฉลี่ย :"
        '
        'TbxSTOCK_QTY
        '
        Me.TbxSTOCK_QTY.Location = New System.Drawing.Point(569, 70)
        Me.TbxSTOCK_QTY.Name = "TbxSTOCK_QTY"
        Me.TbxSTOCK_QTY.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxSTOCK_QTY.Properties.Appearance.Options.UseFont = True
        Me.TbxSTOCK_QTY.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxSTOCK_QTY.Size = New System.Drawing.Size(117, 24)
        Me.TbxSTOCK_QTY.TabIndex = 4
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseTextOptions = True
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl5.Location = New System.Drawing.Point(463, 74)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(94, 16)
        Me.LabelControl5.TabIndex = 39
        Me.LabelControl5.Text = "จำนวนคงเหลือ :"
        '
        'TbxMONTH
        '
        Me.TbxMONTH.Location = New System.Drawing.Point(140, 70)
        Me.TbxMONTH.Name = "TbxMONTH"
        Me.TbxMONTH.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxMONTH.Properties.Appearance.Options.UseFont = True
        Me.TbxMONTH.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxMONTH.Size = New System.Drawing.Size(27, 24)
        Me.TbxMONTH.TabIndex = 3
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.Location = New System.Drawing.Point(50, 71)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(78, 16)
        Me.LabelControl4.TabIndex = 37
        Me.LabelControl4.Text = "เดือนนี้เดือน :"
        '
        'TbxPNAME
        '
        Me.TbxPNAME.Location = New System.Drawing.Point(140, 42)
        Me.TbxPNAME.Name = "TbxPNAME"
        Me.TbxPNAME.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxPNAME.Properties.Appearance.Options.UseFont = True
        Me.TbxPNAME.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxPNAME.Properties.ReadOnly = True
        Me.TbxPNAME.Size = New System.Drawing.Size(323, 24)
        Me.TbxPNAME.TabIndex = 1
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.Location = New System.Drawing.Point(68, 44)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl1.TabIndex = 33
        Me.LabelControl1.Text = "ชื่อสินค้า :"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.Location = New System.Drawing.Point(25, 17)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(103, 16)
        Me.LabelControl3.TabIndex = 32
        Me.LabelControl3.Text = "รหัสแยกประเภท :"
        '
        'btnCLEAR
        '
        Me.btnCLEAR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCLEAR.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnCLEAR.Appearance.Options.UseFont = True
        Me.btnCLEAR.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnCLEAR.Image = My.Resources.Resources.refresh_32
        Me.btnCLEAR.Location = New System.Drawing.Point(734, 520)
        Me.btnCLEAR.Name = "btnCLEAR"
        Me.btnCLEAR.Size = New System.Drawing.Size(107, 42)
        Me.btnCLEAR.TabIndex = 5
        Me.btnCLEAR.Text = "Clear"
        '
        'btnCANCEL
        '
        Me.btnCANCEL.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCANCEL.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnCANCEL.Appearance.Options.UseFont = True
        Me.btnCANCEL.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnCANCEL.Image = My.Resources.Resources.Critical32
        Me.btnCANCEL.Location = New System.Drawing.Point(24, 520)
        Me.btnCANCEL.Name = "btnCANCEL"
        Me.btnCANCEL.Size = New System.Drawing.Size(107, 42)
        Me.btnCANCEL.TabIndex = 6
        Me.btnCANCEL.Text = "Cancel"
        Me.btnCANCEL.Visible = False
        '
        'btnSAVE
        '
        Me.btnSAVE.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSAVE.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnSAVE.Appearance.Options.UseFont = True
        Me.btnSAVE.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnSAVE.Image = My.Resources.Resources.diskette_32_Green
        Me.btnSAVE.Location = New System.Drawing.Point(621, 520)
        Me.btnSAVE.Name = "btnSAVE"
        Me.btnSAVE.Size = New System.Drawing.Size(107, 42)
        Me.btnSAVE.TabIndex = 4
        Me.btnSAVE.Text = "Save"
        Me.btnSAVE.Visible = False
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.tbxUPDATE_DATE)
        Me.GroupControl2.Controls.Add(Me.LabelControl7)
        Me.GroupControl2.Controls.Add(Me.tbxUSER_ID)
        Me.GroupControl2.Controls.Add(Me.LabelControl6)
        Me.GroupControl2.Location = New System.Drawing.Point(142, 520)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.ShowCaption = False
        Me.GroupControl2.Size = New System.Drawing.Size(462, 42)
        Me.GroupControl2.TabIndex = 3
        Me.GroupControl2.Text = "GroupControl2"
        '
        'tbxUPDATE_DATE
        '
        Me.tbxUPDATE_DATE.Enabled = False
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
        Me.tbxUPDATE_DATE.TabIndex = 1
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
        Me.LabelControl6.Location = New System.Drawing.Point(19, 13)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(56, 16)
        Me.LabelControl6.TabIndex = 13
        Me.LabelControl6.Text = "User ID :"
        '
        'STD17
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(863, 567)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.btnCLEAR)
        Me.Controls.Add(Me.btnCANCEL)
        Me.Controls.Add(Me.btnSAVE)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "STD17"
        Me.Text = "STD17"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.TextEdit36.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxEOY_PRC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxEOY_QTY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit35.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit34.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit31.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit32.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit33.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit25.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit26.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit30.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit23.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit24.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit21.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit22.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDEC_PRC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOCT_PRC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAUG_PRC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxJUN_PRC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAPR_PRC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxFEB_PRC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDEC_QTY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOCT_QTY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAUG_QTY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxJUN_QTY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAPR_QTY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxFEB_QTY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit27.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit28.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit29.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxNOV_PRC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSEP_PRC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxJUL_PRC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMAY_PRC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMAR_PRC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxJAN_PRC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxNOV_QTY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSEP_QTY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxJUL_QTY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMAY_QTY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMAR_QTY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxJAN_QTY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit18.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit17.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit16.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.TbxSTD_PRC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxORDER_QTY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxREORDER.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLAST_VCODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLAST_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPSIZE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLAST_PRC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAVR_PRC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSTOCK_QTY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMONTH.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPNAME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.tbxUPDATE_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxUSER_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
