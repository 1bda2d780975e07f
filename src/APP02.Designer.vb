<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class APP02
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(APP02))
        Me.btnCLEAR = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.tbxUPDATE_DATE = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.tbxUSER_ID = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.btnSAVE = New DevExpress.XtraEditors.SimpleButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblScreenName = New DevExpress.XtraEditors.LabelControl()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.MemoEdit1 = New DevExpress.XtraEditors.MemoEdit()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.TbxDate = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxPAY_DATE = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxPAY_NO = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxBANK_AC = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxVABV = New DevExpress.XtraEditors.TextEdit()
        Me.TbxPAY_AMT = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxTAX_AMT = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxTOTAL_AMT = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.CboVCODE = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CboBANK_CODE = New DevExpress.XtraEditors.ComboBoxEdit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.tbxUPDATE_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxUSER_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.TbxDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPAY_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPAY_NO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBANK_AC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVABV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPAY_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTAX_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.TbxTOTAL_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboVCODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboBANK_CODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCLEAR
        '
        Me.btnCLEAR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCLEAR.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnCLEAR.Appearance.Options.UseFont = True
        Me.btnCLEAR.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnCLEAR.Image = My.Resources.Resources.refresh_32
        Me.btnCLEAR.Location = New System.Drawing.Point(629, 464)
        Me.btnCLEAR.Name = "btnCLEAR"
        Me.btnCLEAR.Size = New System.Drawing.Size(86, 42)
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
        Me.GroupControl1.Location = New System.Drawing.Point(12, 464)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(469, 42)
        Me.GroupControl1.TabIndex = 5
        Me.GroupControl1.Text = "GroupControl1"
        '
        'tbxUPDATE_DATE
        '
        Me.tbxUPDATE_DATE.Enabled = False
        Me.tbxUPDATE_DATE.Location = New System.Drawing.Point(280, 10)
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
        Me.tbxUPDATE_DATE.Size = New System.Drawing.Size(172, 24)
        Me.tbxUPDATE_DATE.TabIndex = 1
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseTextOptions = True
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl7.Location = New System.Drawing.Point(193, 13)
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
        'btnSAVE
        '
        Me.btnSAVE.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSAVE.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnSAVE.Appearance.Options.UseFont = True
        Me.btnSAVE.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnSAVE.Image = My.Resources.Resources.diskette_32_Green
        Me.btnSAVE.Location = New System.Drawing.Point(528, 464)
        Me.btnSAVE.Name = "btnSAVE"
        Me.btnSAVE.Size = New System.Drawing.Size(95, 42)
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
        Me.Panel1.Size = New System.Drawing.Size(727, 70)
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
        Me.lblScreenName.Size = New System.Drawing.Size(390, 41)
        Me.lblScreenName.TabIndex = 0
        Me.lblScreenName.Text = "APP02  โปรแกรมกรอกหักภาษี ณ.ที่จ่าย"
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = My.Resources.Resources.header_logo
        Me.PictureBox1.Location = New System.Drawing.Point(657, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.Controls.Add(Me.MemoEdit1)
        Me.GroupControl3.Location = New System.Drawing.Point(12, 76)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(703, 128)
        Me.GroupControl3.TabIndex = 73
        Me.GroupControl3.Text = " Note!!!"
        '
        'MemoEdit1
        '
        Me.MemoEdit1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MemoEdit1.EditValue = resources.GetString("MemoEdit1.EditValue")
        Me.MemoEdit1.Location = New System.Drawing.Point(2, 20)
        Me.MemoEdit1.Name = "MemoEdit1"
        Me.MemoEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MemoEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.MemoEdit1.Properties.Appearance.Options.UseFont = True
        Me.MemoEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.MemoEdit1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.MemoEdit1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.MemoEdit1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.MemoEdit1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.MemoEdit1.Properties.ReadOnly = True
        Me.MemoEdit1.Properties.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MemoEdit1.Size = New System.Drawing.Size(699, 106)
        Me.MemoEdit1.TabIndex = 0
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.CboBANK_CODE)
        Me.GroupControl2.Controls.Add(Me.CboVCODE)
        Me.GroupControl2.Controls.Add(Me.TbxDate)
        Me.GroupControl2.Controls.Add(Me.LabelControl1)
        Me.GroupControl2.Controls.Add(Me.TbxPAY_DATE)
        Me.GroupControl2.Controls.Add(Me.LabelControl13)
        Me.GroupControl2.Controls.Add(Me.LabelControl2)
        Me.GroupControl2.Controls.Add(Me.LabelControl3)
        Me.GroupControl2.Controls.Add(Me.TbxPAY_NO)
        Me.GroupControl2.Controls.Add(Me.LabelControl5)
        Me.GroupControl2.Controls.Add(Me.TbxBANK_AC)
        Me.GroupControl2.Controls.Add(Me.LabelControl4)
        Me.GroupControl2.Controls.Add(Me.TbxVABV)
        Me.GroupControl2.Location = New System.Drawing.Point(12, 210)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.ShowCaption = False
        Me.GroupControl2.Size = New System.Drawing.Size(703, 144)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "GroupControl2"
        '
        'TbxDate
        '
        Me.TbxDate.EnterMoveNextControl = True
        Me.TbxDate.Location = New System.Drawing.Point(144, 8)
        Me.TbxDate.Name = "TbxDate"
        Me.TbxDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxDate.Properties.Appearance.Options.UseFont = True
        Me.TbxDate.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxDate.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxDate.Properties.ReadOnly = True
        Me.TbxDate.Size = New System.Drawing.Size(96, 24)
        Me.TbxDate.TabIndex = 0
        Me.TbxDate.TabStop = False
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.Location = New System.Drawing.Point(104, 13)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(34, 16)
        Me.LabelControl1.TabIndex = 138
        Me.LabelControl1.Text = "วันที่ :"
        '
        'TbxPAY_DATE
        '
        Me.TbxPAY_DATE.EnterMoveNextControl = True
        Me.TbxPAY_DATE.Location = New System.Drawing.Point(561, 39)
        Me.TbxPAY_DATE.Name = "TbxPAY_DATE"
        Me.TbxPAY_DATE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxPAY_DATE.Properties.Appearance.Options.UseFont = True
        Me.TbxPAY_DATE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxPAY_DATE.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxPAY_DATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxPAY_DATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxPAY_DATE.Properties.Mask.ShowPlaceHolders = False
        Me.TbxPAY_DATE.Properties.ReadOnly = True
        Me.TbxPAY_DATE.Size = New System.Drawing.Size(96, 24)
        Me.TbxPAY_DATE.TabIndex = 3
        Me.TbxPAY_DATE.TabStop = False
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseTextOptions = True
        Me.LabelControl13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl13.Location = New System.Drawing.Point(497, 44)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(58, 16)
        Me.LabelControl13.TabIndex = 136
        Me.LabelControl13.Text = "วันที่จ่าย :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.Location = New System.Drawing.Point(95, 43)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(43, 16)
        Me.LabelControl2.TabIndex = 3
        Me.LabelControl2.Text = "ผู้ขาย :"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.Location = New System.Drawing.Point(270, 43)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(63, 16)
        Me.LabelControl3.TabIndex = 5
        Me.LabelControl3.Text = "เลขที่จ่าย :"
        '
        'TbxPAY_NO
        '
        Me.TbxPAY_NO.Location = New System.Drawing.Point(339, 39)
        Me.TbxPAY_NO.Name = "TbxPAY_NO"
        Me.TbxPAY_NO.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxPAY_NO.Properties.Appearance.Options.UseFont = True
        Me.TbxPAY_NO.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxPAY_NO.Properties.ReadOnly = True
        Me.TbxPAY_NO.Size = New System.Drawing.Size(130, 24)
        Me.TbxPAY_NO.TabIndex = 2
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseTextOptions = True
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl5.Location = New System.Drawing.Point(88, 73)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(50, 16)
        Me.LabelControl5.TabIndex = 7
        Me.LabelControl5.Text = "ชื่อร้าน :"
        '
        'TbxBANK_AC
        '
        Me.TbxBANK_AC.Location = New System.Drawing.Point(246, 98)
        Me.TbxBANK_AC.Name = "TbxBANK_AC"
        Me.TbxBANK_AC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxBANK_AC.Properties.Appearance.Options.UseFont = True
        Me.TbxBANK_AC.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxBANK_AC.Properties.ReadOnly = True
        Me.TbxBANK_AC.Size = New System.Drawing.Size(96, 24)
        Me.TbxBANK_AC.TabIndex = 6
        Me.TbxBANK_AC.TabStop = False
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.Location = New System.Drawing.Point(70, 103)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(68, 16)
        Me.LabelControl4.TabIndex = 8
        Me.LabelControl4.Text = "จ่าย Bank :"
        '
        'TbxVABV
        '
        Me.TbxVABV.Location = New System.Drawing.Point(144, 68)
        Me.TbxVABV.Name = "TbxVABV"
        Me.TbxVABV.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxVABV.Properties.Appearance.Options.UseFont = True
        Me.TbxVABV.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxVABV.Properties.ReadOnly = True
        Me.TbxVABV.Size = New System.Drawing.Size(325, 24)
        Me.TbxVABV.TabIndex = 4
        Me.TbxVABV.TabStop = False
        '
        'TbxPAY_AMT
        '
        Me.TbxPAY_AMT.EnterMoveNextControl = True
        Me.TbxPAY_AMT.Location = New System.Drawing.Point(144, 30)
        Me.TbxPAY_AMT.Name = "TbxPAY_AMT"
        Me.TbxPAY_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxPAY_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxPAY_AMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxPAY_AMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxPAY_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxPAY_AMT.Properties.Mask.EditMask = "n"
        Me.TbxPAY_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxPAY_AMT.Size = New System.Drawing.Size(129, 24)
        Me.TbxPAY_AMT.TabIndex = 0
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseTextOptions = True
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl8.Location = New System.Drawing.Point(62, 34)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(76, 16)
        Me.LabelControl8.TabIndex = 10
        Me.LabelControl8.Text = "ชำระเจ้าหนี้ :"
        '
        'TbxTAX_AMT
        '
        Me.TbxTAX_AMT.EnterMoveNextControl = True
        Me.TbxTAX_AMT.Location = New System.Drawing.Point(458, 30)
        Me.TbxTAX_AMT.Name = "TbxTAX_AMT"
        Me.TbxTAX_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxTAX_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxTAX_AMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxTAX_AMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxTAX_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxTAX_AMT.Properties.Mask.EditMask = "n"
        Me.TbxTAX_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxTAX_AMT.Size = New System.Drawing.Size(129, 24)
        Me.TbxTAX_AMT.TabIndex = 1
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseTextOptions = True
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl9.Location = New System.Drawing.Point(334, 34)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(118, 16)
        Me.LabelControl9.TabIndex = 12
        Me.LabelControl9.Text = "ชำระภาษี ณ ที่จ่าย :"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseTextOptions = True
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl11.Location = New System.Drawing.Point(282, 34)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(23, 16)
        Me.LabelControl11.TabIndex = 14
        Me.LabelControl11.Text = "บาท"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseTextOptions = True
        Me.LabelControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl12.Location = New System.Drawing.Point(593, 34)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(23, 16)
        Me.LabelControl12.TabIndex = 15
        Me.LabelControl12.Text = "บาท"
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.Controls.Add(Me.LabelControl14)
        Me.GroupControl4.Controls.Add(Me.TbxTOTAL_AMT)
        Me.GroupControl4.Controls.Add(Me.LabelControl15)
        Me.GroupControl4.Controls.Add(Me.LabelControl8)
        Me.GroupControl4.Controls.Add(Me.TbxPAY_AMT)
        Me.GroupControl4.Controls.Add(Me.LabelControl11)
        Me.GroupControl4.Controls.Add(Me.LabelControl12)
        Me.GroupControl4.Controls.Add(Me.LabelControl9)
        Me.GroupControl4.Controls.Add(Me.TbxTAX_AMT)
        Me.GroupControl4.Location = New System.Drawing.Point(12, 360)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(703, 98)
        Me.GroupControl4.TabIndex = 2
        Me.GroupControl4.Text = "จำนวนเงิน"
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Appearance.Options.UseTextOptions = True
        Me.LabelControl14.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl14.Location = New System.Drawing.Point(106, 63)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(32, 16)
        Me.LabelControl14.TabIndex = 17
        Me.LabelControl14.Text = "รวม :"
        '
        'TbxTOTAL_AMT
        '
        Me.TbxTOTAL_AMT.Location = New System.Drawing.Point(144, 59)
        Me.TbxTOTAL_AMT.Name = "TbxTOTAL_AMT"
        Me.TbxTOTAL_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxTOTAL_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxTOTAL_AMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxTOTAL_AMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxTOTAL_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxTOTAL_AMT.Properties.Mask.EditMask = "n"
        Me.TbxTOTAL_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxTOTAL_AMT.Properties.ReadOnly = True
        Me.TbxTOTAL_AMT.Size = New System.Drawing.Size(129, 24)
        Me.TbxTOTAL_AMT.TabIndex = 2
        Me.TbxTOTAL_AMT.TabStop = False
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Appearance.Options.UseTextOptions = True
        Me.LabelControl15.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl15.Location = New System.Drawing.Point(282, 63)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(23, 16)
        Me.LabelControl15.TabIndex = 18
        Me.LabelControl15.Text = "บาท"
        '
        'CboVCODE
        '
        Me.CboVCODE.EnterMoveNextControl = True
        Me.CboVCODE.Location = New System.Drawing.Point(144, 39)
        Me.CboVCODE.Name = "CboVCODE"
        Me.CboVCODE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboVCODE.Properties.Appearance.Options.UseFont = True
        Me.CboVCODE.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboVCODE.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CboVCODE.Size = New System.Drawing.Size(96, 22)
        Me.CboVCODE.TabIndex = 1
        '
        'CboBANK_CODE
        '
        Me.CboBANK_CODE.EnterMoveNextControl = True
        Me.CboBANK_CODE.Location = New System.Drawing.Point(144, 99)
        Me.CboBANK_CODE.Name = "CboBANK_CODE"
        Me.CboBANK_CODE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboBANK_CODE.Properties.Appearance.Options.UseFont = True
        Me.CboBANK_CODE.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboBANK_CODE.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CboBANK_CODE.Size = New System.Drawing.Size(96, 22)
        Me.CboBANK_CODE.TabIndex = 5
        '
        'APP02
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(727, 518)
        Me.Controls.Add(Me.GroupControl4)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.btnCLEAR)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.btnSAVE)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "APP02"
        Me.Text = "APP02"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.tbxUPDATE_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxUSER_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.TbxDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPAY_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPAY_NO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBANK_AC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVABV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPAY_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTAX_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.TbxTOTAL_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboVCODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboBANK_CODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnCLEAR As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents tbxUPDATE_DATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tbxUSER_ID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnSAVE As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblScreenName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents MemoEdit1 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxPAY_NO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxVABV As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxTAX_AMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxPAY_AMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxPAY_DATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxTOTAL_AMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxBANK_AC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CboVCODE As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents CboBANK_CODE As DevExpress.XtraEditors.ComboBoxEdit
End Class
