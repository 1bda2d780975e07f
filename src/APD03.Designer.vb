<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class APD03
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
        Me.btnCLEAR = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.TbxCHEQUE_NO = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxAMOUNT = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxCHEQUE_DATE = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxPAY_DATE = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxVNAME = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxBANK_CODE = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxVCODE = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxCHEQUE_TYPE = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblScreenName = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.TbxCHEQUE_NO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAMOUNT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCHEQUE_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPAY_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVNAME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBANK_CODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVCODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCHEQUE_TYPE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCLEAR
        '
        Me.btnCLEAR.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCLEAR.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnCLEAR.Appearance.Options.UseFont = True
        Me.btnCLEAR.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnCLEAR.Image = Global.EVREREX.My.Resources.Resources.refresh_32
        Me.btnCLEAR.Location = New System.Drawing.Point(620, 5)
        Me.btnCLEAR.Name = "btnCLEAR"
        Me.btnCLEAR.Size = New System.Drawing.Size(96, 42)
        Me.btnCLEAR.TabIndex = 57
        Me.btnCLEAR.Text = "Clear"
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.TbxCHEQUE_NO)
        Me.GroupControl2.Controls.Add(Me.btnCLEAR)
        Me.GroupControl2.Controls.Add(Me.LabelControl1)
        Me.GroupControl2.Location = New System.Drawing.Point(12, 76)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.ShowCaption = False
        Me.GroupControl2.Size = New System.Drawing.Size(721, 53)
        Me.GroupControl2.TabIndex = 53
        Me.GroupControl2.Text = "GroupControl2"
        '
        'TbxCHEQUE_NO
        '
        Me.TbxCHEQUE_NO.Location = New System.Drawing.Point(153, 14)
        Me.TbxCHEQUE_NO.Name = "TbxCHEQUE_NO"
        Me.TbxCHEQUE_NO.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxCHEQUE_NO.Properties.Appearance.Options.UseFont = True
        Me.TbxCHEQUE_NO.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxCHEQUE_NO.Size = New System.Drawing.Size(105, 24)
        Me.TbxCHEQUE_NO.TabIndex = 0
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.Location = New System.Drawing.Point(67, 19)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(81, 16)
        Me.LabelControl1.TabIndex = 12
        Me.LabelControl1.Text = "Cheque No. :"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseTextOptions = True
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl11.Location = New System.Drawing.Point(264, 134)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl11.TabIndex = 141
        Me.LabelControl11.Text = "(เช่น TFB,...)"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseTextOptions = True
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl9.Location = New System.Drawing.Point(264, 72)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(23, 16)
        Me.LabelControl9.TabIndex = 140
        Me.LabelControl9.Text = "บาท"
        '
        'TbxAMOUNT
        '
        Me.TbxAMOUNT.Location = New System.Drawing.Point(153, 68)
        Me.TbxAMOUNT.Name = "TbxAMOUNT"
        Me.TbxAMOUNT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxAMOUNT.Properties.Appearance.Options.UseFont = True
        Me.TbxAMOUNT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxAMOUNT.Size = New System.Drawing.Size(105, 24)
        Me.TbxAMOUNT.TabIndex = 138
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseTextOptions = True
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl6.Location = New System.Drawing.Point(78, 72)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(69, 16)
        Me.LabelControl6.TabIndex = 139
        Me.LabelControl6.Text = "จำนวนเงิน :"
        '
        'TbxCHEQUE_DATE
        '
        Me.TbxCHEQUE_DATE.EnterMoveNextControl = True
        Me.TbxCHEQUE_DATE.Location = New System.Drawing.Point(434, 10)
        Me.TbxCHEQUE_DATE.Name = "TbxCHEQUE_DATE"
        Me.TbxCHEQUE_DATE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxCHEQUE_DATE.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxCHEQUE_DATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxCHEQUE_DATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxCHEQUE_DATE.Properties.Mask.ShowPlaceHolders = False
        Me.TbxCHEQUE_DATE.Size = New System.Drawing.Size(115, 22)
        Me.TbxCHEQUE_DATE.TabIndex = 135
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.Location = New System.Drawing.Point(328, 13)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(100, 16)
        Me.LabelControl3.TabIndex = 134
        Me.LabelControl3.Text = "วันที่ใน cheque :"
        '
        'TbxPAY_DATE
        '
        Me.TbxPAY_DATE.EnterMoveNextControl = True
        Me.TbxPAY_DATE.Location = New System.Drawing.Point(153, 9)
        Me.TbxPAY_DATE.Name = "TbxPAY_DATE"
        Me.TbxPAY_DATE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxPAY_DATE.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxPAY_DATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxPAY_DATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxPAY_DATE.Properties.Mask.ShowPlaceHolders = False
        Me.TbxPAY_DATE.Size = New System.Drawing.Size(105, 22)
        Me.TbxPAY_DATE.TabIndex = 133
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.Location = New System.Drawing.Point(67, 11)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(80, 16)
        Me.LabelControl2.TabIndex = 132
        Me.LabelControl2.Text = "วันที่จ่ายจริง :"
        '
        'TbxVNAME
        '
        Me.TbxVNAME.Location = New System.Drawing.Point(264, 37)
        Me.TbxVNAME.Name = "TbxVNAME"
        Me.TbxVNAME.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxVNAME.Properties.Appearance.Options.UseFont = True
        Me.TbxVNAME.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxVNAME.Size = New System.Drawing.Size(405, 24)
        Me.TbxVNAME.TabIndex = 130
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseTextOptions = True
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl10.Location = New System.Drawing.Point(71, 134)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(76, 16)
        Me.LabelControl10.TabIndex = 123
        Me.LabelControl10.Text = "Bank Code :"
        '
        'TbxBANK_CODE
        '
        Me.TbxBANK_CODE.Location = New System.Drawing.Point(153, 130)
        Me.TbxBANK_CODE.Name = "TbxBANK_CODE"
        Me.TbxBANK_CODE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxBANK_CODE.Properties.Appearance.Options.UseFont = True
        Me.TbxBANK_CODE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxBANK_CODE.Size = New System.Drawing.Size(105, 24)
        Me.TbxBANK_CODE.TabIndex = 122
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseTextOptions = True
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl7.Location = New System.Drawing.Point(264, 103)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(141, 16)
        Me.LabelControl7.TabIndex = 120
        Me.LabelControl7.Text = "(1=AC-PAYEE, 2=เงินสด)"
        '
        'TbxVCODE
        '
        Me.TbxVCODE.Location = New System.Drawing.Point(153, 37)
        Me.TbxVCODE.Name = "TbxVCODE"
        Me.TbxVCODE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxVCODE.Properties.Appearance.Options.UseFont = True
        Me.TbxVCODE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxVCODE.Size = New System.Drawing.Size(105, 24)
        Me.TbxVCODE.TabIndex = 118
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.Location = New System.Drawing.Point(80, 41)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(67, 16)
        Me.LabelControl4.TabIndex = 119
        Me.LabelControl4.Text = "รหัสผู้ขาย :"
        '
        'TbxCHEQUE_TYPE
        '
        Me.TbxCHEQUE_TYPE.Location = New System.Drawing.Point(153, 99)
        Me.TbxCHEQUE_TYPE.Name = "TbxCHEQUE_TYPE"
        Me.TbxCHEQUE_TYPE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxCHEQUE_TYPE.Properties.Appearance.Options.UseFont = True
        Me.TbxCHEQUE_TYPE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxCHEQUE_TYPE.Size = New System.Drawing.Size(105, 24)
        Me.TbxCHEQUE_TYPE.TabIndex = 3
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseTextOptions = True
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl5.Location = New System.Drawing.Point(19, 103)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(128, 16)
        Me.LabelControl5.TabIndex = 18
        Me.LabelControl5.Text = "ประเภทของ cheque :"
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = Global.EVREREX.My.Resources.Resources.header_bg
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.lblScreenName)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(745, 70)
        Me.Panel1.TabIndex = 52
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = Global.EVREREX.My.Resources.Resources.header_logo
        Me.PictureBox1.Location = New System.Drawing.Point(675, 0)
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
        Me.lblScreenName.Size = New System.Drawing.Size(277, 41)
        Me.lblScreenName.TabIndex = 0
        Me.lblScreenName.Text = "APD03  แฟ้มพิมพ์ CHEQUE "
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.LabelControl11)
        Me.PanelControl1.Controls.Add(Me.TbxPAY_DATE)
        Me.PanelControl1.Controls.Add(Me.LabelControl9)
        Me.PanelControl1.Controls.Add(Me.LabelControl5)
        Me.PanelControl1.Controls.Add(Me.TbxAMOUNT)
        Me.PanelControl1.Controls.Add(Me.TbxCHEQUE_TYPE)
        Me.PanelControl1.Controls.Add(Me.LabelControl6)
        Me.PanelControl1.Controls.Add(Me.LabelControl4)
        Me.PanelControl1.Controls.Add(Me.TbxVCODE)
        Me.PanelControl1.Controls.Add(Me.LabelControl7)
        Me.PanelControl1.Controls.Add(Me.TbxCHEQUE_DATE)
        Me.PanelControl1.Controls.Add(Me.TbxBANK_CODE)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Controls.Add(Me.LabelControl10)
        Me.PanelControl1.Controls.Add(Me.TbxVNAME)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 135)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(721, 173)
        Me.PanelControl1.TabIndex = 58
        Me.PanelControl1.Text = "PanelControl1"
        '
        'APD03
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(745, 319)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "APD03"
        Me.Text = "APD03"
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.TbxCHEQUE_NO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAMOUNT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCHEQUE_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPAY_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVNAME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBANK_CODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVCODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCHEQUE_TYPE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnCLEAR As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TbxVNAME As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxBANK_CODE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxVCODE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxCHEQUE_TYPE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxCHEQUE_NO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblScreenName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxCHEQUE_DATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxPAY_DATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxAMOUNT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
End Class
