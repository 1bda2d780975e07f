<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PSD04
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
        Me.TbxYEAR = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl
        Me.TbxGROUP_PCODE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.tbxUPDATE_DATE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl34 = New DevExpress.XtraEditors.LabelControl
        Me.tbxUSER_ID = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl35 = New DevExpress.XtraEditors.LabelControl
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lblScreenName = New DevExpress.XtraEditors.LabelControl
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.TextEdit35 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit34 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit31 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit32 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit33 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit25 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit26 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit30 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit23 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit21 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit22 = New DevExpress.XtraEditors.TextEdit
        Me.TbxDEC_AMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxOCT_AMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxAUG_AMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxJUN_AMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxAPR_AMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxFEB_AMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxNOV_AMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxSEP_AMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxJUL_AMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxMAY_AMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxMAR_AMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxJAN_AMT = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit17 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit16 = New DevExpress.XtraEditors.TextEdit
        Me.btnSAVE = New DevExpress.XtraEditors.SimpleButton
        Me.btnCANCEL = New DevExpress.XtraEditors.SimpleButton
        Me.btnCLEAR = New DevExpress.XtraEditors.SimpleButton
        Me.TbxVCODE = New EVREREX.textboxSearchPFRF
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.TbxYEAR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxGROUP_PCODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.tbxUPDATE_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxUSER_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.TextEdit35.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit34.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit31.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit32.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit33.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit25.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit26.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit30.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit23.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit21.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit22.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDEC_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOCT_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAUG_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxJUN_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAPR_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxFEB_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxNOV_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSEP_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxJUL_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMAY_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMAR_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxJAN_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit17.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit16.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.TbxVCODE)
        Me.PanelControl1.Controls.Add(Me.TbxYEAR)
        Me.PanelControl1.Controls.Add(Me.LabelControl25)
        Me.PanelControl1.Controls.Add(Me.LabelControl21)
        Me.PanelControl1.Controls.Add(Me.TbxGROUP_PCODE)
        Me.PanelControl1.Controls.Add(Me.LabelControl13)
        Me.PanelControl1.Location = New System.Drawing.Point(16, 77)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(669, 60)
        Me.PanelControl1.TabIndex = 1
        Me.PanelControl1.Text = "PanelControl1"
        '
        'TbxYEAR
        '
        Me.TbxYEAR.EnterMoveNextControl = True
        Me.TbxYEAR.Location = New System.Drawing.Point(127, 19)
        Me.TbxYEAR.Name = "TbxYEAR"
        Me.TbxYEAR.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxYEAR.Properties.Appearance.Options.UseFont = True
        Me.TbxYEAR.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxYEAR.Size = New System.Drawing.Size(61, 24)
        Me.TbxYEAR.TabIndex = 1
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl25.Appearance.Options.UseFont = True
        Me.LabelControl25.Appearance.Options.UseTextOptions = True
        Me.LabelControl25.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl25.Location = New System.Drawing.Point(223, 24)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(51, 16)
        Me.LabelControl25.TabIndex = 2
        Me.LabelControl25.Text = "VCODE :"
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Appearance.Options.UseTextOptions = True
        Me.LabelControl21.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl21.Location = New System.Drawing.Point(77, 24)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(44, 16)
        Me.LabelControl21.TabIndex = 0
        Me.LabelControl21.Text = "YEAR :"
        '
        'TbxGROUP_PCODE
        '
        Me.TbxGROUP_PCODE.EnterMoveNextControl = True
        Me.TbxGROUP_PCODE.Location = New System.Drawing.Point(523, 18)
        Me.TbxGROUP_PCODE.Name = "TbxGROUP_PCODE"
        Me.TbxGROUP_PCODE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxGROUP_PCODE.Properties.Appearance.Options.UseFont = True
        Me.TbxGROUP_PCODE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxGROUP_PCODE.Size = New System.Drawing.Size(94, 24)
        Me.TbxGROUP_PCODE.TabIndex = 5
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseTextOptions = True
        Me.LabelControl13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl13.Location = New System.Drawing.Point(419, 23)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(98, 16)
        Me.LabelControl13.TabIndex = 4
        Me.LabelControl13.Text = "GROUP-PCODE :"
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.tbxUPDATE_DATE)
        Me.GroupControl2.Controls.Add(Me.LabelControl34)
        Me.GroupControl2.Controls.Add(Me.tbxUSER_ID)
        Me.GroupControl2.Controls.Add(Me.LabelControl35)
        Me.GroupControl2.Location = New System.Drawing.Point(105, 460)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.ShowCaption = False
        Me.GroupControl2.Size = New System.Drawing.Size(402, 42)
        Me.GroupControl2.TabIndex = 3
        Me.GroupControl2.Text = "GroupControl2"
        '
        'tbxUPDATE_DATE
        '
        Me.tbxUPDATE_DATE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbxUPDATE_DATE.Enabled = False
        Me.tbxUPDATE_DATE.Location = New System.Drawing.Point(280, 9)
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
        'LabelControl34
        '
        Me.LabelControl34.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl34.Appearance.Options.UseFont = True
        Me.LabelControl34.Appearance.Options.UseTextOptions = True
        Me.LabelControl34.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl34.Location = New System.Drawing.Point(193, 12)
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.Size = New System.Drawing.Size(81, 16)
        Me.LabelControl34.TabIndex = 2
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
        Me.tbxUSER_ID.TabIndex = 1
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
        Me.LabelControl35.TabIndex = 0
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
        Me.Panel1.Size = New System.Drawing.Size(697, 70)
        Me.Panel1.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = My.Resources.Resources.header_logo
        Me.PictureBox1.Location = New System.Drawing.Point(627, 0)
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
        Me.lblScreenName.Size = New System.Drawing.Size(236, 41)
        Me.lblScreenName.TabIndex = 0
        Me.lblScreenName.Text = "PSD04  แฟ้มเก็บยอดซื้อ"
        '
        'GroupControl3
        '
        Me.GroupControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupControl3.Appearance.BackColor = System.Drawing.Color.Silver
        Me.GroupControl3.Appearance.Options.UseBackColor = True
        Me.GroupControl3.AppearanceCaption.BackColor = System.Drawing.Color.Silver
        Me.GroupControl3.AppearanceCaption.BackColor2 = System.Drawing.Color.Silver
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.Options.UseBackColor = True
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.Controls.Add(Me.TextEdit35)
        Me.GroupControl3.Controls.Add(Me.TextEdit34)
        Me.GroupControl3.Controls.Add(Me.TextEdit31)
        Me.GroupControl3.Controls.Add(Me.TextEdit32)
        Me.GroupControl3.Controls.Add(Me.TextEdit33)
        Me.GroupControl3.Controls.Add(Me.TextEdit25)
        Me.GroupControl3.Controls.Add(Me.TextEdit26)
        Me.GroupControl3.Controls.Add(Me.TextEdit30)
        Me.GroupControl3.Controls.Add(Me.TextEdit23)
        Me.GroupControl3.Controls.Add(Me.TextEdit1)
        Me.GroupControl3.Controls.Add(Me.TextEdit21)
        Me.GroupControl3.Controls.Add(Me.TextEdit22)
        Me.GroupControl3.Controls.Add(Me.TbxDEC_AMT)
        Me.GroupControl3.Controls.Add(Me.TbxOCT_AMT)
        Me.GroupControl3.Controls.Add(Me.TbxAUG_AMT)
        Me.GroupControl3.Controls.Add(Me.TbxJUN_AMT)
        Me.GroupControl3.Controls.Add(Me.TbxAPR_AMT)
        Me.GroupControl3.Controls.Add(Me.TbxFEB_AMT)
        Me.GroupControl3.Controls.Add(Me.TbxNOV_AMT)
        Me.GroupControl3.Controls.Add(Me.TbxSEP_AMT)
        Me.GroupControl3.Controls.Add(Me.TbxJUL_AMT)
        Me.GroupControl3.Controls.Add(Me.TbxMAY_AMT)
        Me.GroupControl3.Controls.Add(Me.TbxMAR_AMT)
        Me.GroupControl3.Controls.Add(Me.TbxJAN_AMT)
        Me.GroupControl3.Controls.Add(Me.TextEdit17)
        Me.GroupControl3.Controls.Add(Me.TextEdit16)
        Me.GroupControl3.Location = New System.Drawing.Point(16, 143)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(669, 311)
        Me.GroupControl3.TabIndex = 2
        Me.GroupControl3.Text = "  จำนวนยอดซื้อ"
        '
        'TextEdit35
        '
        Me.TextEdit35.EditValue = "ธันวาคม"
        Me.TextEdit35.Location = New System.Drawing.Point(127, 277)
        Me.TextEdit35.Name = "TextEdit35"
        Me.TextEdit35.Properties.AllowFocused = False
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
        Me.TextEdit35.TabIndex = 24
        '
        'TextEdit34
        '
        Me.TextEdit34.EditValue = "มิถุนายน"
        Me.TextEdit34.Location = New System.Drawing.Point(127, 151)
        Me.TextEdit34.Name = "TextEdit34"
        Me.TextEdit34.Properties.AllowFocused = False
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
        Me.TextEdit34.TabIndex = 12
        '
        'TextEdit31
        '
        Me.TextEdit31.EditValue = "พฤษภาคม"
        Me.TextEdit31.Location = New System.Drawing.Point(127, 130)
        Me.TextEdit31.Name = "TextEdit31"
        Me.TextEdit31.Properties.AllowFocused = False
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
        Me.TextEdit31.TabIndex = 10
        '
        'TextEdit32
        '
        Me.TextEdit32.EditValue = "เมษายน"
        Me.TextEdit32.Location = New System.Drawing.Point(127, 109)
        Me.TextEdit32.Name = "TextEdit32"
        Me.TextEdit32.Properties.AllowFocused = False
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
        Me.TextEdit32.TabIndex = 8
        '
        'TextEdit33
        '
        Me.TextEdit33.EditValue = "มีนาคม"
        Me.TextEdit33.Location = New System.Drawing.Point(127, 88)
        Me.TextEdit33.Name = "TextEdit33"
        Me.TextEdit33.Properties.AllowFocused = False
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
        Me.TextEdit33.TabIndex = 6
        '
        'TextEdit25
        '
        Me.TextEdit25.EditValue = "พฤศจิกายน"
        Me.TextEdit25.Location = New System.Drawing.Point(127, 256)
        Me.TextEdit25.Name = "TextEdit25"
        Me.TextEdit25.Properties.AllowFocused = False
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
        Me.TextEdit25.TabIndex = 22
        '
        'TextEdit26
        '
        Me.TextEdit26.EditValue = "ตุลาคม"
        Me.TextEdit26.Location = New System.Drawing.Point(127, 235)
        Me.TextEdit26.Name = "TextEdit26"
        Me.TextEdit26.Properties.AllowFocused = False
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
        Me.TextEdit26.TabIndex = 20
        '
        'TextEdit30
        '
        Me.TextEdit30.EditValue = "กันยายน"
        Me.TextEdit30.Location = New System.Drawing.Point(127, 214)
        Me.TextEdit30.Name = "TextEdit30"
        Me.TextEdit30.Properties.AllowFocused = False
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
        Me.TextEdit30.TabIndex = 18
        '
        'TextEdit23
        '
        Me.TextEdit23.EditValue = "สิงหาคม"
        Me.TextEdit23.Location = New System.Drawing.Point(127, 193)
        Me.TextEdit23.Name = "TextEdit23"
        Me.TextEdit23.Properties.AllowFocused = False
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
        Me.TextEdit23.TabIndex = 16
        '
        'TextEdit1
        '
        Me.TextEdit1.EditValue = "กุมภาพันธ์"
        Me.TextEdit1.Location = New System.Drawing.Point(127, 67)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.AllowFocused = False
        Me.TextEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Thistle
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit1.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit1.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TextEdit1.Properties.ReadOnly = True
        Me.TextEdit1.Size = New System.Drawing.Size(124, 22)
        Me.TextEdit1.TabIndex = 4
        '
        'TextEdit21
        '
        Me.TextEdit21.EditValue = "กรกฏาคม"
        Me.TextEdit21.Location = New System.Drawing.Point(127, 172)
        Me.TextEdit21.Name = "TextEdit21"
        Me.TextEdit21.Properties.AllowFocused = False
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
        Me.TextEdit21.TabIndex = 14
        '
        'TextEdit22
        '
        Me.TextEdit22.EditValue = "มกราคม"
        Me.TextEdit22.Location = New System.Drawing.Point(127, 46)
        Me.TextEdit22.Name = "TextEdit22"
        Me.TextEdit22.Properties.AllowFocused = False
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
        Me.TextEdit22.TabIndex = 2
        '
        'TbxDEC_AMT
        '
        Me.TbxDEC_AMT.EnterMoveNextControl = True
        Me.TbxDEC_AMT.Location = New System.Drawing.Point(250, 277)
        Me.TbxDEC_AMT.Name = "TbxDEC_AMT"
        Me.TbxDEC_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxDEC_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxDEC_AMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxDEC_AMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxDEC_AMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxDEC_AMT.Properties.Mask.EditMask = "n"
        Me.TbxDEC_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxDEC_AMT.Size = New System.Drawing.Size(117, 22)
        Me.TbxDEC_AMT.TabIndex = 25
        '
        'TbxOCT_AMT
        '
        Me.TbxOCT_AMT.EnterMoveNextControl = True
        Me.TbxOCT_AMT.Location = New System.Drawing.Point(250, 235)
        Me.TbxOCT_AMT.Name = "TbxOCT_AMT"
        Me.TbxOCT_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxOCT_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxOCT_AMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxOCT_AMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxOCT_AMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxOCT_AMT.Properties.Mask.EditMask = "n"
        Me.TbxOCT_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxOCT_AMT.Size = New System.Drawing.Size(117, 22)
        Me.TbxOCT_AMT.TabIndex = 21
        '
        'TbxAUG_AMT
        '
        Me.TbxAUG_AMT.EnterMoveNextControl = True
        Me.TbxAUG_AMT.Location = New System.Drawing.Point(250, 193)
        Me.TbxAUG_AMT.Name = "TbxAUG_AMT"
        Me.TbxAUG_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxAUG_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxAUG_AMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxAUG_AMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxAUG_AMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxAUG_AMT.Properties.Mask.EditMask = "n"
        Me.TbxAUG_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxAUG_AMT.Size = New System.Drawing.Size(117, 22)
        Me.TbxAUG_AMT.TabIndex = 17
        '
        'TbxJUN_AMT
        '
        Me.TbxJUN_AMT.EnterMoveNextControl = True
        Me.TbxJUN_AMT.Location = New System.Drawing.Point(250, 151)
        Me.TbxJUN_AMT.Name = "TbxJUN_AMT"
        Me.TbxJUN_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxJUN_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxJUN_AMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxJUN_AMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxJUN_AMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxJUN_AMT.Properties.Mask.EditMask = "n"
        Me.TbxJUN_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxJUN_AMT.Size = New System.Drawing.Size(117, 22)
        Me.TbxJUN_AMT.TabIndex = 13
        '
        'TbxAPR_AMT
        '
        Me.TbxAPR_AMT.EnterMoveNextControl = True
        Me.TbxAPR_AMT.Location = New System.Drawing.Point(250, 109)
        Me.TbxAPR_AMT.Name = "TbxAPR_AMT"
        Me.TbxAPR_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxAPR_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxAPR_AMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxAPR_AMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxAPR_AMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxAPR_AMT.Properties.Mask.EditMask = "n"
        Me.TbxAPR_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxAPR_AMT.Size = New System.Drawing.Size(117, 22)
        Me.TbxAPR_AMT.TabIndex = 9
        '
        'TbxFEB_AMT
        '
        Me.TbxFEB_AMT.EnterMoveNextControl = True
        Me.TbxFEB_AMT.Location = New System.Drawing.Point(250, 67)
        Me.TbxFEB_AMT.Name = "TbxFEB_AMT"
        Me.TbxFEB_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxFEB_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxFEB_AMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxFEB_AMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxFEB_AMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxFEB_AMT.Properties.Mask.EditMask = "n"
        Me.TbxFEB_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxFEB_AMT.Size = New System.Drawing.Size(117, 22)
        Me.TbxFEB_AMT.TabIndex = 5
        '
        'TbxNOV_AMT
        '
        Me.TbxNOV_AMT.EnterMoveNextControl = True
        Me.TbxNOV_AMT.Location = New System.Drawing.Point(250, 256)
        Me.TbxNOV_AMT.Name = "TbxNOV_AMT"
        Me.TbxNOV_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxNOV_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxNOV_AMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxNOV_AMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxNOV_AMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxNOV_AMT.Properties.Mask.EditMask = "n"
        Me.TbxNOV_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxNOV_AMT.Size = New System.Drawing.Size(117, 22)
        Me.TbxNOV_AMT.TabIndex = 23
        '
        'TbxSEP_AMT
        '
        Me.TbxSEP_AMT.EnterMoveNextControl = True
        Me.TbxSEP_AMT.Location = New System.Drawing.Point(250, 214)
        Me.TbxSEP_AMT.Name = "TbxSEP_AMT"
        Me.TbxSEP_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxSEP_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxSEP_AMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxSEP_AMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxSEP_AMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxSEP_AMT.Properties.Mask.EditMask = "n"
        Me.TbxSEP_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxSEP_AMT.Size = New System.Drawing.Size(117, 22)
        Me.TbxSEP_AMT.TabIndex = 19
        '
        'TbxJUL_AMT
        '
        Me.TbxJUL_AMT.EnterMoveNextControl = True
        Me.TbxJUL_AMT.Location = New System.Drawing.Point(250, 172)
        Me.TbxJUL_AMT.Name = "TbxJUL_AMT"
        Me.TbxJUL_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxJUL_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxJUL_AMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxJUL_AMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxJUL_AMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxJUL_AMT.Properties.Mask.EditMask = "n"
        Me.TbxJUL_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxJUL_AMT.Size = New System.Drawing.Size(117, 22)
        Me.TbxJUL_AMT.TabIndex = 15
        '
        'TbxMAY_AMT
        '
        Me.TbxMAY_AMT.EnterMoveNextControl = True
        Me.TbxMAY_AMT.Location = New System.Drawing.Point(250, 130)
        Me.TbxMAY_AMT.Name = "TbxMAY_AMT"
        Me.TbxMAY_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxMAY_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxMAY_AMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxMAY_AMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxMAY_AMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxMAY_AMT.Properties.Mask.EditMask = "n"
        Me.TbxMAY_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxMAY_AMT.Size = New System.Drawing.Size(117, 22)
        Me.TbxMAY_AMT.TabIndex = 11
        '
        'TbxMAR_AMT
        '
        Me.TbxMAR_AMT.EnterMoveNextControl = True
        Me.TbxMAR_AMT.Location = New System.Drawing.Point(250, 88)
        Me.TbxMAR_AMT.Name = "TbxMAR_AMT"
        Me.TbxMAR_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxMAR_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxMAR_AMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxMAR_AMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxMAR_AMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxMAR_AMT.Properties.Mask.EditMask = "n"
        Me.TbxMAR_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxMAR_AMT.Size = New System.Drawing.Size(117, 22)
        Me.TbxMAR_AMT.TabIndex = 7
        '
        'TbxJAN_AMT
        '
        Me.TbxJAN_AMT.EnterMoveNextControl = True
        Me.TbxJAN_AMT.Location = New System.Drawing.Point(250, 46)
        Me.TbxJAN_AMT.Name = "TbxJAN_AMT"
        Me.TbxJAN_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxJAN_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxJAN_AMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxJAN_AMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxJAN_AMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxJAN_AMT.Properties.Mask.EditMask = "n"
        Me.TbxJAN_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxJAN_AMT.Size = New System.Drawing.Size(117, 22)
        Me.TbxJAN_AMT.TabIndex = 3
        '
        'TextEdit17
        '
        Me.TextEdit17.EditValue = "ยอดซื้อ"
        Me.TextEdit17.Location = New System.Drawing.Point(250, 25)
        Me.TextEdit17.Name = "TextEdit17"
        Me.TextEdit17.Properties.AllowFocused = False
        Me.TextEdit17.Properties.Appearance.BackColor = System.Drawing.Color.Pink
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
        Me.TextEdit17.TabIndex = 1
        '
        'TextEdit16
        '
        Me.TextEdit16.EditValue = "เดือน"
        Me.TextEdit16.Location = New System.Drawing.Point(127, 25)
        Me.TextEdit16.Name = "TextEdit16"
        Me.TextEdit16.Properties.AllowFocused = False
        Me.TextEdit16.Properties.Appearance.BackColor = System.Drawing.Color.Pink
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
        Me.TextEdit16.TabIndex = 0
        '
        'btnSAVE
        '
        Me.btnSAVE.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSAVE.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnSAVE.Appearance.Options.UseFont = True
        Me.btnSAVE.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnSAVE.Image = My.Resources.Resources.diskette_32_Green
        Me.btnSAVE.Location = New System.Drawing.Point(513, 460)
        Me.btnSAVE.Name = "btnSAVE"
        Me.btnSAVE.Size = New System.Drawing.Size(83, 42)
        Me.btnSAVE.TabIndex = 4
        Me.btnSAVE.Text = "Save"
        Me.btnSAVE.Visible = False
        '
        'btnCANCEL
        '
        Me.btnCANCEL.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCANCEL.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnCANCEL.Appearance.Options.UseFont = True
        Me.btnCANCEL.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnCANCEL.Image = My.Resources.Resources.Critical32
        Me.btnCANCEL.Location = New System.Drawing.Point(16, 460)
        Me.btnCANCEL.Name = "btnCANCEL"
        Me.btnCANCEL.Size = New System.Drawing.Size(83, 42)
        Me.btnCANCEL.TabIndex = 6
        Me.btnCANCEL.Text = "Cancel"
        Me.btnCANCEL.Visible = False
        '
        'btnCLEAR
        '
        Me.btnCLEAR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCLEAR.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnCLEAR.Appearance.Options.UseFont = True
        Me.btnCLEAR.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnCLEAR.Image = My.Resources.Resources.refresh_32
        Me.btnCLEAR.Location = New System.Drawing.Point(602, 460)
        Me.btnCLEAR.Name = "btnCLEAR"
        Me.btnCLEAR.Size = New System.Drawing.Size(83, 42)
        Me.btnCLEAR.TabIndex = 5
        Me.btnCLEAR.Text = "Clear"
        '
        'TbxVCODE
        '
        Me.TbxVCODE.Location = New System.Drawing.Point(280, 19)
        Me.TbxVCODE.Name = "TbxVCODE"
        Me.TbxVCODE.Size = New System.Drawing.Size(107, 23)
        Me.TbxVCODE.TabIndex = 3
        '
        'PSD04
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(697, 504)
        Me.Controls.Add(Me.btnSAVE)
        Me.Controls.Add(Me.btnCANCEL)
        Me.Controls.Add(Me.btnCLEAR)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "PSD04"
        Me.Text = "PSD04"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.TbxYEAR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxGROUP_PCODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.tbxUPDATE_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxUSER_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.TextEdit35.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit34.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit31.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit32.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit33.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit25.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit26.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit30.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit23.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit21.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit22.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDEC_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOCT_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAUG_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxJUN_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAPR_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxFEB_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxNOV_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSEP_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxJUL_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMAY_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMAR_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxJAN_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit17.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit16.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxGROUP_PCODE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents tbxUPDATE_DATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl34 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tbxUSER_ID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl35 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblScreenName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TextEdit35 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit34 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit31 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit32 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit33 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit25 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit26 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit30 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit23 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit21 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit22 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxDEC_AMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxOCT_AMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxAUG_AMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxJUN_AMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxAPR_AMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxFEB_AMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxNOV_AMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxSEP_AMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxJUL_AMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxMAY_AMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxMAR_AMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxJAN_AMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit17 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit16 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnSAVE As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCANCEL As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCLEAR As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TbxYEAR As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxVCODE As EVREREX.textboxSearchPFRF
End Class
