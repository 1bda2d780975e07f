Partial Public Class REF06
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.XtraScrollableControl1.Controls.Add(Me.PanelControl1)
        Me.XtraScrollableControl1.Controls.Add(Me.GroupControl1)
        Me.XtraScrollableControl1.Location = New System.Drawing.Point(0, 70)
        Me.XtraScrollableControl1.Name = "XtraScrollableControl1"
        Me.XtraScrollableControl1.Size = New System.Drawing.Size(879, 867)
        Me.XtraScrollableControl1.TabIndex = 4
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.BackColor = System.Drawing.Color.Silver
        Me.GroupControl3.AppearanceCaption.BackColor2 = System.Drawing.Color.Silver
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.Options.UseBackColor = True
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.Controls.Add(Me.LabelControl37)
        Me.GroupControl3.Controls.Add(Me.TextEdit80)
        Me.GroupControl3.Controls.Add(Me.LabelControl38)
        Me.GroupControl3.Controls.Add(Me.LabelControl29)
        Me.GroupControl3.Controls.Add(Me.LabelControl36)
        Me.GroupControl3.Controls.Add(Me.LabelControl32)
        Me.GroupControl3.Controls.Add(Me.tbxSETDWN10)
        Me.GroupControl3.Controls.Add(Me.tbxPS_TIME10)
        Me.GroupControl3.Controls.Add(Me.tbxSETUP10)
        Me.GroupControl3.Controls.Add(Me.tbxPS_SPH10)
        Me.GroupControl3.Controls.Add(Me.tbxPS_MC10)
        Me.GroupControl3.Controls.Add(Me.tbxDIE10)
        Me.GroupControl3.Controls.Add(Me.tbxPRO10)
        Me.GroupControl3.Controls.Add(Me.TextEdit154)
        Me.GroupControl3.Controls.Add(Me.tbxSETDWN9)
        Me.GroupControl3.Controls.Add(Me.tbxSETDWN8)
        Me.GroupControl3.Controls.Add(Me.tbxPS_TIME9)
        Me.GroupControl3.Controls.Add(Me.tbxPS_TIME8)
        Me.GroupControl3.Controls.Add(Me.tbxSETUP9)
        Me.GroupControl3.Controls.Add(Me.tbxSETUP8)
        Me.GroupControl3.Controls.Add(Me.tbxPS_SPH9)
        Me.GroupControl3.Controls.Add(Me.tbxPS_SPH8)
        Me.GroupControl3.Controls.Add(Me.tbxPS_MC9)
        Me.GroupControl3.Controls.Add(Me.tbxPS_MC8)
        Me.GroupControl3.Controls.Add(Me.tbxDIE9)
        Me.GroupControl3.Controls.Add(Me.tbxDIE8)
        Me.GroupControl3.Controls.Add(Me.tbxPRO9)
        Me.GroupControl3.Controls.Add(Me.tbxPRO8)
        Me.GroupControl3.Controls.Add(Me.TextEdit169)
        Me.GroupControl3.Controls.Add(Me.TextEdit170)
        Me.GroupControl3.Controls.Add(Me.tbxSETDWN7)
        Me.GroupControl3.Controls.Add(Me.tbxPS_TIME7)
        Me.GroupControl3.Controls.Add(Me.tbxSETUP7)
        Me.GroupControl3.Controls.Add(Me.tbxPS_SPH7)
        Me.GroupControl3.Controls.Add(Me.tbxPS_MC7)
        Me.GroupControl3.Controls.Add(Me.tbxDIE7)
        Me.GroupControl3.Controls.Add(Me.tbxPRO7)
        Me.GroupControl3.Controls.Add(Me.TextEdit146)
        Me.GroupControl3.Controls.Add(Me.tbxSETDWN6)
        Me.GroupControl3.Controls.Add(Me.tbxSETDWN5)
        Me.GroupControl3.Controls.Add(Me.tbxSETDWN4)
        Me.GroupControl3.Controls.Add(Me.tbxSETDWN3)
        Me.GroupControl3.Controls.Add(Me.tbxSETDWN2)
        Me.GroupControl3.Controls.Add(Me.tbxSETDWN1)
        Me.GroupControl3.Controls.Add(Me.TextEdit134)
        Me.GroupControl3.Controls.Add(Me.TextEdit131)
        Me.GroupControl3.Controls.Add(Me.TextEdit77)
        Me.GroupControl3.Controls.Add(Me.LabelControl30)
        Me.GroupControl3.Controls.Add(Me.TextEdit78)
        Me.GroupControl3.Controls.Add(Me.LabelControl31)
        Me.GroupControl3.Controls.Add(Me.TextEdit79)
        Me.GroupControl3.Controls.Add(Me.LabelControl33)
        Me.GroupControl3.Controls.Add(Me.tbxPS_TIME6)
        Me.GroupControl3.Controls.Add(Me.tbxPS_TIME5)
        Me.GroupControl3.Controls.Add(Me.tbxPS_TIME4)
        Me.GroupControl3.Controls.Add(Me.tbxPS_TIME3)
        Me.GroupControl3.Controls.Add(Me.tbxPS_TIME2)
        Me.GroupControl3.Controls.Add(Me.tbxPS_TIME1)
        Me.GroupControl3.Controls.Add(Me.tbxSETUP6)
        Me.GroupControl3.Controls.Add(Me.tbxSETUP5)
        Me.GroupControl3.Controls.Add(Me.tbxSETUP4)
        Me.GroupControl3.Controls.Add(Me.tbxSETUP3)
        Me.GroupControl3.Controls.Add(Me.tbxSETUP2)
        Me.GroupControl3.Controls.Add(Me.tbxSETUP1)
        Me.GroupControl3.Controls.Add(Me.tbxPS_SPH6)
        Me.GroupControl3.Controls.Add(Me.tbxPS_SPH5)
        Me.GroupControl3.Controls.Add(Me.tbxPS_SPH4)
        Me.GroupControl3.Controls.Add(Me.tbxPS_SPH3)
        Me.GroupControl3.Controls.Add(Me.tbxPS_SPH2)
        Me.GroupControl3.Controls.Add(Me.tbxPS_SPH1)
        Me.GroupControl3.Controls.Add(Me.tbxPS_MC6)
        Me.GroupControl3.Controls.Add(Me.tbxPS_MC5)
        Me.GroupControl3.Controls.Add(Me.tbxPS_MC4)
        Me.GroupControl3.Controls.Add(Me.tbxPS_MC3)
        Me.GroupControl3.Controls.Add(Me.tbxPS_MC2)
        Me.GroupControl3.Controls.Add(Me.tbxPS_MC1)
        Me.GroupControl3.Controls.Add(Me.tbxDIE6)
        Me.GroupControl3.Controls.Add(Me.tbxDIE5)
        Me.GroupControl3.Controls.Add(Me.tbxDIE4)
        Me.GroupControl3.Controls.Add(Me.tbxDIE3)
        Me.GroupControl3.Controls.Add(Me.tbxDIE2)
        Me.GroupControl3.Controls.Add(Me.tbxDIE1)
        Me.GroupControl3.Controls.Add(Me.tbxPRO6)
        Me.GroupControl3.Controls.Add(Me.tbxPRO5)
        Me.GroupControl3.Controls.Add(Me.tbxPRO4)
        Me.GroupControl3.Controls.Add(Me.tbxPRO3)
        Me.GroupControl3.Controls.Add(Me.tbxPRO2)
        Me.GroupControl3.Controls.Add(Me.tbxPRO1)
        Me.GroupControl3.Controls.Add(Me.TextEdit125)
        Me.GroupControl3.Controls.Add(Me.TextEdit126)
        Me.GroupControl3.Controls.Add(Me.TextEdit127)
        Me.GroupControl3.Controls.Add(Me.TextEdit128)
        Me.GroupControl3.Controls.Add(Me.TextEdit129)
        Me.GroupControl3.Controls.Add(Me.TextEdit130)
        Me.GroupControl3.Controls.Add(Me.TextEdit132)
        Me.GroupControl3.Controls.Add(Me.TextEdit133)
        Me.GroupControl3.Controls.Add(Me.TextEdit135)
        Me.GroupControl3.Controls.Add(Me.TextEdit136)
        Me.GroupControl3.Controls.Add(Me.TextEdit137)
        Me.GroupControl3.Controls.Add(Me.TextEdit138)
        Me.GroupControl3.Location = New System.Drawing.Point(3, 532)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(851, 341)
        Me.GroupControl3.TabIndex = 4
        Me.GroupControl3.Text = "  รายละเอียดงานปั๊ม"
        '
        'LabelControl37
        '
        Me.LabelControl37.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl37.Appearance.Options.UseFont = True
        Me.LabelControl37.Appearance.Options.UseTextOptions = True
        Me.LabelControl37.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl37.Location = New System.Drawing.Point(531, 294)
        Me.LabelControl37.Name = "LabelControl37"
        Me.LabelControl37.Size = New System.Drawing.Size(19, 16)
        Me.LabelControl37.TabIndex = 176
        Me.LabelControl37.Text = "ชิ้น"
        '
        'TextEdit80
        '
        Me.TextEdit80.Location = New System.Drawing.Point(444, 291)
        Me.TextEdit80.Name = "TextEdit80"
        Me.TextEdit80.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit80.Properties.Appearance.Options.UseFont = True
        Me.TextEdit80.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TextEdit80.Size = New System.Drawing.Size(81, 24)
        Me.TextEdit80.TabIndex = 175
        '
        'LabelControl38
        '
        Me.LabelControl38.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl38.Appearance.Options.UseFont = True
        Me.LabelControl38.Appearance.Options.UseTextOptions = True
        Me.LabelControl38.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl38.Location = New System.Drawing.Point(296, 294)
        Me.LabelControl38.Name = "LabelControl38"
        Me.LabelControl38.Size = New System.Drawing.Size(141, 16)
        Me.LabelControl38.TabIndex = 174
        Me.LabelControl38.Text = "จำนวนมากสุดที่สั่งผลิต :"
        '
        'LabelControl29
        '
        Me.LabelControl29.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl29.Appearance.Options.UseFont = True
        Me.LabelControl29.Appearance.Options.UseTextOptions = True
        Me.LabelControl29.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl29.Location = New System.Drawing.Point(240, 294)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(19, 16)
        Me.LabelControl29.TabIndex = 173
        Me.LabelControl29.Text = "ชิ้น"
        '
        'LabelControl36
        '
        Me.LabelControl36.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl36.Appearance.Options.UseFont = True
        Me.LabelControl36.Appearance.Options.UseTextOptions = True
        Me.LabelControl36.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl36.Location = New System.Drawing.Point(531, 268)
        Me.LabelControl36.Name = "LabelControl36"
        Me.LabelControl36.Size = New System.Drawing.Size(16, 16)
        Me.LabelControl36.TabIndex = 172
        Me.LabelControl36.Text = "วัน"
        '
        'LabelControl32
        '
        Me.LabelControl32.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl32.Appearance.Options.UseFont = True
        Me.LabelControl32.Appearance.Options.UseTextOptions = True
        Me.LabelControl32.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl32.Location = New System.Drawing.Point(240, 268)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(19, 16)
        Me.LabelControl32.TabIndex = 171
        Me.LabelControl32.Text = "ชิ้น"
        '
        'tbxSETDWN10
        '
        Me.tbxSETDWN10.Location = New System.Drawing.Point(620, 235)
        Me.tbxSETDWN10.Name = "tbxSETDWN10"
        Me.tbxSETDWN10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxSETDWN10.Properties.Appearance.Options.UseFont = True
        Me.tbxSETDWN10.Size = New System.Drawing.Size(97, 22)
        Me.tbxSETDWN10.TabIndex = 170
        '
        'tbxPS_TIME10
        '
        Me.tbxPS_TIME10.Location = New System.Drawing.Point(716, 235)
        Me.tbxPS_TIME10.Name = "tbxPS_TIME10"
        Me.tbxPS_TIME10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxPS_TIME10.Properties.Appearance.Options.UseFont = True
        Me.tbxPS_TIME10.Size = New System.Drawing.Size(123, 22)
        Me.tbxPS_TIME10.TabIndex = 169
        '
        'tbxSETUP10
        '
        Me.tbxSETUP10.Location = New System.Drawing.Point(524, 235)
        Me.tbxSETUP10.Name = "tbxSETUP10"
        Me.tbxSETUP10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxSETUP10.Properties.Appearance.Options.UseFont = True
        Me.tbxSETUP10.Size = New System.Drawing.Size(97, 22)
        Me.tbxSETUP10.TabIndex = 168
        '
        'tbxPS_SPH10
        '
        Me.tbxPS_SPH10.Location = New System.Drawing.Point(447, 235)
        Me.tbxPS_SPH10.Name = "tbxPS_SPH10"
        Me.tbxPS_SPH10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxPS_SPH10.Properties.Appearance.Options.UseFont = True
        Me.tbxPS_SPH10.Size = New System.Drawing.Size(78, 22)
        Me.tbxPS_SPH10.TabIndex = 167
        '
        'tbxPS_MC10
        '
        Me.tbxPS_MC10.Location = New System.Drawing.Point(337, 235)
        Me.tbxPS_MC10.Name = "tbxPS_MC10"
        Me.tbxPS_MC10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxPS_MC10.Properties.Appearance.Options.UseFont = True
        Me.tbxPS_MC10.Size = New System.Drawing.Size(111, 22)
        Me.tbxPS_MC10.TabIndex = 166
        '
        'tbxDIE10
        '
        Me.tbxDIE10.Location = New System.Drawing.Point(215, 235)
        Me.tbxDIE10.Name = "tbxDIE10"
        Me.tbxDIE10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxDIE10.Properties.Appearance.Options.UseFont = True
        Me.tbxDIE10.Size = New System.Drawing.Size(123, 22)
        Me.tbxDIE10.TabIndex = 165
        '
        'tbxPRO10
        '
        Me.tbxPRO10.Location = New System.Drawing.Point(43, 235)
        Me.tbxPRO10.Name = "tbxPRO10"
        Me.tbxPRO10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxPRO10.Properties.Appearance.Options.UseFont = True
        Me.tbxPRO10.Size = New System.Drawing.Size(173, 22)
        Me.tbxPRO10.TabIndex = 164
        '
        'TextEdit154
        '
        Me.TextEdit154.EditValue = "10"
        Me.TextEdit154.Enabled = False
        Me.TextEdit154.Location = New System.Drawing.Point(8, 235)
        Me.TextEdit154.Name = "TextEdit154"
        Me.TextEdit154.Properties.Appearance.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit154.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit154.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit154.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit154.Properties.Appearance.Options.UseFont = True
        Me.TextEdit154.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit154.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit154.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit154.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit154.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit154.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit154.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit154.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit154.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit154.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit154.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit154.Size = New System.Drawing.Size(36, 22)
        Me.TextEdit154.TabIndex = 163
        '
        'tbxSETDWN9
        '
        Me.tbxSETDWN9.Location = New System.Drawing.Point(620, 214)
        Me.tbxSETDWN9.Name = "tbxSETDWN9"
        Me.tbxSETDWN9.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxSETDWN9.Properties.Appearance.Options.UseFont = True
        Me.tbxSETDWN9.Size = New System.Drawing.Size(97, 22)
        Me.tbxSETDWN9.TabIndex = 162
        '
        'tbxSETDWN8
        '
        Me.tbxSETDWN8.Location = New System.Drawing.Point(620, 193)
        Me.tbxSETDWN8.Name = "tbxSETDWN8"
        Me.tbxSETDWN8.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxSETDWN8.Properties.Appearance.Options.UseFont = True
        Me.tbxSETDWN8.Size = New System.Drawing.Size(97, 22)
        Me.tbxSETDWN8.TabIndex = 161
        '
        'tbxPS_TIME9
        '
        Me.tbxPS_TIME9.Location = New System.Drawing.Point(716, 214)
        Me.tbxPS_TIME9.Name = "tbxPS_TIME9"
        Me.tbxPS_TIME9.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxPS_TIME9.Properties.Appearance.Options.UseFont = True
        Me.tbxPS_TIME9.Size = New System.Drawing.Size(123, 22)
        Me.tbxPS_TIME9.TabIndex = 160
        '
        'tbxPS_TIME8
        '
        Me.tbxPS_TIME8.Location = New System.Drawing.Point(716, 193)
        Me.tbxPS_TIME8.Name = "tbxPS_TIME8"
        Me.tbxPS_TIME8.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxPS_TIME8.Properties.Appearance.Options.UseFont = True
        Me.tbxPS_TIME8.Size = New System.Drawing.Size(123, 22)
        Me.tbxPS_TIME8.TabIndex = 159
        '
        'tbxSETUP9
        '
        Me.tbxSETUP9.Location = New System.Drawing.Point(524, 214)
        Me.tbxSETUP9.Name = "tbxSETUP9"
        Me.tbxSETUP9.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxSETUP9.Properties.Appearance.Options.UseFont = True
        Me.tbxSETUP9.Size = New System.Drawing.Size(97, 22)
        Me.tbxSETUP9.TabIndex = 158
        '
        'tbxSETUP8
        '
        Me.tbxSETUP8.Location = New System.Drawing.Point(524, 193)
        Me.tbxSETUP8.Name = "tbxSETUP8"
        Me.tbxSETUP8.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxSETUP8.Properties.Appearance.Options.UseFont = True
        Me.tbxSETUP8.Size = New System.Drawing.Size(97, 22)
        Me.tbxSETUP8.TabIndex = 157
        '
        'tbxPS_SPH9
        '
        Me.tbxPS_SPH9.Location = New System.Drawing.Point(447, 214)
        Me.tbxPS_SPH9.Name = "tbxPS_SPH9"
        Me.tbxPS_SPH9.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxPS_SPH9.Properties.Appearance.Options.UseFont = True
        Me.tbxPS_SPH9.Size = New System.Drawing.Size(78, 22)
        Me.tbxPS_SPH9.TabIndex = 156
        '
        'tbxPS_SPH8
        '
        Me.tbxPS_SPH8.Location = New System.Drawing.Point(447, 193)
        Me.tbxPS_SPH8.Name = "tbxPS_SPH8"
        Me.tbxPS_SPH8.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxPS_SPH8.Properties.Appearance.Options.UseFont = True
        Me.tbxPS_SPH8.Size = New System.Drawing.Size(78, 22)
        Me.tbxPS_SPH8.TabIndex = 155
        '
        'tbxPS_MC9
        '
        Me.tbxPS_MC9.Location = New System.Drawing.Point(337, 214)
        Me.tbxPS_MC9.Name = "tbxPS_MC9"
        Me.tbxPS_MC9.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxPS_MC9.Properties.Appearance.Options.UseFont = True
        Me.tbxPS_MC9.Size = New System.Drawing.Size(111, 22)
        Me.tbxPS_MC9.TabIndex = 154
        '
        'tbxPS_MC8
        '
        Me.tbxPS_MC8.Location = New System.Drawing.Point(337, 193)
        Me.tbxPS_MC8.Name = "tbxPS_MC8"
        Me.tbxPS_MC8.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxPS_MC8.Properties.Appearance.Options.UseFont = True
        Me.tbxPS_MC8.Size = New System.Drawing.Size(111, 22)
        Me.tbxPS_MC8.TabIndex = 153
        '
        'tbxDIE9
        '
        Me.tbxDIE9.Location = New System.Drawing.Point(215, 214)
        Me.tbxDIE9.Name = "tbxDIE9"
        Me.tbxDIE9.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxDIE9.Properties.Appearance.Options.UseFont = True
        Me.tbxDIE9.Size = New System.Drawing.Size(123, 22)
        Me.tbxDIE9.TabIndex = 152
        '
        'tbxDIE8
        '
        Me.tbxDIE8.Location = New System.Drawing.Point(215, 193)
        Me.tbxDIE8.Name = "tbxDIE8"
        Me.tbxDIE8.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxDIE8.Properties.Appearance.Options.UseFont = True
        Me.tbxDIE8.Size = New System.Drawing.Size(123, 22)
        Me.tbxDIE8.TabIndex = 151
        '
        'tbxPRO9
        '
        Me.tbxPRO9.Location = New System.Drawing.Point(43, 214)
        Me.tbxPRO9.Name = "tbxPRO9"
        Me.tbxPRO9.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxPRO9.Properties.Appearance.Options.UseFont = True
        Me.tbxPRO9.Size = New System.Drawing.Size(173, 22)
        Me.tbxPRO9.TabIndex = 150
        '
        'tbxPRO8
        '
        Me.tbxPRO8.Location = New System.Drawing.Point(43, 193)
        Me.tbxPRO8.Name = "tbxPRO8"
        Me.tbxPRO8.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxPRO8.Properties.Appearance.Options.UseFont = True
        Me.tbxPRO8.Size = New System.Drawing.Size(173, 22)
        Me.tbxPRO8.TabIndex = 149
        '
        'TextEdit169
        '
        Me.TextEdit169.EditValue = "9"
        Me.TextEdit169.Enabled = False
        Me.TextEdit169.Location = New System.Drawing.Point(8, 214)
        Me.TextEdit169.Name = "TextEdit169"
        Me.TextEdit169.Properties.Appearance.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit169.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit169.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit169.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit169.Properties.Appearance.Options.UseFont = True
        Me.TextEdit169.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit169.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit169.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit169.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit169.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit169.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit169.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit169.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit169.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit169.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit169.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit169.Size = New System.Drawing.Size(36, 22)
        Me.TextEdit169.TabIndex = 148
        '
        'TextEdit170
        '
        Me.TextEdit170.EditValue = "8"
        Me.TextEdit170.Enabled = False
        Me.TextEdit170.Location = New System.Drawing.Point(8, 193)
        Me.TextEdit170.Name = "TextEdit170"
        Me.TextEdit170.Properties.Appearance.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit170.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit170.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit170.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit170.Properties.Appearance.Options.UseFont = True
        Me.TextEdit170.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit170.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit170.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit170.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit170.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit170.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit170.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit170.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit170.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit170.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit170.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit170.Size = New System.Drawing.Size(36, 22)
        Me.TextEdit170.TabIndex = 147
        '
        'tbxSETDWN7
        '
        Me.tbxSETDWN7.Location = New System.Drawing.Point(620, 172)
        Me.tbxSETDWN7.Name = "tbxSETDWN7"
        Me.tbxSETDWN7.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxSETDWN7.Properties.Appearance.Options.UseFont = True
        Me.tbxSETDWN7.Size = New System.Drawing.Size(97, 22)
        Me.tbxSETDWN7.TabIndex = 146
        '
        'tbxPS_TIME7
        '
        Me.tbxPS_TIME7.Location = New System.Drawing.Point(716, 172)
        Me.tbxPS_TIME7.Name = "tbxPS_TIME7"
        Me.tbxPS_TIME7.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxPS_TIME7.Properties.Appearance.Options.UseFont = True
        Me.tbxPS_TIME7.Size = New System.Drawing.Size(123, 22)
        Me.tbxPS_TIME7.TabIndex = 145
        '
        'tbxSETUP7
        '
        Me.tbxSETUP7.Location = New System.Drawing.Point(524, 172)
        Me.tbxSETUP7.Name = "tbxSETUP7"
        Me.tbxSETUP7.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxSETUP7.Properties.Appearance.Options.UseFont = True
        Me.tbxSETUP7.Size = New System.Drawing.Size(97, 22)
        Me.tbxSETUP7.TabIndex = 144
        '
        'tbxPS_SPH7
        '
        Me.tbxPS_SPH7.Location = New System.Drawing.Point(447, 172)
        Me.tbxPS_SPH7.Name = "tbxPS_SPH7"
        Me.tbxPS_SPH7.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxPS_SPH7.Properties.Appearance.Options.UseFont = True
        Me.tbxPS_SPH7.Size = New System.Drawing.Size(78, 22)
        Me.tbxPS_SPH7.TabIndex = 143
        '
        'tbxPS_MC7
        '
        Me.tbxPS_MC7.Location = New System.Drawing.Point(337, 172)
        Me.tbxPS_MC7.Name = "tbxPS_MC7"
        Me.tbxPS_MC7.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxPS_MC7.Properties.Appearance.Options.UseFont = True
        Me.tbxPS_MC7.Size = New System.Drawing.Size(111, 22)
        Me.tbxPS_MC7.TabIndex = 142
        '
        'tbxDIE7
        '
        Me.tbxDIE7.Location = New System.Drawing.Point(215, 172)
        Me.tbxDIE7.Name = "tbxDIE7"
        Me.tbxDIE7.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxDIE7.Properties.Appearance.Options.UseFont = True
        Me.tbxDIE7.Size = New System.Drawing.Size(123, 22)
        Me.tbxDIE7.TabIndex = 141
        '
        'tbxPRO7
        '
        Me.tbxPRO7.Location = New System.Drawing.Point(43, 172)
        Me.tbxPRO7.Name = "tbxPRO7"
        Me.tbxPRO7.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxPRO7.Properties.Appearance.Options.UseFont = True
        Me.tbxPRO7.Size = New System.Drawing.Size(173, 22)
        Me.tbxPRO7.TabIndex = 140
        '
        'TextEdit146
        '
        Me.TextEdit146.EditValue = "7"
        Me.TextEdit146.Enabled = False
        Me.TextEdit146.Location = New System.Drawing.Point(8, 172)
        Me.TextEdit146.Name = "TextEdit146"
        Me.TextEdit146.Properties.Appearance.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit146.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit146.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit146.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit146.Properties.Appearance.Options.UseFont = True
        Me.TextEdit146.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit146.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit146.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit146.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit146.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit146.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit146.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit146.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit146.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit146.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit146.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit146.Size = New System.Drawing.Size(36, 22)
        Me.TextEdit146.TabIndex = 139
        '
        'tbxSETDWN6
        '
        Me.tbxSETDWN6.Location = New System.Drawing.Point(620, 151)
        Me.tbxSETDWN6.Name = "tbxSETDWN6"
        Me.tbxSETDWN6.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxSETDWN6.Properties.Appearance.Options.UseFont = True
        Me.tbxSETDWN6.Size = New System.Drawing.Size(97, 22)
        Me.tbxSETDWN6.TabIndex = 138
        '
        'tbxSETDWN5
        '
        Me.tbxSETDWN5.Location = New System.Drawing.Point(620, 130)
        Me.tbxSETDWN5.Name = "tbxSETDWN5"
        Me.tbxSETDWN5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxSETDWN5.Properties.Appearance.Options.UseFont = True
        Me.tbxSETDWN5.Size = New System.Drawing.Size(97, 22)
        Me.tbxSETDWN5.TabIndex = 137
        '
        'tbxSETDWN4
        '
        Me.tbxSETDWN4.Location = New System.Drawing.Point(620, 109)
        Me.tbxSETDWN4.Name = "tbxSETDWN4"
        Me.tbxSETDWN4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxSETDWN4.Properties.Appearance.Options.UseFont = True
        Me.tbxSETDWN4.Size = New System.Drawing.Size(97, 22)
        Me.tbxSETDWN4.TabIndex = 136
        '
        'tbxSETDWN3
        '
        Me.tbxSETDWN3.Location = New System.Drawing.Point(620, 88)
        Me.tbxSETDWN3.Name = "tbxSETDWN3"
        Me.tbxSETDWN3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxSETDWN3.Properties.Appearance.Options.UseFont = True
        Me.tbxSETDWN3.Size = New System.Drawing.Size(97, 22)
        Me.tbxSETDWN3.TabIndex = 135
        '
        'tbxSETDWN2
        '
        Me.tbxSETDWN2.Location = New System.Drawing.Point(620, 67)
        Me.tbxSETDWN2.Name = "tbxSETDWN2"
        Me.tbxSETDWN2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
    End Sub

End Class
