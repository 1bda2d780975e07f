<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class STD11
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
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lblScreenName = New DevExpress.XtraEditors.LabelControl
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.TbxPSIZE = New DevExpress.XtraEditors.TextEdit
        Me.TbxPCODE = New EVREREX.textboxSearchPFRF
        Me.tbxPNAME = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.TbxLAST_REFNO5 = New DevExpress.XtraEditors.TextEdit
        Me.TbxLAST_REFNO4 = New DevExpress.XtraEditors.TextEdit
        Me.TbxLAST_REFNO3 = New DevExpress.XtraEditors.TextEdit
        Me.TbxLAST_REFNO2 = New DevExpress.XtraEditors.TextEdit
        Me.TbxLAST_REFNO1 = New DevExpress.XtraEditors.TextEdit
        Me.TbxLAST_VCODE5 = New DevExpress.XtraEditors.TextEdit
        Me.TbxLAST_VCODE4 = New DevExpress.XtraEditors.TextEdit
        Me.TbxLAST_VCODE3 = New DevExpress.XtraEditors.TextEdit
        Me.TbxLAST_VCODE2 = New DevExpress.XtraEditors.TextEdit
        Me.TbxLAST_VCODE1 = New DevExpress.XtraEditors.TextEdit
        Me.TbxLAST_DATE5 = New DevExpress.XtraEditors.TextEdit
        Me.TbxLAST_DATE4 = New DevExpress.XtraEditors.TextEdit
        Me.TbxLAST_DATE3 = New DevExpress.XtraEditors.TextEdit
        Me.TbxLAST_DATE2 = New DevExpress.XtraEditors.TextEdit
        Me.TbxLAST_DATE1 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.TbxLAST_PRC5 = New DevExpress.XtraEditors.TextEdit
        Me.TbxLAST_PRC4 = New DevExpress.XtraEditors.TextEdit
        Me.TbxLAST_PRC3 = New DevExpress.XtraEditors.TextEdit
        Me.TbxLAST_PRC2 = New DevExpress.XtraEditors.TextEdit
        Me.TbxLAST_PRC1 = New DevExpress.XtraEditors.TextEdit
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.tbxUPDATE_DATE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.tbxUSER_ID = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.btnCLEAR = New DevExpress.XtraEditors.SimpleButton
        Me.btnCANCEL = New DevExpress.XtraEditors.SimpleButton
        Me.btnSAVE = New DevExpress.XtraEditors.SimpleButton
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.TbxPSIZE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxPNAME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.TbxLAST_REFNO5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLAST_REFNO4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLAST_REFNO3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLAST_REFNO2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLAST_REFNO1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLAST_VCODE5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLAST_VCODE4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLAST_VCODE3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLAST_VCODE2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLAST_VCODE1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLAST_DATE5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLAST_DATE4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLAST_DATE3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLAST_DATE2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLAST_DATE1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLAST_PRC5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLAST_PRC4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLAST_PRC3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLAST_PRC2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLAST_PRC1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.tbxUPDATE_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxUSER_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = Global.EVREREX.My.Resources.Resources.header_bg
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.lblScreenName)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(746, 70)
        Me.Panel1.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = Global.EVREREX.My.Resources.Resources.header_logo
        Me.PictureBox1.Location = New System.Drawing.Point(676, 0)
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
        Me.lblScreenName.Size = New System.Drawing.Size(563, 41)
        Me.lblScreenName.TabIndex = 0
        Me.lblScreenName.Text = "STD11  แฟ้มสินค้าทั่วไป (เก็บราคาก่อนหลังสุด 5 รายการ)"
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.TbxPSIZE)
        Me.GroupControl2.Controls.Add(Me.TbxPCODE)
        Me.GroupControl2.Controls.Add(Me.tbxPNAME)
        Me.GroupControl2.Controls.Add(Me.LabelControl1)
        Me.GroupControl2.Location = New System.Drawing.Point(22, 76)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.ShowCaption = False
        Me.GroupControl2.Size = New System.Drawing.Size(701, 78)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "GroupControl2"
        '
        'TbxPSIZE
        '
        Me.TbxPSIZE.Location = New System.Drawing.Point(270, 45)
        Me.TbxPSIZE.Name = "TbxPSIZE"
        Me.TbxPSIZE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxPSIZE.Properties.Appearance.Options.UseFont = True
        Me.TbxPSIZE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxPSIZE.Size = New System.Drawing.Size(402, 24)
        Me.TbxPSIZE.TabIndex = 3
        '
        'TbxPCODE
        '
        Me.TbxPCODE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TbxPCODE.Location = New System.Drawing.Point(120, 15)
        Me.TbxPCODE.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TbxPCODE.Name = "TbxPCODE"
        Me.TbxPCODE.Size = New System.Drawing.Size(139, 23)
        Me.TbxPCODE.TabIndex = 1
        '
        'tbxPNAME
        '
        Me.tbxPNAME.Location = New System.Drawing.Point(270, 15)
        Me.tbxPNAME.Name = "tbxPNAME"
        Me.tbxPNAME.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxPNAME.Properties.Appearance.Options.UseFont = True
        Me.tbxPNAME.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.tbxPNAME.Size = New System.Drawing.Size(402, 24)
        Me.tbxPNAME.TabIndex = 2
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.Location = New System.Drawing.Point(11, 19)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(103, 16)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "รหัสแยกประเภท :"
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Appearance.BackColor = System.Drawing.Color.Linen
        Me.PanelControl2.Appearance.Options.UseBackColor = True
        Me.PanelControl2.Controls.Add(Me.LabelControl15)
        Me.PanelControl2.Controls.Add(Me.LabelControl14)
        Me.PanelControl2.Controls.Add(Me.LabelControl13)
        Me.PanelControl2.Controls.Add(Me.LabelControl11)
        Me.PanelControl2.Controls.Add(Me.LabelControl9)
        Me.PanelControl2.Controls.Add(Me.TbxLAST_REFNO5)
        Me.PanelControl2.Controls.Add(Me.TbxLAST_REFNO4)
        Me.PanelControl2.Controls.Add(Me.TbxLAST_REFNO3)
        Me.PanelControl2.Controls.Add(Me.TbxLAST_REFNO2)
        Me.PanelControl2.Controls.Add(Me.TbxLAST_REFNO1)
        Me.PanelControl2.Controls.Add(Me.TbxLAST_VCODE5)
        Me.PanelControl2.Controls.Add(Me.TbxLAST_VCODE4)
        Me.PanelControl2.Controls.Add(Me.TbxLAST_VCODE3)
        Me.PanelControl2.Controls.Add(Me.TbxLAST_VCODE2)
        Me.PanelControl2.Controls.Add(Me.TbxLAST_VCODE1)
        Me.PanelControl2.Controls.Add(Me.TbxLAST_DATE5)
        Me.PanelControl2.Controls.Add(Me.TbxLAST_DATE4)
        Me.PanelControl2.Controls.Add(Me.TbxLAST_DATE3)
        Me.PanelControl2.Controls.Add(Me.TbxLAST_DATE2)
        Me.PanelControl2.Controls.Add(Me.TbxLAST_DATE1)
        Me.PanelControl2.Controls.Add(Me.LabelControl8)
        Me.PanelControl2.Controls.Add(Me.LabelControl5)
        Me.PanelControl2.Controls.Add(Me.LabelControl4)
        Me.PanelControl2.Controls.Add(Me.LabelControl3)
        Me.PanelControl2.Controls.Add(Me.LabelControl2)
        Me.PanelControl2.Controls.Add(Me.TbxLAST_PRC5)
        Me.PanelControl2.Controls.Add(Me.TbxLAST_PRC4)
        Me.PanelControl2.Controls.Add(Me.TbxLAST_PRC3)
        Me.PanelControl2.Controls.Add(Me.TbxLAST_PRC2)
        Me.PanelControl2.Controls.Add(Me.TbxLAST_PRC1)
        Me.PanelControl2.Location = New System.Drawing.Point(22, 164)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(701, 196)
        Me.PanelControl2.TabIndex = 2
        Me.PanelControl2.Text = "PanelControl2"
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.BackColor = System.Drawing.Color.Black
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl15.Appearance.Options.UseBackColor = True
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Appearance.Options.UseForeColor = True
        Me.LabelControl15.Appearance.Options.UseTextOptions = True
        Me.LabelControl15.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl15.Location = New System.Drawing.Point(56, 160)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(89, 24)
        Me.LabelControl15.TabIndex = 25
        Me.LabelControl15.Text = "5"
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.BackColor = System.Drawing.Color.Black
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl14.Appearance.Options.UseBackColor = True
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Appearance.Options.UseForeColor = True
        Me.LabelControl14.Appearance.Options.UseTextOptions = True
        Me.LabelControl14.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl14.Location = New System.Drawing.Point(56, 131)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(89, 24)
        Me.LabelControl14.TabIndex = 20
        Me.LabelControl14.Text = "4"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.BackColor = System.Drawing.Color.Black
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl13.Appearance.Options.UseBackColor = True
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseForeColor = True
        Me.LabelControl13.Appearance.Options.UseTextOptions = True
        Me.LabelControl13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl13.Location = New System.Drawing.Point(56, 101)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(89, 24)
        Me.LabelControl13.TabIndex = 15
        Me.LabelControl13.Text = "3"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.BackColor = System.Drawing.Color.Black
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl11.Appearance.Options.UseBackColor = True
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseForeColor = True
        Me.LabelControl11.Appearance.Options.UseTextOptions = True
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl11.Location = New System.Drawing.Point(56, 70)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(89, 24)
        Me.LabelControl11.TabIndex = 10
        Me.LabelControl11.Text = "2"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.BackColor = System.Drawing.Color.Black
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl9.Appearance.Options.UseBackColor = True
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseForeColor = True
        Me.LabelControl9.Appearance.Options.UseTextOptions = True
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl9.Location = New System.Drawing.Point(56, 41)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(89, 24)
        Me.LabelControl9.TabIndex = 5
        Me.LabelControl9.Text = "1"
        '
        'TbxLAST_REFNO5
        '
        Me.TbxLAST_REFNO5.EnterMoveNextControl = True
        Me.TbxLAST_REFNO5.Location = New System.Drawing.Point(151, 160)
        Me.TbxLAST_REFNO5.Name = "TbxLAST_REFNO5"
        Me.TbxLAST_REFNO5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxLAST_REFNO5.Properties.Appearance.Options.UseFont = True
        Me.TbxLAST_REFNO5.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxLAST_REFNO5.Properties.Mask.EditMask = "(0?[1-9]|1[012])([012]?[1-9]|[123]0|31)([0-9]{3})"
        Me.TbxLAST_REFNO5.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxLAST_REFNO5.Size = New System.Drawing.Size(121, 24)
        Me.TbxLAST_REFNO5.TabIndex = 26
        '
        'TbxLAST_REFNO4
        '
        Me.TbxLAST_REFNO4.EnterMoveNextControl = True
        Me.TbxLAST_REFNO4.Location = New System.Drawing.Point(151, 130)
        Me.TbxLAST_REFNO4.Name = "TbxLAST_REFNO4"
        Me.TbxLAST_REFNO4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxLAST_REFNO4.Properties.Appearance.Options.UseFont = True
        Me.TbxLAST_REFNO4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxLAST_REFNO4.Properties.Mask.EditMask = "(0?[1-9]|1[012])([012]?[1-9]|[123]0|31)([0-9]{3})"
        Me.TbxLAST_REFNO4.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxLAST_REFNO4.Size = New System.Drawing.Size(121, 24)
        Me.TbxLAST_REFNO4.TabIndex = 21
        '
        'TbxLAST_REFNO3
        '
        Me.TbxLAST_REFNO3.EnterMoveNextControl = True
        Me.TbxLAST_REFNO3.Location = New System.Drawing.Point(151, 100)
        Me.TbxLAST_REFNO3.Name = "TbxLAST_REFNO3"
        Me.TbxLAST_REFNO3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxLAST_REFNO3.Properties.Appearance.Options.UseFont = True
        Me.TbxLAST_REFNO3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxLAST_REFNO3.Properties.Mask.EditMask = "(0?[1-9]|1[012])([012]?[1-9]|[123]0|31)([0-9]{3})"
        Me.TbxLAST_REFNO3.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxLAST_REFNO3.Size = New System.Drawing.Size(121, 24)
        Me.TbxLAST_REFNO3.TabIndex = 16
        '
        'TbxLAST_REFNO2
        '
        Me.TbxLAST_REFNO2.EnterMoveNextControl = True
        Me.TbxLAST_REFNO2.Location = New System.Drawing.Point(151, 70)
        Me.TbxLAST_REFNO2.Name = "TbxLAST_REFNO2"
        Me.TbxLAST_REFNO2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxLAST_REFNO2.Properties.Appearance.Options.UseFont = True
        Me.TbxLAST_REFNO2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxLAST_REFNO2.Properties.Mask.EditMask = "(0?[1-9]|1[012])([012]?[1-9]|[123]0|31)([0-9]{3})"
        Me.TbxLAST_REFNO2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxLAST_REFNO2.Size = New System.Drawing.Size(121, 24)
        Me.TbxLAST_REFNO2.TabIndex = 11
        '
        'TbxLAST_REFNO1
        '
        Me.TbxLAST_REFNO1.EnterMoveNextControl = True
        Me.TbxLAST_REFNO1.Location = New System.Drawing.Point(151, 40)
        Me.TbxLAST_REFNO1.Name = "TbxLAST_REFNO1"
        Me.TbxLAST_REFNO1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxLAST_REFNO1.Properties.Appearance.Options.UseFont = True
        Me.TbxLAST_REFNO1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxLAST_REFNO1.Properties.Mask.EditMask = "(0?[1-9]|1[012])([012]?[1-9]|[123]0|31)([0-9]{3})"
        Me.TbxLAST_REFNO1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxLAST_REFNO1.Size = New System.Drawing.Size(121, 24)
        Me.TbxLAST_REFNO1.TabIndex = 6
        '
        'TbxLAST_VCODE5
        '
        Me.TbxLAST_VCODE5.EnterMoveNextControl = True
        Me.TbxLAST_VCODE5.Location = New System.Drawing.Point(524, 160)
        Me.TbxLAST_VCODE5.Name = "TbxLAST_VCODE5"
        Me.TbxLAST_VCODE5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxLAST_VCODE5.Properties.Appearance.Options.UseFont = True
        Me.TbxLAST_VCODE5.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxLAST_VCODE5.Size = New System.Drawing.Size(117, 24)
        Me.TbxLAST_VCODE5.TabIndex = 29
        '
        'TbxLAST_VCODE4
        '
        Me.TbxLAST_VCODE4.EnterMoveNextControl = True
        Me.TbxLAST_VCODE4.Location = New System.Drawing.Point(524, 130)
        Me.TbxLAST_VCODE4.Name = "TbxLAST_VCODE4"
        Me.TbxLAST_VCODE4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxLAST_VCODE4.Properties.Appearance.Options.UseFont = True
        Me.TbxLAST_VCODE4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxLAST_VCODE4.Size = New System.Drawing.Size(117, 24)
        Me.TbxLAST_VCODE4.TabIndex = 24
        '
        'TbxLAST_VCODE3
        '
        Me.TbxLAST_VCODE3.EnterMoveNextControl = True
        Me.TbxLAST_VCODE3.Location = New System.Drawing.Point(524, 100)
        Me.TbxLAST_VCODE3.Name = "TbxLAST_VCODE3"
        Me.TbxLAST_VCODE3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxLAST_VCODE3.Properties.Appearance.Options.UseFont = True
        Me.TbxLAST_VCODE3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxLAST_VCODE3.Size = New System.Drawing.Size(117, 24)
        Me.TbxLAST_VCODE3.TabIndex = 19
        '
        'TbxLAST_VCODE2
        '
        Me.TbxLAST_VCODE2.EnterMoveNextControl = True
        Me.TbxLAST_VCODE2.Location = New System.Drawing.Point(524, 70)
        Me.TbxLAST_VCODE2.Name = "TbxLAST_VCODE2"
        Me.TbxLAST_VCODE2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxLAST_VCODE2.Properties.Appearance.Options.UseFont = True
        Me.TbxLAST_VCODE2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxLAST_VCODE2.Size = New System.Drawing.Size(117, 24)
        Me.TbxLAST_VCODE2.TabIndex = 14
        '
        'TbxLAST_VCODE1
        '
        Me.TbxLAST_VCODE1.EnterMoveNextControl = True
        Me.TbxLAST_VCODE1.Location = New System.Drawing.Point(524, 40)
        Me.TbxLAST_VCODE1.Name = "TbxLAST_VCODE1"
        Me.TbxLAST_VCODE1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxLAST_VCODE1.Properties.Appearance.Options.UseFont = True
        Me.TbxLAST_VCODE1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxLAST_VCODE1.Size = New System.Drawing.Size(117, 24)
        Me.TbxLAST_VCODE1.TabIndex = 9
        '
        'TbxLAST_DATE5
        '
        Me.TbxLAST_DATE5.EnterMoveNextControl = True
        Me.TbxLAST_DATE5.Location = New System.Drawing.Point(401, 160)
        Me.TbxLAST_DATE5.Name = "TbxLAST_DATE5"
        Me.TbxLAST_DATE5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxLAST_DATE5.Properties.Appearance.Options.UseFont = True
        Me.TbxLAST_DATE5.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxLAST_DATE5.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TbxLAST_DATE5.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxLAST_DATE5.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxLAST_DATE5.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxLAST_DATE5.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxLAST_DATE5.Properties.Mask.ShowPlaceHolders = False
        Me.TbxLAST_DATE5.Size = New System.Drawing.Size(117, 24)
        Me.TbxLAST_DATE5.TabIndex = 28
        '
        'TbxLAST_DATE4
        '
        Me.TbxLAST_DATE4.EnterMoveNextControl = True
        Me.TbxLAST_DATE4.Location = New System.Drawing.Point(401, 130)
        Me.TbxLAST_DATE4.Name = "TbxLAST_DATE4"
        Me.TbxLAST_DATE4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxLAST_DATE4.Properties.Appearance.Options.UseFont = True
        Me.TbxLAST_DATE4.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxLAST_DATE4.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TbxLAST_DATE4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxLAST_DATE4.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxLAST_DATE4.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxLAST_DATE4.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxLAST_DATE4.Properties.Mask.ShowPlaceHolders = False
        Me.TbxLAST_DATE4.Size = New System.Drawing.Size(117, 24)
        Me.TbxLAST_DATE4.TabIndex = 23
        '
        'TbxLAST_DATE3
        '
        Me.TbxLAST_DATE3.EnterMoveNextControl = True
        Me.TbxLAST_DATE3.Location = New System.Drawing.Point(401, 100)
        Me.TbxLAST_DATE3.Name = "TbxLAST_DATE3"
        Me.TbxLAST_DATE3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxLAST_DATE3.Properties.Appearance.Options.UseFont = True
        Me.TbxLAST_DATE3.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxLAST_DATE3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TbxLAST_DATE3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxLAST_DATE3.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxLAST_DATE3.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxLAST_DATE3.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxLAST_DATE3.Properties.Mask.ShowPlaceHolders = False
        Me.TbxLAST_DATE3.Size = New System.Drawing.Size(117, 24)
        Me.TbxLAST_DATE3.TabIndex = 18
        '
        'TbxLAST_DATE2
        '
        Me.TbxLAST_DATE2.EnterMoveNextControl = True
        Me.TbxLAST_DATE2.Location = New System.Drawing.Point(401, 70)
        Me.TbxLAST_DATE2.Name = "TbxLAST_DATE2"
        Me.TbxLAST_DATE2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxLAST_DATE2.Properties.Appearance.Options.UseFont = True
        Me.TbxLAST_DATE2.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxLAST_DATE2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TbxLAST_DATE2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxLAST_DATE2.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxLAST_DATE2.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxLAST_DATE2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxLAST_DATE2.Properties.Mask.ShowPlaceHolders = False
        Me.TbxLAST_DATE2.Size = New System.Drawing.Size(117, 24)
        Me.TbxLAST_DATE2.TabIndex = 13
        '
        'TbxLAST_DATE1
        '
        Me.TbxLAST_DATE1.EnterMoveNextControl = True
        Me.TbxLAST_DATE1.Location = New System.Drawing.Point(401, 40)
        Me.TbxLAST_DATE1.Name = "TbxLAST_DATE1"
        Me.TbxLAST_DATE1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxLAST_DATE1.Properties.Appearance.Options.UseFont = True
        Me.TbxLAST_DATE1.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxLAST_DATE1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TbxLAST_DATE1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxLAST_DATE1.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxLAST_DATE1.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxLAST_DATE1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxLAST_DATE1.Properties.Mask.ShowPlaceHolders = False
        Me.TbxLAST_DATE1.Size = New System.Drawing.Size(117, 24)
        Me.TbxLAST_DATE1.TabIndex = 8
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.BackColor = System.Drawing.Color.Black
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl8.Appearance.Options.UseBackColor = True
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseForeColor = True
        Me.LabelControl8.Appearance.Options.UseTextOptions = True
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl8.Location = New System.Drawing.Point(524, 10)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(117, 24)
        Me.LabelControl8.TabIndex = 4
        Me.LabelControl8.Text = "ผู้ขาย"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.BackColor = System.Drawing.Color.Black
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl5.Appearance.Options.UseBackColor = True
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Appearance.Options.UseTextOptions = True
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl5.Location = New System.Drawing.Point(401, 10)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(117, 24)
        Me.LabelControl5.TabIndex = 3
        Me.LabelControl5.Text = "ณ วันที่"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.BackColor = System.Drawing.Color.Black
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl4.Appearance.Options.UseBackColor = True
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl4.Location = New System.Drawing.Point(151, 10)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(121, 24)
        Me.LabelControl4.TabIndex = 1
        Me.LabelControl4.Text = "เลขที่รับ"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.BackColor = System.Drawing.Color.Black
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl3.Appearance.Options.UseBackColor = True
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl3.Location = New System.Drawing.Point(56, 10)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(89, 24)
        Me.LabelControl3.TabIndex = 0
        Me.LabelControl3.Text = "รายการที่"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.BackColor = System.Drawing.Color.Black
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl2.Appearance.Options.UseBackColor = True
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Location = New System.Drawing.Point(278, 10)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(117, 24)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "ราคาซื้อ"
        '
        'TbxLAST_PRC5
        '
        Me.TbxLAST_PRC5.EnterMoveNextControl = True
        Me.TbxLAST_PRC5.Location = New System.Drawing.Point(278, 160)
        Me.TbxLAST_PRC5.Name = "TbxLAST_PRC5"
        Me.TbxLAST_PRC5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxLAST_PRC5.Properties.Appearance.Options.UseFont = True
        Me.TbxLAST_PRC5.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxLAST_PRC5.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxLAST_PRC5.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxLAST_PRC5.Properties.Mask.EditMask = "n4"
        Me.TbxLAST_PRC5.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxLAST_PRC5.Size = New System.Drawing.Size(117, 24)
        Me.TbxLAST_PRC5.TabIndex = 27
        '
        'TbxLAST_PRC4
        '
        Me.TbxLAST_PRC4.EnterMoveNextControl = True
        Me.TbxLAST_PRC4.Location = New System.Drawing.Point(278, 130)
        Me.TbxLAST_PRC4.Name = "TbxLAST_PRC4"
        Me.TbxLAST_PRC4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxLAST_PRC4.Properties.Appearance.Options.UseFont = True
        Me.TbxLAST_PRC4.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxLAST_PRC4.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxLAST_PRC4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxLAST_PRC4.Properties.Mask.EditMask = "n4"
        Me.TbxLAST_PRC4.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxLAST_PRC4.Size = New System.Drawing.Size(117, 24)
        Me.TbxLAST_PRC4.TabIndex = 22
        '
        'TbxLAST_PRC3
        '
        Me.TbxLAST_PRC3.EnterMoveNextControl = True
        Me.TbxLAST_PRC3.Location = New System.Drawing.Point(278, 100)
        Me.TbxLAST_PRC3.Name = "TbxLAST_PRC3"
        Me.TbxLAST_PRC3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxLAST_PRC3.Properties.Appearance.Options.UseFont = True
        Me.TbxLAST_PRC3.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxLAST_PRC3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxLAST_PRC3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxLAST_PRC3.Properties.Mask.EditMask = "n4"
        Me.TbxLAST_PRC3.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxLAST_PRC3.Size = New System.Drawing.Size(117, 24)
        Me.TbxLAST_PRC3.TabIndex = 17
        '
        'TbxLAST_PRC2
        '
        Me.TbxLAST_PRC2.EnterMoveNextControl = True
        Me.TbxLAST_PRC2.Location = New System.Drawing.Point(278, 70)
        Me.TbxLAST_PRC2.Name = "TbxLAST_PRC2"
        Me.TbxLAST_PRC2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxLAST_PRC2.Properties.Appearance.Options.UseFont = True
        Me.TbxLAST_PRC2.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxLAST_PRC2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxLAST_PRC2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxLAST_PRC2.Properties.Mask.EditMask = "n4"
        Me.TbxLAST_PRC2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxLAST_PRC2.Size = New System.Drawing.Size(117, 24)
        Me.TbxLAST_PRC2.TabIndex = 12
        '
        'TbxLAST_PRC1
        '
        Me.TbxLAST_PRC1.EnterMoveNextControl = True
        Me.TbxLAST_PRC1.Location = New System.Drawing.Point(278, 40)
        Me.TbxLAST_PRC1.Name = "TbxLAST_PRC1"
        Me.TbxLAST_PRC1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxLAST_PRC1.Properties.Appearance.Options.UseFont = True
        Me.TbxLAST_PRC1.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxLAST_PRC1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxLAST_PRC1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxLAST_PRC1.Properties.Mask.EditMask = "n4"
        Me.TbxLAST_PRC1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxLAST_PRC1.Size = New System.Drawing.Size(117, 24)
        Me.TbxLAST_PRC1.TabIndex = 7
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.tbxUPDATE_DATE)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.tbxUSER_ID)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Location = New System.Drawing.Point(23, 379)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(395, 47)
        Me.GroupControl1.TabIndex = 3
        Me.GroupControl1.Text = "GroupControl1"
        '
        'tbxUPDATE_DATE
        '
        Me.tbxUPDATE_DATE.Enabled = False
        Me.tbxUPDATE_DATE.Location = New System.Drawing.Point(277, 13)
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
        Me.tbxUPDATE_DATE.TabIndex = 7
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseTextOptions = True
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl7.Location = New System.Drawing.Point(190, 16)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(81, 16)
        Me.LabelControl7.TabIndex = 6
        Me.LabelControl7.Text = "Updated at :"
        '
        'tbxUSER_ID
        '
        Me.tbxUSER_ID.Enabled = False
        Me.tbxUSER_ID.Location = New System.Drawing.Point(72, 11)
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
        Me.tbxUSER_ID.TabIndex = 5
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseTextOptions = True
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl6.Location = New System.Drawing.Point(10, 14)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(56, 16)
        Me.LabelControl6.TabIndex = 4
        Me.LabelControl6.Text = "User ID :"
        '
        'btnCLEAR
        '
        Me.btnCLEAR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCLEAR.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnCLEAR.Appearance.Options.UseFont = True
        Me.btnCLEAR.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnCLEAR.Image = Global.EVREREX.My.Resources.Resources.refresh_32
        Me.btnCLEAR.Location = New System.Drawing.Point(632, 379)
        Me.btnCLEAR.Name = "btnCLEAR"
        Me.btnCLEAR.Size = New System.Drawing.Size(89, 42)
        Me.btnCLEAR.TabIndex = 6
        Me.btnCLEAR.Text = "Clear"
        '
        'btnCANCEL
        '
        Me.btnCANCEL.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCANCEL.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnCANCEL.Appearance.Options.UseFont = True
        Me.btnCANCEL.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnCANCEL.Image = Global.EVREREX.My.Resources.Resources.Critical32
        Me.btnCANCEL.Location = New System.Drawing.Point(537, 379)
        Me.btnCANCEL.Name = "btnCANCEL"
        Me.btnCANCEL.Size = New System.Drawing.Size(89, 42)
        Me.btnCANCEL.TabIndex = 5
        Me.btnCANCEL.Text = "Cancel"
        Me.btnCANCEL.Visible = False
        '
        'btnSAVE
        '
        Me.btnSAVE.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSAVE.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnSAVE.Appearance.Options.UseFont = True
        Me.btnSAVE.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnSAVE.Image = Global.EVREREX.My.Resources.Resources.diskette_32_Green
        Me.btnSAVE.Location = New System.Drawing.Point(423, 381)
        Me.btnSAVE.Name = "btnSAVE"
        Me.btnSAVE.Size = New System.Drawing.Size(108, 42)
        Me.btnSAVE.TabIndex = 4
        Me.btnSAVE.Text = "Save"
        Me.btnSAVE.Visible = False
        '
        'STD11
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(746, 448)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.btnCLEAR)
        Me.Controls.Add(Me.btnCANCEL)
        Me.Controls.Add(Me.btnSAVE)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "STD11"
        Me.Text = "STD11"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.TbxPSIZE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxPNAME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.TbxLAST_REFNO5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLAST_REFNO4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLAST_REFNO3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLAST_REFNO2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLAST_REFNO1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLAST_VCODE5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLAST_VCODE4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLAST_VCODE3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLAST_VCODE2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLAST_VCODE1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLAST_DATE5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLAST_DATE4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLAST_DATE3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLAST_DATE2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLAST_DATE1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLAST_PRC5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLAST_PRC4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLAST_PRC3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLAST_PRC2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLAST_PRC1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.tbxUPDATE_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxUSER_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblScreenName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents tbxPNAME As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents tbxUPDATE_DATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tbxUSER_ID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnCLEAR As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCANCEL As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSAVE As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxLAST_PRC5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxLAST_PRC4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxLAST_PRC3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxLAST_PRC2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxLAST_PRC1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxLAST_DATE2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxLAST_DATE1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxLAST_DATE5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxLAST_DATE4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxLAST_DATE3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxLAST_VCODE5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxLAST_VCODE4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxLAST_VCODE3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxLAST_VCODE2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxLAST_VCODE1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxLAST_REFNO5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxLAST_REFNO4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxLAST_REFNO3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxLAST_REFNO2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxLAST_REFNO1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxPCODE As EVREREX.textboxSearchPFRF
    Friend WithEvents TbxPSIZE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
End Class
