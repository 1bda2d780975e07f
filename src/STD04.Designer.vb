Partial Class STD04
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblScreenName = New DevExpress.XtraEditors.LabelControl
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.btnCLEAR = New DevExpress.XtraEditors.SimpleButton
        Me.btnCANCEL = New DevExpress.XtraEditors.SimpleButton
        Me.btnSAVE = New DevExpress.XtraEditors.SimpleButton
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.tbxUPDATEDATE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.tbxUSERID = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.TbxYear = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl
        Me.TbxSTDPrc = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl
        Me.TbxOrderQTY = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl
        Me.TbxReorder = New DevExpress.XtraEditors.TextEdit
        Me.TbxLastVcode = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl
        Me.TbxLastDate = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl
        Me.TbxPsize = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.TbxLastPrc = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.TbxAVRPrc = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.TbxStockQTY = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.TbxMonth = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.TbxPName = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.TextEdit36 = New DevExpress.XtraEditors.TextEdit
        Me.TbxEoyPrc = New DevExpress.XtraEditors.TextEdit
        Me.TbxEoyQty = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit35 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit34 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit31 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit32 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit33 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit25 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit26 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit30 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit23 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit24 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit21 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit22 = New DevExpress.XtraEditors.TextEdit
        Me.TbxDecPrc = New DevExpress.XtraEditors.TextEdit
        Me.TbxOctPrc = New DevExpress.XtraEditors.TextEdit
        Me.TbxAugPrc = New DevExpress.XtraEditors.TextEdit
        Me.TbxJunPrc = New DevExpress.XtraEditors.TextEdit
        Me.TbxAprPrc = New DevExpress.XtraEditors.TextEdit
        Me.TbxFebPrc = New DevExpress.XtraEditors.TextEdit
        Me.TbxDecQty = New DevExpress.XtraEditors.TextEdit
        Me.TbxOctQty = New DevExpress.XtraEditors.TextEdit
        Me.TbxAugQty = New DevExpress.XtraEditors.TextEdit
        Me.TbxJunQty = New DevExpress.XtraEditors.TextEdit
        Me.TbxAprQty = New DevExpress.XtraEditors.TextEdit
        Me.TbxFebQty = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit27 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit28 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit29 = New DevExpress.XtraEditors.TextEdit
        Me.tbxNovPrc = New DevExpress.XtraEditors.TextEdit
        Me.tbxSepPrc = New DevExpress.XtraEditors.TextEdit
        Me.tbxJulPrc = New DevExpress.XtraEditors.TextEdit
        Me.tbxMayPrc = New DevExpress.XtraEditors.TextEdit
        Me.tbxMarPrc = New DevExpress.XtraEditors.TextEdit
        Me.tbxJanPrc = New DevExpress.XtraEditors.TextEdit
        Me.tbxNovQty = New DevExpress.XtraEditors.TextEdit
        Me.tbxSepQty = New DevExpress.XtraEditors.TextEdit
        Me.tbxJulQty = New DevExpress.XtraEditors.TextEdit
        Me.tbxMayQty = New DevExpress.XtraEditors.TextEdit
        Me.tbxMarQty = New DevExpress.XtraEditors.TextEdit
        Me.tbxJanQTY = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit18 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit17 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit16 = New DevExpress.XtraEditors.TextEdit
        Me.SqlConn = New System.Data.SqlClient.SqlConnection
        Me.XtraScrollableControl1 = New DevExpress.XtraEditors.XtraScrollableControl
        Me.TbxPCode = New EVREREX.textboxSearchPFRF
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.tbxUPDATEDATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxUSERID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.TbxYear.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSTDPrc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOrderQTY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxReorder.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLastVcode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLastDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPsize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLastPrc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAVRPrc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxStockQTY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMonth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.TextEdit36.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxEoyPrc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxEoyQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.TbxDecPrc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOctPrc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAugPrc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxJunPrc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAprPrc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxFebPrc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDecQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOctQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAugQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxJunQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAprQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxFebQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit27.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit28.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit29.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxNovPrc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxSepPrc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxJulPrc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxMayPrc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxMarPrc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxJanPrc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxNovQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxSepQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxJulQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxMayQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxMarQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxJanQTY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit18.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit17.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit16.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraScrollableControl1.SuspendLayout()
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
        Me.Panel1.Size = New System.Drawing.Size(867, 70)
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
        Me.lblScreenName.Size = New System.Drawing.Size(457, 41)
        Me.lblScreenName.TabIndex = 0
        Me.lblScreenName.Text = "STD04  แฟ้มสินค้าทั่วไป (ยกเว้นของใช้ส่วนตัว)"
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = My.Resources.Resources.header_logo
        Me.PictureBox1.Location = New System.Drawing.Point(797, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'btnCLEAR
        '
        Me.btnCLEAR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCLEAR.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnCLEAR.Appearance.Options.UseFont = True
        Me.btnCLEAR.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnCLEAR.Image = My.Resources.Resources.refresh_32
        Me.btnCLEAR.Location = New System.Drawing.Point(754, 523)
        Me.btnCLEAR.Name = "btnCLEAR"
        Me.btnCLEAR.Size = New System.Drawing.Size(110, 42)
        Me.btnCLEAR.TabIndex = 5
        Me.btnCLEAR.Text = "Clear"
        '
        'btnCANCEL
        '
        Me.btnCANCEL.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCANCEL.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnCANCEL.Appearance.Options.UseFont = True
        Me.btnCANCEL.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnCANCEL.Image = My.Resources.Resources.Critical32
        Me.btnCANCEL.Location = New System.Drawing.Point(638, 523)
        Me.btnCANCEL.Name = "btnCANCEL"
        Me.btnCANCEL.Size = New System.Drawing.Size(110, 42)
        Me.btnCANCEL.TabIndex = 4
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
        Me.btnSAVE.Location = New System.Drawing.Point(522, 523)
        Me.btnSAVE.Name = "btnSAVE"
        Me.btnSAVE.Size = New System.Drawing.Size(110, 42)
        Me.btnSAVE.TabIndex = 3
        Me.btnSAVE.Text = "Save"
        Me.btnSAVE.Visible = False
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.tbxUPDATEDATE)
        Me.GroupControl2.Controls.Add(Me.LabelControl7)
        Me.GroupControl2.Controls.Add(Me.tbxUSERID)
        Me.GroupControl2.Controls.Add(Me.LabelControl6)
        Me.GroupControl2.Location = New System.Drawing.Point(6, 523)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.ShowCaption = False
        Me.GroupControl2.Size = New System.Drawing.Size(496, 42)
        Me.GroupControl2.TabIndex = 2
        Me.GroupControl2.Text = "GroupControl2"
        '
        'tbxUPDATEDATE
        '
        Me.tbxUPDATEDATE.Enabled = False
        Me.tbxUPDATEDATE.Location = New System.Drawing.Point(317, 10)
        Me.tbxUPDATEDATE.Name = "tbxUPDATEDATE"
        Me.tbxUPDATEDATE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxUPDATEDATE.Properties.Appearance.Options.UseFont = True
        Me.tbxUPDATEDATE.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tbxUPDATEDATE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxUPDATEDATE.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbxUPDATEDATE.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.tbxUPDATEDATE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.tbxUPDATEDATE.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.tbxUPDATEDATE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.tbxUPDATEDATE.Size = New System.Drawing.Size(107, 24)
        Me.tbxUPDATEDATE.TabIndex = 3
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
        'tbxUSERID
        '
        Me.tbxUSERID.Enabled = False
        Me.tbxUSERID.Location = New System.Drawing.Point(80, 10)
        Me.tbxUSERID.Name = "tbxUSERID"
        Me.tbxUSERID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxUSERID.Properties.Appearance.Options.UseFont = True
        Me.tbxUSERID.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tbxUSERID.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxUSERID.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbxUSERID.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.tbxUSERID.Properties.AppearanceDisabled.Options.UseFont = True
        Me.tbxUSERID.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.tbxUSERID.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.tbxUSERID.Size = New System.Drawing.Size(107, 24)
        Me.tbxUSERID.TabIndex = 1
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
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.TbxYear)
        Me.GroupControl1.Controls.Add(Me.LabelControl19)
        Me.GroupControl1.Controls.Add(Me.TbxPCode)
        Me.GroupControl1.Controls.Add(Me.LabelControl14)
        Me.GroupControl1.Controls.Add(Me.TbxSTDPrc)
        Me.GroupControl1.Controls.Add(Me.LabelControl13)
        Me.GroupControl1.Controls.Add(Me.TbxOrderQTY)
        Me.GroupControl1.Controls.Add(Me.LabelControl18)
        Me.GroupControl1.Controls.Add(Me.TbxReorder)
        Me.GroupControl1.Controls.Add(Me.TbxLastVcode)
        Me.GroupControl1.Controls.Add(Me.LabelControl17)
        Me.GroupControl1.Controls.Add(Me.TbxLastDate)
        Me.GroupControl1.Controls.Add(Me.LabelControl11)
        Me.GroupControl1.Controls.Add(Me.LabelControl10)
        Me.GroupControl1.Controls.Add(Me.LabelControl16)
        Me.GroupControl1.Controls.Add(Me.TbxPsize)
        Me.GroupControl1.Controls.Add(Me.LabelControl15)
        Me.GroupControl1.Controls.Add(Me.LabelControl12)
        Me.GroupControl1.Controls.Add(Me.TbxLastPrc)
        Me.GroupControl1.Controls.Add(Me.LabelControl9)
        Me.GroupControl1.Controls.Add(Me.TbxAVRPrc)
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Controls.Add(Me.TbxStockQTY)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.TbxMonth)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.TbxPName)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Location = New System.Drawing.Point(4, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(858, 210)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "GroupControl1"
        '
        'TbxYear
        '
        Me.TbxYear.EnterMoveNextControl = True
        Me.TbxYear.Location = New System.Drawing.Point(140, 13)
        Me.TbxYear.Name = "TbxYear"
        Me.TbxYear.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TbxYear.Properties.Appearance.Options.UseFont = True
        Me.TbxYear.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxYear.Size = New System.Drawing.Size(75, 24)
        Me.TbxYear.TabIndex = 1
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Appearance.Options.UseTextOptions = True
        Me.LabelControl19.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl19.Location = New System.Drawing.Point(84, 17)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(44, 16)
        Me.LabelControl19.TabIndex = 0
        Me.LabelControl19.Text = "ปีค.ศ. :"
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
        Me.LabelControl14.TabIndex = 29
        Me.LabelControl14.Text = "บาท"
        '
        'TbxSTDPrc
        '
        Me.TbxSTDPrc.EnterMoveNextControl = True
        Me.TbxSTDPrc.Location = New System.Drawing.Point(140, 178)
        Me.TbxSTDPrc.Name = "TbxSTDPrc"
        Me.TbxSTDPrc.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TbxSTDPrc.Properties.Appearance.Options.UseFont = True
        Me.TbxSTDPrc.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxSTDPrc.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxSTDPrc.Properties.Mask.EditMask = "n4"
        Me.TbxSTDPrc.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxSTDPrc.Size = New System.Drawing.Size(117, 24)
        Me.TbxSTDPrc.TabIndex = 28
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
        Me.LabelControl13.TabIndex = 27
        Me.LabelControl13.Text = "ราคามาตรฐาน :"
        '
        'TbxOrderQTY
        '
        Me.TbxOrderQTY.EnterMoveNextControl = True
        Me.TbxOrderQTY.Location = New System.Drawing.Point(569, 153)
        Me.TbxOrderQTY.Name = "TbxOrderQTY"
        Me.TbxOrderQTY.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TbxOrderQTY.Properties.Appearance.Options.UseFont = True
        Me.TbxOrderQTY.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxOrderQTY.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxOrderQTY.Properties.Mask.EditMask = "n2"
        Me.TbxOrderQTY.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxOrderQTY.Size = New System.Drawing.Size(117, 24)
        Me.TbxOrderQTY.TabIndex = 26
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Appearance.Options.UseTextOptions = True
        Me.LabelControl18.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl18.Location = New System.Drawing.Point(474, 156)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(83, 16)
        Me.LabelControl18.TabIndex = 25
        Me.LabelControl18.Text = "ORDER-QTY :"
        '
        'TbxReorder
        '
        Me.TbxReorder.EnterMoveNextControl = True
        Me.TbxReorder.Location = New System.Drawing.Point(140, 152)
        Me.TbxReorder.Name = "TbxReorder"
        Me.TbxReorder.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TbxReorder.Properties.Appearance.Options.UseFont = True
        Me.TbxReorder.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxReorder.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxReorder.Size = New System.Drawing.Size(117, 24)
        Me.TbxReorder.TabIndex = 24
        '
        'TbxLastVcode
        '
        Me.TbxLastVcode.EnterMoveNextControl = True
        Me.TbxLastVcode.Location = New System.Drawing.Point(569, 126)
        Me.TbxLastVcode.Name = "TbxLastVcode"
        Me.TbxLastVcode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TbxLastVcode.Properties.Appearance.Options.UseFont = True
        Me.TbxLastVcode.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxLastVcode.Size = New System.Drawing.Size(117, 24)
        Me.TbxLastVcode.TabIndex = 22
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Appearance.Options.UseTextOptions = True
        Me.LabelControl17.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl17.Location = New System.Drawing.Point(514, 131)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(43, 16)
        Me.LabelControl17.TabIndex = 21
        Me.LabelControl17.Text = "ผู้ขาย :"
        '
        'TbxLastDate
        '
        Me.TbxLastDate.EnterMoveNextControl = True
        Me.TbxLastDate.Location = New System.Drawing.Point(140, 126)
        Me.TbxLastDate.Name = "TbxLastDate"
        Me.TbxLastDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TbxLastDate.Properties.Appearance.Options.UseFont = True
        Me.TbxLastDate.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxLastDate.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxLastDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxLastDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxLastDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxLastDate.Size = New System.Drawing.Size(117, 24)
        Me.TbxLastDate.TabIndex = 20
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
        Me.LabelControl11.TabIndex = 19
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
        Me.LabelControl10.TabIndex = 11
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
        Me.LabelControl16.TabIndex = 16
        Me.LabelControl16.Text = "บาท"
        '
        'TbxPsize
        '
        Me.TbxPsize.EnterMoveNextControl = True
        Me.TbxPsize.Location = New System.Drawing.Point(569, 42)
        Me.TbxPsize.Name = "TbxPsize"
        Me.TbxPsize.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TbxPsize.Properties.Appearance.Options.UseFont = True
        Me.TbxPsize.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxPsize.Size = New System.Drawing.Size(117, 24)
        Me.TbxPsize.TabIndex = 8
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
        Me.LabelControl15.TabIndex = 7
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
        Me.LabelControl12.TabIndex = 23
        Me.LabelControl12.Text = "REORDER-LEVEL :"
        '
        'TbxLastPrc
        '
        Me.TbxLastPrc.EnterMoveNextControl = True
        Me.TbxLastPrc.Location = New System.Drawing.Point(569, 98)
        Me.TbxLastPrc.Name = "TbxLastPrc"
        Me.TbxLastPrc.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TbxLastPrc.Properties.Appearance.Options.UseFont = True
        Me.TbxLastPrc.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxLastPrc.Properties.Mask.EditMask = "n4"
        Me.TbxLastPrc.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxLastPrc.Size = New System.Drawing.Size(117, 24)
        Me.TbxLastPrc.TabIndex = 18
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseTextOptions = True
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl9.Location = New System.Drawing.Point(459, 103)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(98, 16)
        Me.LabelControl9.TabIndex = 17
        Me.LabelControl9.Text = "ราคาซื้อหลังสุด :"
        '
        'TbxAVRPrc
        '
        Me.TbxAVRPrc.EnterMoveNextControl = True
        Me.TbxAVRPrc.Location = New System.Drawing.Point(140, 98)
        Me.TbxAVRPrc.Name = "TbxAVRPrc"
        Me.TbxAVRPrc.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TbxAVRPrc.Properties.Appearance.Options.UseFont = True
        Me.TbxAVRPrc.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxAVRPrc.Properties.Mask.EditMask = "n4"
        Me.TbxAVRPrc.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxAVRPrc.Size = New System.Drawing.Size(117, 24)
        Me.TbxAVRPrc.TabIndex = 15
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
        Me.LabelControl8.TabIndex = 14
        Me.LabelControl8.Text = "ราคาเฉลี่ย :"
        '
        'TbxStockQTY
        '
        Me.TbxStockQTY.EnterMoveNextControl = True
        Me.TbxStockQTY.Location = New System.Drawing.Point(569, 70)
        Me.TbxStockQTY.Name = "TbxStockQTY"
        Me.TbxStockQTY.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TbxStockQTY.Properties.Appearance.Options.UseFont = True
        Me.TbxStockQTY.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxStockQTY.Properties.Mask.EditMask = "n2"
        Me.TbxStockQTY.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxStockQTY.Size = New System.Drawing.Size(117, 24)
        Me.TbxStockQTY.TabIndex = 13
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseTextOptions = True
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl5.Location = New System.Drawing.Point(463, 75)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(94, 16)
        Me.LabelControl5.TabIndex = 12
        Me.LabelControl5.Text = "จำนวนคงเหลือ :"
        '
        'TbxMonth
        '
        Me.TbxMonth.EnterMoveNextControl = True
        Me.TbxMonth.Location = New System.Drawing.Point(140, 70)
        Me.TbxMonth.Name = "TbxMonth"
        Me.TbxMonth.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TbxMonth.Properties.Appearance.Options.UseFont = True
        Me.TbxMonth.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxMonth.Size = New System.Drawing.Size(27, 24)
        Me.TbxMonth.TabIndex = 10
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
        Me.LabelControl4.TabIndex = 9
        Me.LabelControl4.Text = "เดือนนี้เดือน :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.Location = New System.Drawing.Point(691, 17)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(92, 16)
        Me.LabelControl2.TabIndex = 4
        Me.LabelControl2.Text = "(XX-XXXXX-XX)"
        '
        'TbxPName
        '
        Me.TbxPName.EnterMoveNextControl = True
        Me.TbxPName.Location = New System.Drawing.Point(140, 42)
        Me.TbxPName.Name = "TbxPName"
        Me.TbxPName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TbxPName.Properties.Appearance.Options.UseFont = True
        Me.TbxPName.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxPName.Size = New System.Drawing.Size(323, 24)
        Me.TbxPName.TabIndex = 6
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
        Me.LabelControl1.TabIndex = 5
        Me.LabelControl1.Text = "ชื่อสินค้า :"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.Location = New System.Drawing.Point(453, 17)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(103, 16)
        Me.LabelControl3.TabIndex = 2
        Me.LabelControl3.Text = "รหัสแยกประเภท :"
        '
        'GroupControl3
        '
        Me.GroupControl3.Appearance.BackColor = System.Drawing.Color.Silver
        Me.GroupControl3.Appearance.Options.UseBackColor = True
        Me.GroupControl3.AppearanceCaption.BackColor = System.Drawing.Color.Silver
        Me.GroupControl3.AppearanceCaption.BackColor2 = System.Drawing.Color.Silver
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.Options.UseBackColor = True
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.Controls.Add(Me.TextEdit36)
        Me.GroupControl3.Controls.Add(Me.TbxEoyPrc)
        Me.GroupControl3.Controls.Add(Me.TbxEoyQty)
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
        Me.GroupControl3.Controls.Add(Me.TbxDecPrc)
        Me.GroupControl3.Controls.Add(Me.TbxOctPrc)
        Me.GroupControl3.Controls.Add(Me.TbxAugPrc)
        Me.GroupControl3.Controls.Add(Me.TbxJunPrc)
        Me.GroupControl3.Controls.Add(Me.TbxAprPrc)
        Me.GroupControl3.Controls.Add(Me.TbxFebPrc)
        Me.GroupControl3.Controls.Add(Me.TbxDecQty)
        Me.GroupControl3.Controls.Add(Me.TbxOctQty)
        Me.GroupControl3.Controls.Add(Me.TbxAugQty)
        Me.GroupControl3.Controls.Add(Me.TbxJunQty)
        Me.GroupControl3.Controls.Add(Me.TbxAprQty)
        Me.GroupControl3.Controls.Add(Me.TbxFebQty)
        Me.GroupControl3.Controls.Add(Me.TextEdit27)
        Me.GroupControl3.Controls.Add(Me.TextEdit28)
        Me.GroupControl3.Controls.Add(Me.TextEdit29)
        Me.GroupControl3.Controls.Add(Me.tbxNovPrc)
        Me.GroupControl3.Controls.Add(Me.tbxSepPrc)
        Me.GroupControl3.Controls.Add(Me.tbxJulPrc)
        Me.GroupControl3.Controls.Add(Me.tbxMayPrc)
        Me.GroupControl3.Controls.Add(Me.tbxMarPrc)
        Me.GroupControl3.Controls.Add(Me.tbxJanPrc)
        Me.GroupControl3.Controls.Add(Me.tbxNovQty)
        Me.GroupControl3.Controls.Add(Me.tbxSepQty)
        Me.GroupControl3.Controls.Add(Me.tbxJulQty)
        Me.GroupControl3.Controls.Add(Me.tbxMayQty)
        Me.GroupControl3.Controls.Add(Me.tbxMarQty)
        Me.GroupControl3.Controls.Add(Me.tbxJanQTY)
        Me.GroupControl3.Controls.Add(Me.TextEdit18)
        Me.GroupControl3.Controls.Add(Me.TextEdit17)
        Me.GroupControl3.Controls.Add(Me.TextEdit16)
        Me.GroupControl3.Location = New System.Drawing.Point(4, 220)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(858, 221)
        Me.GroupControl3.TabIndex = 1
        Me.GroupControl3.Text = "  จำนวนคงเหลือยกมา"
        '
        'TextEdit36
        '
        Me.TextEdit36.EditValue = "สิ้นปี"
        Me.TextEdit36.Enabled = False
        Me.TextEdit36.Location = New System.Drawing.Point(43, 185)
        Me.TextEdit36.Name = "TextEdit36"
        Me.TextEdit36.Properties.Appearance.BackColor = System.Drawing.Color.Thistle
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
        Me.TextEdit36.Size = New System.Drawing.Size(124, 22)
        Me.TextEdit36.TabIndex = 42
        '
        'TbxEoyPrc
        '
        Me.TbxEoyPrc.EnterMoveNextControl = True
        Me.TbxEoyPrc.Location = New System.Drawing.Point(275, 185)
        Me.TbxEoyPrc.Name = "TbxEoyPrc"
        Me.TbxEoyPrc.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxEoyPrc.Properties.Appearance.Options.UseFont = True
        Me.TbxEoyPrc.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxEoyPrc.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxEoyPrc.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxEoyPrc.Properties.Mask.EditMask = "n4"
        Me.TbxEoyPrc.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxEoyPrc.Size = New System.Drawing.Size(110, 22)
        Me.TbxEoyPrc.TabIndex = 44
        '
        'TbxEoyQty
        '
        Me.TbxEoyQty.EnterMoveNextControl = True
        Me.TbxEoyQty.Location = New System.Drawing.Point(166, 185)
        Me.TbxEoyQty.Name = "TbxEoyQty"
        Me.TbxEoyQty.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxEoyQty.Properties.Appearance.Options.UseFont = True
        Me.TbxEoyQty.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxEoyQty.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxEoyQty.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxEoyQty.Properties.Mask.EditMask = "n2"
        Me.TbxEoyQty.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxEoyQty.Size = New System.Drawing.Size(110, 22)
        Me.TbxEoyQty.TabIndex = 43
        '
        'TextEdit35
        '
        Me.TextEdit35.EditValue = "ธันวาคม"
        Me.TextEdit35.Enabled = False
        Me.TextEdit35.Location = New System.Drawing.Point(459, 164)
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
        Me.TextEdit35.Size = New System.Drawing.Size(124, 22)
        Me.TextEdit35.TabIndex = 39
        '
        'TextEdit34
        '
        Me.TextEdit34.EditValue = "มิถุนายน"
        Me.TextEdit34.Enabled = False
        Me.TextEdit34.Location = New System.Drawing.Point(459, 101)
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
        Me.TextEdit34.Size = New System.Drawing.Size(124, 22)
        Me.TextEdit34.TabIndex = 21
        '
        'TextEdit31
        '
        Me.TextEdit31.EditValue = "พฤษภาคม"
        Me.TextEdit31.Enabled = False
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
        Me.TextEdit31.Size = New System.Drawing.Size(124, 22)
        Me.TextEdit31.TabIndex = 18
        '
        'TextEdit32
        '
        Me.TextEdit32.EditValue = "เมษายน"
        Me.TextEdit32.Enabled = False
        Me.TextEdit32.Location = New System.Drawing.Point(459, 80)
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
        Me.TextEdit32.Size = New System.Drawing.Size(124, 22)
        Me.TextEdit32.TabIndex = 15
        '
        'TextEdit33
        '
        Me.TextEdit33.EditValue = "มีนาคม"
        Me.TextEdit33.Enabled = False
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
        Me.TextEdit33.Size = New System.Drawing.Size(124, 22)
        Me.TextEdit33.TabIndex = 12
        '
        'TextEdit25
        '
        Me.TextEdit25.EditValue = "พฤศจิกายน"
        Me.TextEdit25.Enabled = False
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
        Me.TextEdit25.Size = New System.Drawing.Size(124, 22)
        Me.TextEdit25.TabIndex = 36
        '
        'TextEdit26
        '
        Me.TextEdit26.EditValue = "ตุลาคม"
        Me.TextEdit26.Enabled = False
        Me.TextEdit26.Location = New System.Drawing.Point(459, 143)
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
        Me.TextEdit26.Size = New System.Drawing.Size(124, 22)
        Me.TextEdit26.TabIndex = 33
        '
        'TextEdit30
        '
        Me.TextEdit30.EditValue = "กันยายน"
        Me.TextEdit30.Enabled = False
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
        Me.TextEdit30.Size = New System.Drawing.Size(124, 22)
        Me.TextEdit30.TabIndex = 30
        '
        'TextEdit23
        '
        Me.TextEdit23.EditValue = "สิงหาคม"
        Me.TextEdit23.Enabled = False
        Me.TextEdit23.Location = New System.Drawing.Point(459, 122)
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
        Me.TextEdit23.Size = New System.Drawing.Size(124, 22)
        Me.TextEdit23.TabIndex = 27
        '
        'TextEdit24
        '
        Me.TextEdit24.EditValue = "กุมภาพันธ์"
        Me.TextEdit24.Enabled = False
        Me.TextEdit24.Location = New System.Drawing.Point(459, 59)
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
        Me.TextEdit24.Size = New System.Drawing.Size(124, 22)
        Me.TextEdit24.TabIndex = 9
        '
        'TextEdit21
        '
        Me.TextEdit21.EditValue = "กรกฏาคม"
        Me.TextEdit21.Enabled = False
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
        Me.TextEdit21.Size = New System.Drawing.Size(124, 22)
        Me.TextEdit21.TabIndex = 24
        '
        'TextEdit22
        '
        Me.TextEdit22.EditValue = "มกราคม"
        Me.TextEdit22.Enabled = False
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
        Me.TextEdit22.Size = New System.Drawing.Size(124, 22)
        Me.TextEdit22.TabIndex = 6
        '
        'TbxDecPrc
        '
        Me.TbxDecPrc.EnterMoveNextControl = True
        Me.TbxDecPrc.Location = New System.Drawing.Point(691, 164)
        Me.TbxDecPrc.Name = "TbxDecPrc"
        Me.TbxDecPrc.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxDecPrc.Properties.Appearance.Options.UseFont = True
        Me.TbxDecPrc.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxDecPrc.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxDecPrc.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxDecPrc.Properties.Mask.EditMask = "n4"
        Me.TbxDecPrc.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxDecPrc.Size = New System.Drawing.Size(110, 22)
        Me.TbxDecPrc.TabIndex = 41
        '
        'TbxOctPrc
        '
        Me.TbxOctPrc.EnterMoveNextControl = True
        Me.TbxOctPrc.Location = New System.Drawing.Point(691, 143)
        Me.TbxOctPrc.Name = "TbxOctPrc"
        Me.TbxOctPrc.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxOctPrc.Properties.Appearance.Options.UseFont = True
        Me.TbxOctPrc.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxOctPrc.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxOctPrc.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxOctPrc.Properties.Mask.EditMask = "n4"
        Me.TbxOctPrc.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxOctPrc.Size = New System.Drawing.Size(110, 22)
        Me.TbxOctPrc.TabIndex = 35
        '
        'TbxAugPrc
        '
        Me.TbxAugPrc.EnterMoveNextControl = True
        Me.TbxAugPrc.Location = New System.Drawing.Point(691, 122)
        Me.TbxAugPrc.Name = "TbxAugPrc"
        Me.TbxAugPrc.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxAugPrc.Properties.Appearance.Options.UseFont = True
        Me.TbxAugPrc.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxAugPrc.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxAugPrc.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxAugPrc.Properties.Mask.EditMask = "n4"
        Me.TbxAugPrc.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxAugPrc.Size = New System.Drawing.Size(110, 22)
        Me.TbxAugPrc.TabIndex = 29
        '
        'TbxJunPrc
        '
        Me.TbxJunPrc.EnterMoveNextControl = True
        Me.TbxJunPrc.Location = New System.Drawing.Point(691, 101)
        Me.TbxJunPrc.Name = "TbxJunPrc"
        Me.TbxJunPrc.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxJunPrc.Properties.Appearance.Options.UseFont = True
        Me.TbxJunPrc.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxJunPrc.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxJunPrc.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxJunPrc.Properties.Mask.EditMask = "n4"
        Me.TbxJunPrc.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxJunPrc.Size = New System.Drawing.Size(110, 22)
        Me.TbxJunPrc.TabIndex = 23
        '
        'TbxAprPrc
        '
        Me.TbxAprPrc.EnterMoveNextControl = True
        Me.TbxAprPrc.Location = New System.Drawing.Point(691, 80)
        Me.TbxAprPrc.Name = "TbxAprPrc"
        Me.TbxAprPrc.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxAprPrc.Properties.Appearance.Options.UseFont = True
        Me.TbxAprPrc.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxAprPrc.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxAprPrc.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxAprPrc.Properties.Mask.EditMask = "n4"
        Me.TbxAprPrc.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxAprPrc.Size = New System.Drawing.Size(110, 22)
        Me.TbxAprPrc.TabIndex = 17
        '
        'TbxFebPrc
        '
        Me.TbxFebPrc.EnterMoveNextControl = True
        Me.TbxFebPrc.Location = New System.Drawing.Point(691, 59)
        Me.TbxFebPrc.Name = "TbxFebPrc"
        Me.TbxFebPrc.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxFebPrc.Properties.Appearance.Options.UseFont = True
        Me.TbxFebPrc.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxFebPrc.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxFebPrc.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxFebPrc.Properties.Mask.EditMask = "n4"
        Me.TbxFebPrc.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxFebPrc.Size = New System.Drawing.Size(110, 22)
        Me.TbxFebPrc.TabIndex = 11
        '
        'TbxDecQty
        '
        Me.TbxDecQty.EnterMoveNextControl = True
        Me.TbxDecQty.Location = New System.Drawing.Point(582, 164)
        Me.TbxDecQty.Name = "TbxDecQty"
        Me.TbxDecQty.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxDecQty.Properties.Appearance.Options.UseFont = True
        Me.TbxDecQty.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxDecQty.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxDecQty.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxDecQty.Properties.Mask.EditMask = "n2"
        Me.TbxDecQty.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxDecQty.Size = New System.Drawing.Size(110, 22)
        Me.TbxDecQty.TabIndex = 40
        '
        'TbxOctQty
        '
        Me.TbxOctQty.EnterMoveNextControl = True
        Me.TbxOctQty.Location = New System.Drawing.Point(582, 143)
        Me.TbxOctQty.Name = "TbxOctQty"
        Me.TbxOctQty.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxOctQty.Properties.Appearance.Options.UseFont = True
        Me.TbxOctQty.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxOctQty.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxOctQty.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxOctQty.Properties.Mask.EditMask = "n2"
        Me.TbxOctQty.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxOctQty.Size = New System.Drawing.Size(110, 22)
        Me.TbxOctQty.TabIndex = 34
        '
        'TbxAugQty
        '
        Me.TbxAugQty.EnterMoveNextControl = True
        Me.TbxAugQty.Location = New System.Drawing.Point(582, 122)
        Me.TbxAugQty.Name = "TbxAugQty"
        Me.TbxAugQty.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxAugQty.Properties.Appearance.Options.UseFont = True
        Me.TbxAugQty.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxAugQty.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxAugQty.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxAugQty.Properties.Mask.EditMask = "n2"
        Me.TbxAugQty.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxAugQty.Size = New System.Drawing.Size(110, 22)
        Me.TbxAugQty.TabIndex = 28
        '
        'TbxJunQty
        '
        Me.TbxJunQty.EnterMoveNextControl = True
        Me.TbxJunQty.Location = New System.Drawing.Point(582, 101)
        Me.TbxJunQty.Name = "TbxJunQty"
        Me.TbxJunQty.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxJunQty.Properties.Appearance.Options.UseFont = True
        Me.TbxJunQty.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxJunQty.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxJunQty.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxJunQty.Properties.Mask.EditMask = "n2"
        Me.TbxJunQty.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxJunQty.Size = New System.Drawing.Size(110, 22)
        Me.TbxJunQty.TabIndex = 22
        '
        'TbxAprQty
        '
        Me.TbxAprQty.EnterMoveNextControl = True
        Me.TbxAprQty.Location = New System.Drawing.Point(582, 80)
        Me.TbxAprQty.Name = "TbxAprQty"
        Me.TbxAprQty.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxAprQty.Properties.Appearance.Options.UseFont = True
        Me.TbxAprQty.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxAprQty.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxAprQty.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxAprQty.Properties.Mask.EditMask = "n2"
        Me.TbxAprQty.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxAprQty.Size = New System.Drawing.Size(110, 22)
        Me.TbxAprQty.TabIndex = 16
        '
        'TbxFebQty
        '
        Me.TbxFebQty.EnterMoveNextControl = True
        Me.TbxFebQty.Location = New System.Drawing.Point(582, 59)
        Me.TbxFebQty.Name = "TbxFebQty"
        Me.TbxFebQty.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxFebQty.Properties.Appearance.Options.UseFont = True
        Me.TbxFebQty.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxFebQty.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxFebQty.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxFebQty.Properties.Mask.EditMask = "n2"
        Me.TbxFebQty.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxFebQty.Size = New System.Drawing.Size(110, 22)
        Me.TbxFebQty.TabIndex = 10
        '
        'TextEdit27
        '
        Me.TextEdit27.EditValue = "ราคาเฉลี่ย"
        Me.TextEdit27.Enabled = False
        Me.TextEdit27.Location = New System.Drawing.Point(691, 38)
        Me.TextEdit27.Name = "TextEdit27"
        Me.TextEdit27.Properties.Appearance.BackColor = System.Drawing.Color.Thistle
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
        Me.TextEdit27.Size = New System.Drawing.Size(110, 22)
        Me.TextEdit27.TabIndex = 5
        '
        'TextEdit28
        '
        Me.TextEdit28.EditValue = "จำนวนยกมา"
        Me.TextEdit28.Enabled = False
        Me.TextEdit28.Location = New System.Drawing.Point(582, 38)
        Me.TextEdit28.Name = "TextEdit28"
        Me.TextEdit28.Properties.Appearance.BackColor = System.Drawing.Color.Thistle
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
        Me.TextEdit28.Size = New System.Drawing.Size(110, 22)
        Me.TextEdit28.TabIndex = 4
        '
        'TextEdit29
        '
        Me.TextEdit29.EditValue = "เดือน"
        Me.TextEdit29.Enabled = False
        Me.TextEdit29.Location = New System.Drawing.Point(459, 38)
        Me.TextEdit29.Name = "TextEdit29"
        Me.TextEdit29.Properties.Appearance.BackColor = System.Drawing.Color.Thistle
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
        Me.TextEdit29.Size = New System.Drawing.Size(124, 22)
        Me.TextEdit29.TabIndex = 3
        '
        'tbxNovPrc
        '
        Me.tbxNovPrc.EnterMoveNextControl = True
        Me.tbxNovPrc.Location = New System.Drawing.Point(275, 164)
        Me.tbxNovPrc.Name = "tbxNovPrc"
        Me.tbxNovPrc.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxNovPrc.Properties.Appearance.Options.UseFont = True
        Me.tbxNovPrc.Properties.Appearance.Options.UseTextOptions = True
        Me.tbxNovPrc.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.tbxNovPrc.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.tbxNovPrc.Properties.Mask.EditMask = "n4"
        Me.tbxNovPrc.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.tbxNovPrc.Size = New System.Drawing.Size(110, 22)
        Me.tbxNovPrc.TabIndex = 38
        '
        'tbxSepPrc
        '
        Me.tbxSepPrc.EnterMoveNextControl = True
        Me.tbxSepPrc.Location = New System.Drawing.Point(275, 143)
        Me.tbxSepPrc.Name = "tbxSepPrc"
        Me.tbxSepPrc.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxSepPrc.Properties.Appearance.Options.UseFont = True
        Me.tbxSepPrc.Properties.Appearance.Options.UseTextOptions = True
        Me.tbxSepPrc.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.tbxSepPrc.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.tbxSepPrc.Properties.Mask.EditMask = "n4"
        Me.tbxSepPrc.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.tbxSepPrc.Size = New System.Drawing.Size(110, 22)
        Me.tbxSepPrc.TabIndex = 32
        '
        'tbxJulPrc
        '
        Me.tbxJulPrc.EnterMoveNextControl = True
        Me.tbxJulPrc.Location = New System.Drawing.Point(275, 122)
        Me.tbxJulPrc.Name = "tbxJulPrc"
        Me.tbxJulPrc.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxJulPrc.Properties.Appearance.Options.UseFont = True
        Me.tbxJulPrc.Properties.Appearance.Options.UseTextOptions = True
        Me.tbxJulPrc.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.tbxJulPrc.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.tbxJulPrc.Properties.Mask.EditMask = "n4"
        Me.tbxJulPrc.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.tbxJulPrc.Size = New System.Drawing.Size(110, 22)
        Me.tbxJulPrc.TabIndex = 26
        '
        'tbxMayPrc
        '
        Me.tbxMayPrc.EnterMoveNextControl = True
        Me.tbxMayPrc.Location = New System.Drawing.Point(275, 101)
        Me.tbxMayPrc.Name = "tbxMayPrc"
        Me.tbxMayPrc.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxMayPrc.Properties.Appearance.Options.UseFont = True
        Me.tbxMayPrc.Properties.Appearance.Options.UseTextOptions = True
        Me.tbxMayPrc.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.tbxMayPrc.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.tbxMayPrc.Properties.Mask.EditMask = "n4"
        Me.tbxMayPrc.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.tbxMayPrc.Size = New System.Drawing.Size(110, 22)
        Me.tbxMayPrc.TabIndex = 20
        '
        'tbxMarPrc
        '
        Me.tbxMarPrc.EnterMoveNextControl = True
        Me.tbxMarPrc.Location = New System.Drawing.Point(275, 80)
        Me.tbxMarPrc.Name = "tbxMarPrc"
        Me.tbxMarPrc.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxMarPrc.Properties.Appearance.Options.UseFont = True
        Me.tbxMarPrc.Properties.Appearance.Options.UseTextOptions = True
        Me.tbxMarPrc.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.tbxMarPrc.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.tbxMarPrc.Properties.Mask.EditMask = "n4"
        Me.tbxMarPrc.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.tbxMarPrc.Size = New System.Drawing.Size(110, 22)
        Me.tbxMarPrc.TabIndex = 14
        '
        'tbxJanPrc
        '
        Me.tbxJanPrc.EnterMoveNextControl = True
        Me.tbxJanPrc.Location = New System.Drawing.Point(275, 59)
        Me.tbxJanPrc.Name = "tbxJanPrc"
        Me.tbxJanPrc.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxJanPrc.Properties.Appearance.Options.UseFont = True
        Me.tbxJanPrc.Properties.Appearance.Options.UseTextOptions = True
        Me.tbxJanPrc.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.tbxJanPrc.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.tbxJanPrc.Properties.Mask.EditMask = "n4"
        Me.tbxJanPrc.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.tbxJanPrc.Size = New System.Drawing.Size(110, 22)
        Me.tbxJanPrc.TabIndex = 8
        '
        'tbxNovQty
        '
        Me.tbxNovQty.EnterMoveNextControl = True
        Me.tbxNovQty.Location = New System.Drawing.Point(166, 164)
        Me.tbxNovQty.Name = "tbxNovQty"
        Me.tbxNovQty.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxNovQty.Properties.Appearance.Options.UseFont = True
        Me.tbxNovQty.Properties.Appearance.Options.UseTextOptions = True
        Me.tbxNovQty.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.tbxNovQty.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.tbxNovQty.Properties.Mask.EditMask = "n2"
        Me.tbxNovQty.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.tbxNovQty.Size = New System.Drawing.Size(110, 22)
        Me.tbxNovQty.TabIndex = 37
        '
        'tbxSepQty
        '
        Me.tbxSepQty.EnterMoveNextControl = True
        Me.tbxSepQty.Location = New System.Drawing.Point(166, 143)
        Me.tbxSepQty.Name = "tbxSepQty"
        Me.tbxSepQty.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxSepQty.Properties.Appearance.Options.UseFont = True
        Me.tbxSepQty.Properties.Appearance.Options.UseTextOptions = True
        Me.tbxSepQty.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.tbxSepQty.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.tbxSepQty.Properties.Mask.EditMask = "n2"
        Me.tbxSepQty.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.tbxSepQty.Size = New System.Drawing.Size(110, 22)
        Me.tbxSepQty.TabIndex = 31
        '
        'tbxJulQty
        '
        Me.tbxJulQty.EnterMoveNextControl = True
        Me.tbxJulQty.Location = New System.Drawing.Point(166, 122)
        Me.tbxJulQty.Name = "tbxJulQty"
        Me.tbxJulQty.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxJulQty.Properties.Appearance.Options.UseFont = True
        Me.tbxJulQty.Properties.Appearance.Options.UseTextOptions = True
        Me.tbxJulQty.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.tbxJulQty.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.tbxJulQty.Properties.Mask.EditMask = "n2"
        Me.tbxJulQty.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.tbxJulQty.Size = New System.Drawing.Size(110, 22)
        Me.tbxJulQty.TabIndex = 25
        '
        'tbxMayQty
        '
        Me.tbxMayQty.EnterMoveNextControl = True
        Me.tbxMayQty.Location = New System.Drawing.Point(166, 101)
        Me.tbxMayQty.Name = "tbxMayQty"
        Me.tbxMayQty.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxMayQty.Properties.Appearance.Options.UseFont = True
        Me.tbxMayQty.Properties.Appearance.Options.UseTextOptions = True
        Me.tbxMayQty.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.tbxMayQty.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.tbxMayQty.Properties.Mask.EditMask = "n2"
        Me.tbxMayQty.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.tbxMayQty.Size = New System.Drawing.Size(110, 22)
        Me.tbxMayQty.TabIndex = 19
        '
        'tbxMarQty
        '
        Me.tbxMarQty.EnterMoveNextControl = True
        Me.tbxMarQty.Location = New System.Drawing.Point(166, 80)
        Me.tbxMarQty.Name = "tbxMarQty"
        Me.tbxMarQty.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxMarQty.Properties.Appearance.Options.UseFont = True
        Me.tbxMarQty.Properties.Appearance.Options.UseTextOptions = True
        Me.tbxMarQty.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.tbxMarQty.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.tbxMarQty.Properties.Mask.EditMask = "n2"
        Me.tbxMarQty.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.tbxMarQty.Size = New System.Drawing.Size(110, 22)
        Me.tbxMarQty.TabIndex = 13
        '
        'tbxJanQTY
        '
        Me.tbxJanQTY.EnterMoveNextControl = True
        Me.tbxJanQTY.Location = New System.Drawing.Point(166, 59)
        Me.tbxJanQTY.Name = "tbxJanQTY"
        Me.tbxJanQTY.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxJanQTY.Properties.Appearance.Options.UseFont = True
        Me.tbxJanQTY.Properties.Appearance.Options.UseTextOptions = True
        Me.tbxJanQTY.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.tbxJanQTY.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.tbxJanQTY.Properties.Mask.EditMask = "n2"
        Me.tbxJanQTY.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.tbxJanQTY.Size = New System.Drawing.Size(110, 22)
        Me.tbxJanQTY.TabIndex = 7
        '
        'TextEdit18
        '
        Me.TextEdit18.EditValue = "ราคาเฉลี่ย"
        Me.TextEdit18.Enabled = False
        Me.TextEdit18.Location = New System.Drawing.Point(275, 38)
        Me.TextEdit18.Name = "TextEdit18"
        Me.TextEdit18.Properties.Appearance.BackColor = System.Drawing.Color.Thistle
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
        Me.TextEdit18.Size = New System.Drawing.Size(110, 22)
        Me.TextEdit18.TabIndex = 2
        '
        'TextEdit17
        '
        Me.TextEdit17.EditValue = "จำนวนยกมา"
        Me.TextEdit17.Enabled = False
        Me.TextEdit17.Location = New System.Drawing.Point(166, 38)
        Me.TextEdit17.Name = "TextEdit17"
        Me.TextEdit17.Properties.Appearance.BackColor = System.Drawing.Color.Thistle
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
        Me.TextEdit17.Size = New System.Drawing.Size(110, 22)
        Me.TextEdit17.TabIndex = 1
        '
        'TextEdit16
        '
        Me.TextEdit16.EditValue = "เดือน"
        Me.TextEdit16.Enabled = False
        Me.TextEdit16.Location = New System.Drawing.Point(43, 38)
        Me.TextEdit16.Name = "TextEdit16"
        Me.TextEdit16.Properties.Appearance.BackColor = System.Drawing.Color.Thistle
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
        Me.TextEdit16.Size = New System.Drawing.Size(124, 22)
        Me.TextEdit16.TabIndex = 0
        '
        'SqlConn
        '
        Me.SqlConn.FireInfoMessageEventOnUserErrors = False
        '
        'XtraScrollableControl1
        '
        Me.XtraScrollableControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraScrollableControl1.Controls.Add(Me.GroupControl1)
        Me.XtraScrollableControl1.Controls.Add(Me.GroupControl3)
        Me.XtraScrollableControl1.Location = New System.Drawing.Point(0, 76)
        Me.XtraScrollableControl1.Name = "XtraScrollableControl1"
        Me.XtraScrollableControl1.Size = New System.Drawing.Size(867, 441)
        Me.XtraScrollableControl1.TabIndex = 1
        '
        'TbxPCode
        '
        Me.TbxPCode.Location = New System.Drawing.Point(568, 14)
        Me.TbxPCode.Name = "TbxPCode"
        Me.TbxPCode.Size = New System.Drawing.Size(117, 22)
        Me.TbxPCode.TabIndex = 3
        '
        'STD04
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(867, 571)
        Me.Controls.Add(Me.btnCLEAR)
        Me.Controls.Add(Me.btnCANCEL)
        Me.Controls.Add(Me.XtraScrollableControl1)
        Me.Controls.Add(Me.btnSAVE)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupControl2)
        Me.Name = "STD04"
        Me.Text = "STD04"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.tbxUPDATEDATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxUSERID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.TbxYear.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSTDPrc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOrderQTY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxReorder.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLastVcode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLastDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPsize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLastPrc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAVRPrc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxStockQTY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMonth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.TextEdit36.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxEoyPrc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxEoyQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.TbxDecPrc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOctPrc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAugPrc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxJunPrc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAprPrc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxFebPrc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDecQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOctQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAugQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxJunQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAprQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxFebQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit27.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit28.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit29.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxNovPrc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxSepPrc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxJulPrc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxMayPrc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxMarPrc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxJanPrc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxNovQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxSepQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxJulQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxMayQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxMarQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxJanQTY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit18.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit17.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit16.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraScrollableControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
