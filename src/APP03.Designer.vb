<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class APP03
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(APP03))
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl
        Me.ChkPVS_FLAG = New DevExpress.XtraEditors.CheckEdit
        Me.TbxPAY_DATE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.MemoEdit1 = New DevExpress.XtraEditors.MemoEdit
        Me.BtnProcess = New DevExpress.XtraEditors.SimpleButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblScreenName = New DevExpress.XtraEditors.LabelControl
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.LabelControl52 = New DevExpress.XtraEditors.LabelControl
        Me.ChkCurrent_FLAG = New DevExpress.XtraEditors.CheckEdit
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.ChkPVS_FLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPAY_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkCurrent_FLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.Controls.Add(Me.LabelControl52)
        Me.GroupControl4.Controls.Add(Me.ChkCurrent_FLAG)
        Me.GroupControl4.Controls.Add(Me.LabelControl20)
        Me.GroupControl4.Controls.Add(Me.ChkPVS_FLAG)
        Me.GroupControl4.Controls.Add(Me.TbxPAY_DATE)
        Me.GroupControl4.Controls.Add(Me.LabelControl8)
        Me.GroupControl4.Location = New System.Drawing.Point(12, 261)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(678, 129)
        Me.GroupControl4.TabIndex = 83
        Me.GroupControl4.Text = "จำนวนเงิน"
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Appearance.Options.UseTextOptions = True
        Me.LabelControl20.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl20.Location = New System.Drawing.Point(36, 66)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(258, 16)
        Me.LabelControl20.TabIndex = 140
        Me.LabelControl20.Text = "ต้องการข้อมูลที่ยังค้างของเดือนก่อนหรือไม่ :"
        '
        'ChkPVS_FLAG
        '
        Me.ChkPVS_FLAG.Location = New System.Drawing.Point(303, 64)
        Me.ChkPVS_FLAG.Name = "ChkPVS_FLAG"
        Me.ChkPVS_FLAG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkPVS_FLAG.Properties.Appearance.Options.UseFont = True
        Me.ChkPVS_FLAG.Properties.Caption = "ใช่"
        Me.ChkPVS_FLAG.Size = New System.Drawing.Size(99, 21)
        Me.ChkPVS_FLAG.TabIndex = 139
        '
        'TbxPAY_DATE
        '
        Me.TbxPAY_DATE.EnterMoveNextControl = True
        Me.TbxPAY_DATE.Location = New System.Drawing.Point(305, 38)
        Me.TbxPAY_DATE.Name = "TbxPAY_DATE"
        Me.TbxPAY_DATE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxPAY_DATE.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxPAY_DATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxPAY_DATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxPAY_DATE.Properties.Mask.ShowPlaceHolders = False
        Me.TbxPAY_DATE.Properties.ReadOnly = True
        Me.TbxPAY_DATE.Size = New System.Drawing.Size(126, 22)
        Me.TbxPAY_DATE.TabIndex = 138
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseTextOptions = True
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl8.Location = New System.Drawing.Point(167, 41)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(127, 16)
        Me.LabelControl8.TabIndex = 137
        Me.LabelControl8.Text = "งวดที่จ่ายประจำวันที่ :"
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.Controls.Add(Me.MemoEdit1)
        Me.GroupControl3.Location = New System.Drawing.Point(12, 81)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(678, 174)
        Me.GroupControl3.TabIndex = 81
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
        Me.MemoEdit1.Size = New System.Drawing.Size(674, 152)
        Me.MemoEdit1.TabIndex = 0
        '
        'BtnProcess
        '
        Me.BtnProcess.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnProcess.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BtnProcess.Appearance.Options.UseFont = True
        Me.BtnProcess.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.BtnProcess.Image = My.Resources.Resources.AQUA_ICONS_APPLICATIONS_MEDIA_PLAYER_32
        Me.BtnProcess.Location = New System.Drawing.Point(568, 401)
        Me.BtnProcess.Name = "BtnProcess"
        Me.BtnProcess.Size = New System.Drawing.Size(122, 42)
        Me.BtnProcess.TabIndex = 78
        Me.BtnProcess.Text = "Process"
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
        Me.Panel1.TabIndex = 76
        '
        'lblScreenName
        '
        Me.lblScreenName.Appearance.Font = New System.Drawing.Font("Browallia New", 24.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScreenName.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblScreenName.Appearance.Options.UseFont = True
        Me.lblScreenName.Appearance.Options.UseForeColor = True
        Me.lblScreenName.Location = New System.Drawing.Point(23, 16)
        Me.lblScreenName.Name = "lblScreenName"
        Me.lblScreenName.Size = New System.Drawing.Size(385, 41)
        Me.lblScreenName.TabIndex = 0
        Me.lblScreenName.Text = "APP03  โปรแกรมประมวลผลการวางบิล"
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
        'LabelControl52
        '
        Me.LabelControl52.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl52.Appearance.Options.UseFont = True
        Me.LabelControl52.Appearance.Options.UseTextOptions = True
        Me.LabelControl52.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl52.Location = New System.Drawing.Point(199, 93)
        Me.LabelControl52.Name = "LabelControl52"
        Me.LabelControl52.Size = New System.Drawing.Size(95, 16)
        Me.LabelControl52.TabIndex = 143
        Me.LabelControl52.Text = "บัญชีเดินสะพัด :"
        '
        'ChkCurrent_FLAG
        '
        Me.ChkCurrent_FLAG.Location = New System.Drawing.Point(303, 91)
        Me.ChkCurrent_FLAG.Name = "ChkCurrent_FLAG"
        Me.ChkCurrent_FLAG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkCurrent_FLAG.Properties.Appearance.Options.UseFont = True
        Me.ChkCurrent_FLAG.Properties.Caption = "ใช่"
        Me.ChkCurrent_FLAG.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.ChkCurrent_FLAG.Size = New System.Drawing.Size(52, 21)
        Me.ChkCurrent_FLAG.TabIndex = 144
        '
        'APP03
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(727, 450)
        Me.Controls.Add(Me.GroupControl4)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.BtnProcess)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "APP03"
        Me.Text = "APP03"
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.ChkPVS_FLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPAY_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkCurrent_FLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents MemoEdit1 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents BtnProcess As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblScreenName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TbxPAY_DATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ChkPVS_FLAG As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl52 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ChkCurrent_FLAG As DevExpress.XtraEditors.CheckEdit
End Class
