<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CHG_MY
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
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.UC_MY1 = New UC_MY
        Me.TextEdit24 = New DevExpress.XtraEditors.TextEdit
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.TextEdit8 = New DevExpress.XtraEditors.TextEdit
        Me.tbxSAVE_DB_MY = New DevExpress.XtraEditors.SimpleButton
        Me.tbxNewMonth = New DevExpress.XtraEditors.TextEdit
        Me.tbxUSE_DB_MY = New DevExpress.XtraEditors.SimpleButton
        Me.tbxNewYear = New DevExpress.XtraEditors.TextEdit
        Me.btnAPPLY = New DevExpress.XtraEditors.SimpleButton
        Me.TextEdit5 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit4 = New DevExpress.XtraEditors.TextEdit
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.TextEdit24.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.TextEdit8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxNewMonth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxNewYear.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Panel1.Size = New System.Drawing.Size(408, 70)
        Me.Panel1.TabIndex = 1
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = My.Resources.Resources.header_logo
        Me.PictureBox1.Location = New System.Drawing.Point(338, 0)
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
        Me.lblScreenName.Size = New System.Drawing.Size(287, 41)
        Me.lblScreenName.TabIndex = 0
        Me.lblScreenName.Text = "โปรแกรมเปลี่ยนแปลงเดือน/ปี"
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.PanelControl3)
        Me.PanelControl1.Controls.Add(Me.PanelControl2)
        Me.PanelControl1.Location = New System.Drawing.Point(2, 73)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(404, 174)
        Me.PanelControl1.TabIndex = 2
        Me.PanelControl1.Text = "PanelControl1"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.UC_MY1)
        Me.PanelControl3.Controls.Add(Me.TextEdit24)
        Me.PanelControl3.Location = New System.Drawing.Point(7, 5)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(167, 164)
        Me.PanelControl3.TabIndex = 79
        Me.PanelControl3.Text = "PanelControl3"
        '
        'UC_MY1
        '
        Me.UC_MY1.Location = New System.Drawing.Point(16, 33)
        Me.UC_MY1.Name = "UC_MY1"
        Me.UC_MY1.Size = New System.Drawing.Size(130, 59)
        Me.UC_MY1.TabIndex = 70
        '
        'TextEdit24
        '
        Me.TextEdit24.EditValue = "เดือนปีที่ใช้งานอยู่"
        Me.TextEdit24.Enabled = False
        Me.TextEdit24.Location = New System.Drawing.Point(16, 12)
        Me.TextEdit24.Name = "TextEdit24"
        Me.TextEdit24.Properties.Appearance.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit24.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit24.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit24.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit24.Properties.Appearance.Options.UseFont = True
        Me.TextEdit24.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit24.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit24.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit24.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit24.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit24.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit24.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit24.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit24.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit24.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit24.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit24.Size = New System.Drawing.Size(130, 22)
        Me.TextEdit24.TabIndex = 69
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.TextEdit8)
        Me.PanelControl2.Controls.Add(Me.tbxSAVE_DB_MY)
        Me.PanelControl2.Controls.Add(Me.tbxNewMonth)
        Me.PanelControl2.Controls.Add(Me.tbxUSE_DB_MY)
        Me.PanelControl2.Controls.Add(Me.tbxNewYear)
        Me.PanelControl2.Controls.Add(Me.btnAPPLY)
        Me.PanelControl2.Controls.Add(Me.TextEdit5)
        Me.PanelControl2.Controls.Add(Me.TextEdit4)
        Me.PanelControl2.Location = New System.Drawing.Point(180, 5)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(218, 164)
        Me.PanelControl2.TabIndex = 78
        Me.PanelControl2.Text = "PanelControl2"
        '
        'TextEdit8
        '
        Me.TextEdit8.EditValue = "แก้ไข เดือน/ปี"
        Me.TextEdit8.Enabled = False
        Me.TextEdit8.Location = New System.Drawing.Point(44, 12)
        Me.TextEdit8.Name = "TextEdit8"
        Me.TextEdit8.Properties.Appearance.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit8.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit8.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit8.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit8.Properties.Appearance.Options.UseFont = True
        Me.TextEdit8.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit8.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit8.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit8.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit8.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit8.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit8.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit8.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit8.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit8.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit8.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit8.Size = New System.Drawing.Size(130, 22)
        Me.TextEdit8.TabIndex = 74
        '
        'tbxSAVE_DB_MY
        '
        Me.tbxSAVE_DB_MY.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.tbxSAVE_DB_MY.Location = New System.Drawing.Point(11, 126)
        Me.tbxSAVE_DB_MY.Name = "tbxSAVE_DB_MY"
        Me.tbxSAVE_DB_MY.Size = New System.Drawing.Size(130, 23)
        Me.tbxSAVE_DB_MY.TabIndex = 77
        Me.tbxSAVE_DB_MY.Text = "บันทึกลงฐานข้อมูล"
        '
        'tbxNewMonth
        '
        Me.tbxNewMonth.EditValue = ""
        Me.tbxNewMonth.EnterMoveNextControl = True
        Me.tbxNewMonth.Location = New System.Drawing.Point(44, 54)
        Me.tbxNewMonth.Name = "tbxNewMonth"
        Me.tbxNewMonth.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.tbxNewMonth.Properties.Appearance.Font = New System.Drawing.Font("Arial Narrow", 20.0!, System.Drawing.FontStyle.Bold)
        Me.tbxNewMonth.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.tbxNewMonth.Properties.Appearance.Options.UseBackColor = True
        Me.tbxNewMonth.Properties.Appearance.Options.UseFont = True
        Me.tbxNewMonth.Properties.Appearance.Options.UseForeColor = True
        Me.tbxNewMonth.Properties.Appearance.Options.UseTextOptions = True
        Me.tbxNewMonth.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.tbxNewMonth.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.tbxNewMonth.Properties.AppearanceDisabled.Font = New System.Drawing.Font("BrowalliaUPC", 18.0!, System.Drawing.FontStyle.Bold)
        Me.tbxNewMonth.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.tbxNewMonth.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.tbxNewMonth.Properties.AppearanceDisabled.Options.UseFont = True
        Me.tbxNewMonth.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.tbxNewMonth.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.tbxNewMonth.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.tbxNewMonth.Properties.Mask.EditMask = "1|2|3|4|5|6|7|8|9|10|11|12"
        Me.tbxNewMonth.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.tbxNewMonth.Size = New System.Drawing.Size(58, 37)
        Me.tbxNewMonth.TabIndex = 70
        '
        'tbxUSE_DB_MY
        '
        Me.tbxUSE_DB_MY.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.tbxUSE_DB_MY.Location = New System.Drawing.Point(11, 102)
        Me.tbxUSE_DB_MY.Name = "tbxUSE_DB_MY"
        Me.tbxUSE_DB_MY.Size = New System.Drawing.Size(130, 23)
        Me.tbxUSE_DB_MY.TabIndex = 76
        Me.tbxUSE_DB_MY.Text = "ใช้ เดือน ปี จากฐานข้อมูล"
        '
        'tbxNewYear
        '
        Me.tbxNewYear.EditValue = ""
        Me.tbxNewYear.EnterMoveNextControl = True
        Me.tbxNewYear.Location = New System.Drawing.Point(101, 54)
        Me.tbxNewYear.Name = "tbxNewYear"
        Me.tbxNewYear.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.tbxNewYear.Properties.Appearance.Font = New System.Drawing.Font("Arial Narrow", 20.0!, System.Drawing.FontStyle.Bold)
        Me.tbxNewYear.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.tbxNewYear.Properties.Appearance.Options.UseBackColor = True
        Me.tbxNewYear.Properties.Appearance.Options.UseFont = True
        Me.tbxNewYear.Properties.Appearance.Options.UseForeColor = True
        Me.tbxNewYear.Properties.Appearance.Options.UseTextOptions = True
        Me.tbxNewYear.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.tbxNewYear.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.tbxNewYear.Properties.AppearanceDisabled.Font = New System.Drawing.Font("BrowalliaUPC", 18.0!, System.Drawing.FontStyle.Bold)
        Me.tbxNewYear.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.tbxNewYear.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.tbxNewYear.Properties.AppearanceDisabled.Options.UseFont = True
        Me.tbxNewYear.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.tbxNewYear.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.tbxNewYear.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.tbxNewYear.Properties.Mask.EditMask = "\d{3,4}"
        Me.tbxNewYear.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.tbxNewYear.Size = New System.Drawing.Size(73, 37)
        Me.tbxNewYear.TabIndex = 71
        '
        'btnAPPLY
        '
        Me.btnAPPLY.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAPPLY.Appearance.Options.UseFont = True
        Me.btnAPPLY.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnAPPLY.Location = New System.Drawing.Point(144, 102)
        Me.btnAPPLY.Name = "btnAPPLY"
        Me.btnAPPLY.Size = New System.Drawing.Size(68, 47)
        Me.btnAPPLY.TabIndex = 75
        Me.btnAPPLY.Text = "ใช้งาน"
        '
        'TextEdit5
        '
        Me.TextEdit5.EditValue = "เดือน"
        Me.TextEdit5.Enabled = False
        Me.TextEdit5.Location = New System.Drawing.Point(44, 33)
        Me.TextEdit5.Name = "TextEdit5"
        Me.TextEdit5.Properties.Appearance.BackColor = System.Drawing.Color.Silver
        Me.TextEdit5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit5.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit5.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit5.Properties.Appearance.Options.UseFont = True
        Me.TextEdit5.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit5.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit5.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit5.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit5.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit5.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit5.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit5.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit5.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit5.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit5.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit5.Size = New System.Drawing.Size(58, 22)
        Me.TextEdit5.TabIndex = 72
        '
        'TextEdit4
        '
        Me.TextEdit4.EditValue = "ปี ค.ศ."
        Me.TextEdit4.Enabled = False
        Me.TextEdit4.Location = New System.Drawing.Point(101, 33)
        Me.TextEdit4.Name = "TextEdit4"
        Me.TextEdit4.Properties.Appearance.BackColor = System.Drawing.Color.Silver
        Me.TextEdit4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit4.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit4.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit4.Properties.Appearance.Options.UseFont = True
        Me.TextEdit4.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit4.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit4.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit4.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit4.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit4.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit4.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit4.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit4.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit4.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit4.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit4.Size = New System.Drawing.Size(73, 22)
        Me.TextEdit4.TabIndex = 73
        '
        'CHG_MY
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(408, 248)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "CHG_MY"
        Me.Text = "โปรแกรมเปลี่ยนแปลงเดือน/ปี"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.TextEdit24.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.TextEdit8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxNewMonth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxNewYear.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblScreenName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TextEdit24 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TextEdit8 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents tbxSAVE_DB_MY As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tbxNewMonth As DevExpress.XtraEditors.TextEdit
    Friend WithEvents tbxUSE_DB_MY As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tbxNewYear As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnAPPLY As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TextEdit5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents UC_MY1 As UC_MY
End Class
