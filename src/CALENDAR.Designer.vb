<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CALENDAR
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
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
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.TbxUPDATE_DATE3 = New DevExpress.XtraEditors.TextEdit
        Me.TbxUPDATE_DATE2 = New DevExpress.XtraEditors.TextEdit
        Me.TbxUPDATE_DATE1 = New DevExpress.XtraEditors.TextEdit
        Me.TbxUSER_ID3 = New DevExpress.XtraEditors.TextEdit
        Me.TbxUSER_ID2 = New DevExpress.XtraEditors.TextEdit
        Me.TbxUSER_ID1 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.TbxWORK_DATE3 = New DevExpress.XtraEditors.TextEdit
        Me.TbxWORK_DATE2 = New DevExpress.XtraEditors.TextEdit
        Me.TbxWORK_DATE1 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.TbxPROCESS_DATE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl
        Me.btnCLEAR = New DevExpress.XtraEditors.SimpleButton
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.TbxUPDATE_DATE3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUPDATE_DATE2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUPDATE_DATE1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUSER_ID3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUSER_ID2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUSER_ID1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxWORK_DATE3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxWORK_DATE2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxWORK_DATE1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.TbxPROCESS_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.header_bg
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.lblScreenName)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(741, 70)
        Me.Panel1.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = My.Resources.Resources.header_logo
        Me.PictureBox1.Location = New System.Drawing.Point(671, 0)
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
        Me.lblScreenName.Size = New System.Drawing.Size(561, 41)
        Me.lblScreenName.TabIndex = 0
        Me.lblScreenName.Text = "CALENDAR  แฟ้มบันทึกวันโอนข้อมูลเข้า STORE (STP03)"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.PanelControl3)
        Me.PanelControl1.Controls.Add(Me.PanelControl2)
        Me.PanelControl1.Controls.Add(Me.btnCLEAR)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 70)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(741, 335)
        Me.PanelControl1.TabIndex = 1
        Me.PanelControl1.Text = "PanelControl1"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.TbxUPDATE_DATE3)
        Me.PanelControl3.Controls.Add(Me.TbxUPDATE_DATE2)
        Me.PanelControl3.Controls.Add(Me.TbxUPDATE_DATE1)
        Me.PanelControl3.Controls.Add(Me.TbxUSER_ID3)
        Me.PanelControl3.Controls.Add(Me.TbxUSER_ID2)
        Me.PanelControl3.Controls.Add(Me.TbxUSER_ID1)
        Me.PanelControl3.Controls.Add(Me.LabelControl3)
        Me.PanelControl3.Controls.Add(Me.TbxWORK_DATE3)
        Me.PanelControl3.Controls.Add(Me.TbxWORK_DATE2)
        Me.PanelControl3.Controls.Add(Me.TbxWORK_DATE1)
        Me.PanelControl3.Controls.Add(Me.LabelControl5)
        Me.PanelControl3.Controls.Add(Me.LabelControl2)
        Me.PanelControl3.Controls.Add(Me.LabelControl4)
        Me.PanelControl3.Controls.Add(Me.LabelControl1)
        Me.PanelControl3.Controls.Add(Me.LabelControl13)
        Me.PanelControl3.Location = New System.Drawing.Point(12, 62)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(706, 217)
        Me.PanelControl3.TabIndex = 1
        Me.PanelControl3.Text = "PanelControl3"
        '
        'TbxUPDATE_DATE3
        '
        Me.TbxUPDATE_DATE3.Location = New System.Drawing.Point(379, 126)
        Me.TbxUPDATE_DATE3.Name = "TbxUPDATE_DATE3"
        Me.TbxUPDATE_DATE3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxUPDATE_DATE3.Properties.Appearance.Options.UseFont = True
        Me.TbxUPDATE_DATE3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxUPDATE_DATE3.Properties.ReadOnly = True
        Me.TbxUPDATE_DATE3.Size = New System.Drawing.Size(204, 24)
        Me.TbxUPDATE_DATE3.TabIndex = 8
        '
        'TbxUPDATE_DATE2
        '
        Me.TbxUPDATE_DATE2.Location = New System.Drawing.Point(379, 96)
        Me.TbxUPDATE_DATE2.Name = "TbxUPDATE_DATE2"
        Me.TbxUPDATE_DATE2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxUPDATE_DATE2.Properties.Appearance.Options.UseFont = True
        Me.TbxUPDATE_DATE2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxUPDATE_DATE2.Properties.ReadOnly = True
        Me.TbxUPDATE_DATE2.Size = New System.Drawing.Size(204, 24)
        Me.TbxUPDATE_DATE2.TabIndex = 5
        '
        'TbxUPDATE_DATE1
        '
        Me.TbxUPDATE_DATE1.Location = New System.Drawing.Point(379, 66)
        Me.TbxUPDATE_DATE1.Name = "TbxUPDATE_DATE1"
        Me.TbxUPDATE_DATE1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxUPDATE_DATE1.Properties.Appearance.Options.UseFont = True
        Me.TbxUPDATE_DATE1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxUPDATE_DATE1.Properties.ReadOnly = True
        Me.TbxUPDATE_DATE1.Size = New System.Drawing.Size(204, 24)
        Me.TbxUPDATE_DATE1.TabIndex = 2
        '
        'TbxUSER_ID3
        '
        Me.TbxUSER_ID3.Location = New System.Drawing.Point(285, 126)
        Me.TbxUSER_ID3.Name = "TbxUSER_ID3"
        Me.TbxUSER_ID3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxUSER_ID3.Properties.Appearance.Options.UseFont = True
        Me.TbxUSER_ID3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxUSER_ID3.Properties.ReadOnly = True
        Me.TbxUSER_ID3.Size = New System.Drawing.Size(88, 24)
        Me.TbxUSER_ID3.TabIndex = 7
        '
        'TbxUSER_ID2
        '
        Me.TbxUSER_ID2.Location = New System.Drawing.Point(285, 96)
        Me.TbxUSER_ID2.Name = "TbxUSER_ID2"
        Me.TbxUSER_ID2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxUSER_ID2.Properties.Appearance.Options.UseFont = True
        Me.TbxUSER_ID2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxUSER_ID2.Properties.ReadOnly = True
        Me.TbxUSER_ID2.Size = New System.Drawing.Size(88, 24)
        Me.TbxUSER_ID2.TabIndex = 4
        '
        'TbxUSER_ID1
        '
        Me.TbxUSER_ID1.Location = New System.Drawing.Point(285, 66)
        Me.TbxUSER_ID1.Name = "TbxUSER_ID1"
        Me.TbxUSER_ID1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxUSER_ID1.Properties.Appearance.Options.UseFont = True
        Me.TbxUSER_ID1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxUSER_ID1.Properties.ReadOnly = True
        Me.TbxUSER_ID1.Size = New System.Drawing.Size(88, 24)
        Me.TbxUSER_ID1.TabIndex = 1
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.Location = New System.Drawing.Point(447, 46)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(79, 16)
        Me.LabelControl3.TabIndex = 76
        Me.LabelControl3.Text = "Update Time"
        '
        'TbxWORK_DATE3
        '
        Me.TbxWORK_DATE3.EnterMoveNextControl = True
        Me.TbxWORK_DATE3.Location = New System.Drawing.Point(175, 126)
        Me.TbxWORK_DATE3.Name = "TbxWORK_DATE3"
        Me.TbxWORK_DATE3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxWORK_DATE3.Properties.Appearance.Options.UseFont = True
        Me.TbxWORK_DATE3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxWORK_DATE3.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxWORK_DATE3.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxWORK_DATE3.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxWORK_DATE3.Properties.Mask.ShowPlaceHolders = False
        Me.TbxWORK_DATE3.Properties.ReadOnly = True
        Me.TbxWORK_DATE3.Size = New System.Drawing.Size(104, 24)
        Me.TbxWORK_DATE3.TabIndex = 6
        '
        'TbxWORK_DATE2
        '
        Me.TbxWORK_DATE2.EnterMoveNextControl = True
        Me.TbxWORK_DATE2.Location = New System.Drawing.Point(175, 96)
        Me.TbxWORK_DATE2.Name = "TbxWORK_DATE2"
        Me.TbxWORK_DATE2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxWORK_DATE2.Properties.Appearance.Options.UseFont = True
        Me.TbxWORK_DATE2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxWORK_DATE2.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxWORK_DATE2.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxWORK_DATE2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxWORK_DATE2.Properties.Mask.ShowPlaceHolders = False
        Me.TbxWORK_DATE2.Properties.ReadOnly = True
        Me.TbxWORK_DATE2.Size = New System.Drawing.Size(104, 24)
        Me.TbxWORK_DATE2.TabIndex = 3
        '
        'TbxWORK_DATE1
        '
        Me.TbxWORK_DATE1.EnterMoveNextControl = True
        Me.TbxWORK_DATE1.Location = New System.Drawing.Point(175, 66)
        Me.TbxWORK_DATE1.Name = "TbxWORK_DATE1"
        Me.TbxWORK_DATE1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxWORK_DATE1.Properties.Appearance.Options.UseFont = True
        Me.TbxWORK_DATE1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxWORK_DATE1.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxWORK_DATE1.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxWORK_DATE1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxWORK_DATE1.Properties.Mask.ShowPlaceHolders = False
        Me.TbxWORK_DATE1.Properties.ReadOnly = True
        Me.TbxWORK_DATE1.Size = New System.Drawing.Size(104, 24)
        Me.TbxWORK_DATE1.TabIndex = 0
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseTextOptions = True
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl5.Location = New System.Drawing.Point(116, 131)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(53, 16)
        Me.LabelControl5.TabIndex = 76
        Me.LabelControl5.Text = "ครั้งที่ 3 :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.Location = New System.Drawing.Point(305, 46)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(47, 16)
        Me.LabelControl2.TabIndex = 76
        Me.LabelControl2.Text = "User ID"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.Location = New System.Drawing.Point(116, 101)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(53, 16)
        Me.LabelControl4.TabIndex = 76
        Me.LabelControl4.Text = "ครั้งที่ 2 :"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.Location = New System.Drawing.Point(216, 46)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(25, 16)
        Me.LabelControl1.TabIndex = 76
        Me.LabelControl1.Text = "วันที่"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseTextOptions = True
        Me.LabelControl13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl13.Location = New System.Drawing.Point(116, 71)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(53, 16)
        Me.LabelControl13.TabIndex = 76
        Me.LabelControl13.Text = "ครั้งที่ 1 :"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.TbxPROCESS_DATE)
        Me.PanelControl2.Controls.Add(Me.LabelControl25)
        Me.PanelControl2.Location = New System.Drawing.Point(12, 15)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(706, 41)
        Me.PanelControl2.TabIndex = 0
        Me.PanelControl2.Text = "PanelControl2"
        '
        'TbxPROCESS_DATE
        '
        Me.TbxPROCESS_DATE.EnterMoveNextControl = True
        Me.TbxPROCESS_DATE.Location = New System.Drawing.Point(201, 7)
        Me.TbxPROCESS_DATE.Name = "TbxPROCESS_DATE"
        Me.TbxPROCESS_DATE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxPROCESS_DATE.Properties.Appearance.Options.UseFont = True
        Me.TbxPROCESS_DATE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxPROCESS_DATE.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxPROCESS_DATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxPROCESS_DATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxPROCESS_DATE.Properties.Mask.ShowPlaceHolders = False
        Me.TbxPROCESS_DATE.Size = New System.Drawing.Size(104, 24)
        Me.TbxPROCESS_DATE.TabIndex = 76
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl25.Appearance.Options.UseFont = True
        Me.LabelControl25.Appearance.Options.UseTextOptions = True
        Me.LabelControl25.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl25.Location = New System.Drawing.Point(80, 12)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(115, 16)
        Me.LabelControl25.TabIndex = 75
        Me.LabelControl25.Text = "โอนข้อมูลของวันที่ :"
        '
        'btnCLEAR
        '
        Me.btnCLEAR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCLEAR.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnCLEAR.Appearance.Options.UseFont = True
        Me.btnCLEAR.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnCLEAR.Image = My.Resources.Resources.refresh_32
        Me.btnCLEAR.Location = New System.Drawing.Point(619, 285)
        Me.btnCLEAR.Name = "btnCLEAR"
        Me.btnCLEAR.Size = New System.Drawing.Size(99, 42)
        Me.btnCLEAR.TabIndex = 3
        Me.btnCLEAR.Text = "Clear"
        '
        'CALENDAR
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(741, 405)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "CALENDAR"
        Me.Text = "CALENDAR"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.TbxUPDATE_DATE3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUPDATE_DATE2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUPDATE_DATE1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUSER_ID3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUSER_ID2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUSER_ID1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxWORK_DATE3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxWORK_DATE2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxWORK_DATE1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.TbxPROCESS_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblScreenName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnCLEAR As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxWORK_DATE1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxUPDATE_DATE3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxUPDATE_DATE2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxUPDATE_DATE1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxUSER_ID3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxUSER_ID2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxUSER_ID1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxWORK_DATE3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxWORK_DATE2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxPROCESS_DATE As DevExpress.XtraEditors.TextEdit
End Class
