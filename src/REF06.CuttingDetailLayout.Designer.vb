Partial Class REF06
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.GroupControl1.Controls.Add(Me.TextEdit76)
        Me.GroupControl1.Controls.Add(Me.LabelControl27)
        Me.GroupControl1.Controls.Add(Me.tbxFROM_CODE)
        Me.GroupControl1.Controls.Add(Me.LabelControl26)
        Me.GroupControl1.Controls.Add(Me.LabelControl25)
        Me.GroupControl1.Controls.Add(Me.TextEdit74)
        Me.GroupControl1.Controls.Add(Me.LabelControl24)
        Me.GroupControl1.Controls.Add(Me.LabelControl23)
        Me.GroupControl1.Controls.Add(Me.tbxLAST_PCS)
        Me.GroupControl1.Controls.Add(Me.LabelControl22)
        Me.GroupControl1.Controls.Add(Me.LabelControl21)
        Me.GroupControl1.Controls.Add(Me.tbxLAST_WT)
        Me.GroupControl1.Controls.Add(Me.LabelControl20)
        Me.GroupControl1.Controls.Add(Me.tbxLAST_SIZE)
        Me.GroupControl1.Controls.Add(Me.LabelControl19)
        Me.GroupControl1.Controls.Add(Me.tbxCUT_TIME6)
        Me.GroupControl1.Controls.Add(Me.tbxCUT_TIME5)
        Me.GroupControl1.Controls.Add(Me.tbxCUT_TIME4)
        Me.GroupControl1.Controls.Add(Me.tbxCUT_TIME3)
        Me.GroupControl1.Controls.Add(Me.tbxCUT_TIME2)
        Me.GroupControl1.Controls.Add(Me.tbxCUT_TIME1)
        Me.GroupControl1.Controls.Add(Me.tbxLOC_TIME6)
        Me.GroupControl1.Controls.Add(Me.tbxLOC_TIME5)
        Me.GroupControl1.Controls.Add(Me.tbxLOC_TIME4)
        Me.GroupControl1.Controls.Add(Me.tbxLOC_TIME3)
        Me.GroupControl1.Controls.Add(Me.tbxLOC_TIME2)
        Me.GroupControl1.Controls.Add(Me.tbxLOC_TIME1)
        Me.GroupControl1.Controls.Add(Me.tbxCUT_SPH6)
        Me.GroupControl1.Controls.Add(Me.tbxCUT_SPH5)
        Me.GroupControl1.Controls.Add(Me.tbxCUT_SPH4)
        Me.GroupControl1.Controls.Add(Me.tbxCUT_SPH3)
        Me.GroupControl1.Controls.Add(Me.tbxCUT_SPH2)
        Me.GroupControl1.Controls.Add(Me.tbxCUT_SPH1)
        Me.GroupControl1.Controls.Add(Me.tbxCUT_PCS6)
        Me.GroupControl1.Controls.Add(Me.tbxCUT_PCS5)
        Me.GroupControl1.Controls.Add(Me.tbxCUT_PCS4)
        Me.GroupControl1.Controls.Add(Me.tbxCUT_PCS3)
        Me.GroupControl1.Controls.Add(Me.tbxCUT_PCS2)
        Me.GroupControl1.Controls.Add(Me.tbxCUT_PCS1)
        Me.GroupControl1.Controls.Add(Me.tbxCUT_WT6)
        Me.GroupControl1.Controls.Add(Me.tbxCUT_WT5)
        Me.GroupControl1.Controls.Add(Me.tbxCUT_WT4)
        Me.GroupControl1.Controls.Add(Me.tbxCUT_WT3)
        Me.GroupControl1.Controls.Add(Me.tbxCUT_WT2)
        Me.GroupControl1.Controls.Add(Me.tbxCUT_WT1)
        Me.GroupControl1.Controls.Add(Me.tbxCUT_MC6)
        Me.GroupControl1.Controls.Add(Me.tbxCUT_MC5)
        Me.GroupControl1.Controls.Add(Me.tbxCUT_MC4)
        Me.GroupControl1.Controls.Add(Me.tbxCUT_MC3)
        Me.GroupControl1.Controls.Add(Me.tbxCUT_MC2)
        Me.GroupControl1.Controls.Add(Me.tbxCUT_MC1)
        Me.GroupControl1.Controls.Add(Me.tbxCUT_SIZE6)
        Me.GroupControl1.Controls.Add(Me.tbxCUT_SIZE5)
        Me.GroupControl1.Controls.Add(Me.tbxCUT_SIZE4)
        Me.GroupControl1.Controls.Add(Me.tbxCUT_SIZE3)
        Me.GroupControl1.Controls.Add(Me.tbxCUT_SIZE2)
        Me.GroupControl1.Controls.Add(Me.tbxCUT_SIZE1)
        Me.GroupControl1.Controls.Add(Me.TextEdit28)
        Me.GroupControl1.Controls.Add(Me.TextEdit27)
        Me.GroupControl1.Controls.Add(Me.TextEdit26)
        Me.GroupControl1.Controls.Add(Me.TextEdit25)
        Me.GroupControl1.Controls.Add(Me.TextEdit24)
        Me.GroupControl1.Controls.Add(Me.TextEdit23)
        Me.GroupControl1.Controls.Add(Me.TextEdit22)
        Me.GroupControl1.Controls.Add(Me.TextEdit21)
        Me.GroupControl1.Controls.Add(Me.TextEdit20)
        Me.GroupControl1.Controls.Add(Me.TextEdit19)
        Me.GroupControl1.Controls.Add(Me.TextEdit18)
        Me.GroupControl1.Controls.Add(Me.TextEdit17)
        Me.GroupControl1.Controls.Add(Me.TextEdit16)
        Me.GroupControl1.Controls.Add(Me.TextEdit15)
        Me.GroupControl1.Controls.Add(Me.LabelControl17)
        Me.GroupControl1.Controls.Add(Me.tbxTHICKNESS)
        Me.GroupControl1.Controls.Add(Me.LabelControl18)
        Me.GroupControl1.Controls.Add(Me.tbxSPEC)
        Me.GroupControl1.Controls.Add(Me.LabelControl16)
        Me.GroupControl1.Controls.Add(Me.TextEdit12)
        Me.GroupControl1.Controls.Add(Me.LabelControl15)
        Me.GroupControl1.Controls.Add(Me.LabelControl14)
        Me.GroupControl1.Controls.Add(Me.tbxBASE_THICKNESS)
        Me.GroupControl1.Controls.Add(Me.LabelControl13)
        Me.GroupControl1.Controls.Add(Me.tbxBASE_SPEC)
        Me.GroupControl1.Controls.Add(Me.LabelControl12)
        Me.GroupControl1.Location = New System.Drawing.Point(3, 185)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(851, 341)
        Me.GroupControl1.TabIndex = 3
        Me.GroupControl1.Text = "  รายละเอียดงานตัด"
        '
        'LabelControl28
        '
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl28.Appearance.Options.UseFont = True
        Me.LabelControl28.Appearance.Options.UseTextOptions = True
        Me.LabelControl28.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl28.Location = New System.Drawing.Point(240, 315)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(178, 16)
        Me.LabelControl28.TabIndex = 129
        Me.LabelControl28.Text = "มม. (สำหรับคำนวณหน้าเหล็ก)"
        '
        'TextEdit76
        '
        Me.TextEdit76.Location = New System.Drawing.Point(153, 310)
        Me.TextEdit76.Name = "TextEdit76"
        Me.TextEdit76.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit76.Properties.Appearance.Options.UseFont = True
        Me.TextEdit76.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TextEdit76.Size = New System.Drawing.Size(81, 24)
        Me.TextEdit76.TabIndex = 130
        '
        'LabelControl27
        '
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl27.Appearance.Options.UseFont = True
        Me.LabelControl27.Appearance.Options.UseTextOptions = True
        Me.LabelControl27.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl27.Location = New System.Drawing.Point(38, 315)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(109, 16)
        Me.LabelControl27.TabIndex = 128
        Me.LabelControl27.Text = "ขนาดเฉลี่ยต่อชิ้น :"
        '
        'tbxFROM_CODE
        '
        Me.tbxFROM_CODE.Location = New System.Drawing.Point(475, 285)
        Me.tbxFROM_CODE.Name = "tbxFROM_CODE"
        Me.tbxFROM_CODE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxFROM_CODE.Properties.Appearance.Options.UseFont = True
        Me.tbxFROM_CODE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.tbxFROM_CODE.Size = New System.Drawing.Size(137, 24)
        Me.tbxFROM_CODE.TabIndex = 127
        '
        'LabelControl26
        '
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl26.Appearance.Options.UseFont = True
        Me.LabelControl26.Appearance.Options.UseTextOptions = True
        Me.LabelControl26.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl26.Location = New System.Drawing.Point(323, 290)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(146, 16)
        Me.LabelControl26.TabIndex = 126
        Me.LabelControl26.Text = "ใช้จากเศษ PART CODE :"
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl25.Appearance.Options.UseFont = True
        Me.LabelControl25.Appearance.Options.UseTextOptions = True
        Me.LabelControl25.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl25.Location = New System.Drawing.Point(240, 287)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(28, 16)
        Me.LabelControl25.TabIndex = 125
        Me.LabelControl25.Text = "KGS."
        '
        'TextEdit74
        '
        Me.TextEdit74.Location = New System.Drawing.Point(153, 282)
        Me.TextEdit74.Name = "TextEdit74"
        Me.TextEdit74.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit74.Properties.Appearance.Options.UseFont = True
        Me.TextEdit74.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TextEdit74.Size = New System.Drawing.Size(81, 24)
        Me.TextEdit74.TabIndex = 124
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl24.Appearance.Options.UseFont = True
        Me.LabelControl24.Appearance.Options.UseTextOptions = True
        Me.LabelControl24.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl24.Location = New System.Drawing.Point(7, 287)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(140, 16)
        Me.LabelControl24.TabIndex = 123
        Me.LabelControl24.Text = "น้ำหนักเหล็กเดิมต่อชิ้น :"
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.Appearance.Options.UseTextOptions = True
        Me.LabelControl23.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl23.Location = New System.Drawing.Point(712, 260)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(19, 16)
        Me.LabelControl23.TabIndex = 122
        Me.LabelControl23.Text = "ชิ้น"
        '
        'tbxLAST_PCS
        '
        Me.tbxLAST_PCS.Location = New System.Drawing.Point(625, 254)
        Me.tbxLAST_PCS.Name = "tbxLAST_PCS"
        Me.tbxLAST_PCS.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxLAST_PCS.Properties.Appearance.Options.UseFont = True
        Me.tbxLAST_PCS.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.tbxLAST_PCS.Size = New System.Drawing.Size(81, 24)
        Me.tbxLAST_PCS.TabIndex = 121
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Appearance.Options.UseTextOptions = True
        Me.LabelControl22.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl22.Location = New System.Drawing.Point(553, 260)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(66, 16)
        Me.LabelControl22.TabIndex = 120
        Me.LabelControl22.Text = "ปั๊มงานได้ :"
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Appearance.Options.UseTextOptions = True
        Me.LabelControl21.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl21.Location = New System.Drawing.Point(472, 259)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(28, 16)
        Me.LabelControl21.TabIndex = 119
        Me.LabelControl21.Text = "KGS."
        '
        'tbxLAST_WT
        '
        Me.tbxLAST_WT.Location = New System.Drawing.Point(385, 254)
        Me.tbxLAST_WT.Name = "tbxLAST_WT"
        Me.tbxLAST_WT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxLAST_WT.Properties.Appearance.Options.UseFont = True
        Me.tbxLAST_WT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.tbxLAST_WT.Size = New System.Drawing.Size(81, 24)
        Me.tbxLAST_WT.TabIndex = 118
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Appearance.Options.UseTextOptions = True
        Me.LabelControl20.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl20.Location = New System.Drawing.Point(327, 259)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(52, 16)
        Me.LabelControl20.TabIndex = 117
        Me.LabelControl20.Text = "น้ำหนัก :"
        '
        'tbxLAST_SIZE
        '
        Me.tbxLAST_SIZE.Location = New System.Drawing.Point(153, 254)
        Me.tbxLAST_SIZE.Name = "tbxLAST_SIZE"
        Me.tbxLAST_SIZE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxLAST_SIZE.Properties.Appearance.Options.UseFont = True
        Me.tbxLAST_SIZE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.tbxLAST_SIZE.Size = New System.Drawing.Size(137, 24)
        Me.tbxLAST_SIZE.TabIndex = 116
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Appearance.Options.UseTextOptions = True
        Me.LabelControl19.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl19.Location = New System.Drawing.Point(62, 259)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(85, 16)
        Me.LabelControl19.TabIndex = 115
        Me.LabelControl19.Text = "ขนาดสุดท้าย :"
        '
        'tbxCUT_TIME6
        '
        Me.tbxCUT_TIME6.Location = New System.Drawing.Point(760, 220)
        Me.tbxCUT_TIME6.Name = "tbxCUT_TIME6"
        Me.tbxCUT_TIME6.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxCUT_TIME6.Properties.Appearance.Options.UseFont = True
        Me.tbxCUT_TIME6.Size = New System.Drawing.Size(79, 22)
        Me.tbxCUT_TIME6.TabIndex = 114
        '
        'tbxCUT_TIME5
        '
        Me.tbxCUT_TIME5.Location = New System.Drawing.Point(760, 199)
        Me.tbxCUT_TIME5.Name = "tbxCUT_TIME5"
        Me.tbxCUT_TIME5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxCUT_TIME5.Properties.Appearance.Options.UseFont = True
        Me.tbxCUT_TIME5.Size = New System.Drawing.Size(79, 22)
        Me.tbxCUT_TIME5.TabIndex = 113
        '
        'tbxCUT_TIME4
        '
        Me.tbxCUT_TIME4.Location = New System.Drawing.Point(760, 178)
        Me.tbxCUT_TIME4.Name = "tbxCUT_TIME4"
        Me.tbxCUT_TIME4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxCUT_TIME4.Properties.Appearance.Options.UseFont = True
        Me.tbxCUT_TIME4.Size = New System.Drawing.Size(79, 22)
        Me.tbxCUT_TIME4.TabIndex = 112
        '
        'tbxCUT_TIME3
        '
        Me.tbxCUT_TIME3.Location = New System.Drawing.Point(760, 157)
        Me.tbxCUT_TIME3.Name = "tbxCUT_TIME3"
        Me.tbxCUT_TIME3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxCUT_TIME3.Properties.Appearance.Options.UseFont = True
        Me.tbxCUT_TIME3.Size = New System.Drawing.Size(79, 22)
        Me.tbxCUT_TIME3.TabIndex = 111
        '
        'tbxCUT_TIME2
        '
        Me.tbxCUT_TIME2.Location = New System.Drawing.Point(760, 136)
        Me.tbxCUT_TIME2.Name = "tbxCUT_TIME2"
        Me.tbxCUT_TIME2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxCUT_TIME2.Properties.Appearance.Options.UseFont = True
        Me.tbxCUT_TIME2.Size = New System.Drawing.Size(79, 22)
        Me.tbxCUT_TIME2.TabIndex = 110
        '
        'tbxCUT_TIME1
        '
        Me.tbxCUT_TIME1.Location = New System.Drawing.Point(760, 115)
        Me.tbxCUT_TIME1.Name = "tbxCUT_TIME1"
        Me.tbxCUT_TIME1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxCUT_TIME1.Properties.Appearance.Options.UseFont = True
        Me.tbxCUT_TIME1.Size = New System.Drawing.Size(79, 22)
        Me.tbxCUT_TIME1.TabIndex = 109
        '
        'tbxLOC_TIME6
        '
        Me.tbxLOC_TIME6.Location = New System.Drawing.Point(664, 220)
        Me.tbxLOC_TIME6.Name = "tbxLOC_TIME6"
        Me.tbxLOC_TIME6.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxLOC_TIME6.Properties.Appearance.Options.UseFont = True
        Me.tbxLOC_TIME6.Size = New System.Drawing.Size(97, 22)
        Me.tbxLOC_TIME6.TabIndex = 108
        '
        'tbxLOC_TIME5
        '
        Me.tbxLOC_TIME5.Location = New System.Drawing.Point(664, 199)
        Me.tbxLOC_TIME5.Name = "tbxLOC_TIME5"
        Me.tbxLOC_TIME5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxLOC_TIME5.Properties.Appearance.Options.UseFont = True
        Me.tbxLOC_TIME5.Size = New System.Drawing.Size(97, 22)
        Me.tbxLOC_TIME5.TabIndex = 107
        '
        'tbxLOC_TIME4
        '
        Me.tbxLOC_TIME4.Location = New System.Drawing.Point(664, 178)
        Me.tbxLOC_TIME4.Name = "tbxLOC_TIME4"
        Me.tbxLOC_TIME4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxLOC_TIME4.Properties.Appearance.Options.UseFont = True
        Me.tbxLOC_TIME4.Size = New System.Drawing.Size(97, 22)
        Me.tbxLOC_TIME4.TabIndex = 106
        '
        'tbxLOC_TIME3
        '
        Me.tbxLOC_TIME3.Location = New System.Drawing.Point(664, 157)
        Me.tbxLOC_TIME3.Name = "tbxLOC_TIME3"
        Me.tbxLOC_TIME3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxLOC_TIME3.Properties.Appearance.Options.UseFont = True
        Me.tbxLOC_TIME3.Size = New System.Drawing.Size(97, 22)
        Me.tbxLOC_TIME3.TabIndex = 105
        '
        'tbxLOC_TIME2
        '
        Me.tbxLOC_TIME2.Location = New System.Drawing.Point(664, 136)
        Me.tbxLOC_TIME2.Name = "tbxLOC_TIME2"
        Me.tbxLOC_TIME2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxLOC_TIME2.Properties.Appearance.Options.UseFont = True
        Me.tbxLOC_TIME2.Size = New System.Drawing.Size(97, 22)
        Me.tbxLOC_TIME2.TabIndex = 104
        '
        'tbxLOC_TIME1
        '
        Me.tbxLOC_TIME1.Location = New System.Drawing.Point(664, 115)
        Me.tbxLOC_TIME1.Name = "tbxLOC_TIME1"
        Me.tbxLOC_TIME1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxLOC_TIME1.Properties.Appearance.Options.UseFont = True
        Me.tbxLOC_TIME1.Size = New System.Drawing.Size(97, 22)
        Me.tbxLOC_TIME1.TabIndex = 103
        '
        'tbxCUT_SPH6
        '
        Me.tbxCUT_SPH6.Location = New System.Drawing.Point(575, 220)
        Me.tbxCUT_SPH6.Name = "tbxCUT_SPH6"
        Me.tbxCUT_SPH6.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxCUT_SPH6.Properties.Appearance.Options.UseFont = True
        Me.tbxCUT_SPH6.Size = New System.Drawing.Size(90, 22)
        Me.tbxCUT_SPH6.TabIndex = 102
        '
        'tbxCUT_SPH5
        '
        Me.tbxCUT_SPH5.Location = New System.Drawing.Point(575, 199)
        Me.tbxCUT_SPH5.Name = "tbxCUT_SPH5"
        Me.tbxCUT_SPH5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxCUT_SPH5.Properties.Appearance.Options.UseFont = True
        Me.tbxCUT_SPH5.Size = New System.Drawing.Size(90, 22)
        Me.tbxCUT_SPH5.TabIndex = 101
        '
        'tbxCUT_SPH4
        '
        Me.tbxCUT_SPH4.Location = New System.Drawing.Point(575, 178)
        Me.tbxCUT_SPH4.Name = "tbxCUT_SPH4"
        Me.tbxCUT_SPH4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxCUT_SPH4.Properties.Appearance.Options.UseFont = True
        Me.tbxCUT_SPH4.Size = New System.Drawing.Size(90, 22)
        Me.tbxCUT_SPH4.TabIndex = 100
        '
        'tbxCUT_SPH3
        '
        Me.tbxCUT_SPH3.Location = New System.Drawing.Point(575, 157)
        Me.tbxCUT_SPH3.Name = "tbxCUT_SPH3"
        Me.tbxCUT_SPH3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxCUT_SPH3.Properties.Appearance.Options.UseFont = True
        Me.tbxCUT_SPH3.Size = New System.Drawing.Size(90, 22)
        Me.tbxCUT_SPH3.TabIndex = 99
        '
        'tbxCUT_SPH2
        '
        Me.tbxCUT_SPH2.Location = New System.Drawing.Point(575, 136)
        Me.tbxCUT_SPH2.Name = "tbxCUT_SPH2"
        Me.tbxCUT_SPH2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxCUT_SPH2.Properties.Appearance.Options.UseFont = True
        Me.tbxCUT_SPH2.Size = New System.Drawing.Size(90, 22)
        Me.tbxCUT_SPH2.TabIndex = 98
        '
        'tbxCUT_SPH1
        '
        Me.tbxCUT_SPH1.Location = New System.Drawing.Point(575, 115)
        Me.tbxCUT_SPH1.Name = "tbxCUT_SPH1"
        Me.tbxCUT_SPH1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxCUT_SPH1.Properties.Appearance.Options.UseFont = True
        Me.tbxCUT_SPH1.Size = New System.Drawing.Size(90, 22)
        Me.tbxCUT_SPH1.TabIndex = 97
        '
        'tbxCUT_PCS6
        '
        Me.tbxCUT_PCS6.Location = New System.Drawing.Point(447, 220)
        Me.tbxCUT_PCS6.Name = "tbxCUT_PCS6"
        Me.tbxCUT_PCS6.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxCUT_PCS6.Properties.Appearance.Options.UseFont = True
        Me.tbxCUT_PCS6.Size = New System.Drawing.Size(129, 22)
        Me.tbxCUT_PCS6.TabIndex = 96
        '
        'tbxCUT_PCS5
        '
        Me.tbxCUT_PCS5.Location = New System.Drawing.Point(447, 199)
        Me.tbxCUT_PCS5.Name = "tbxCUT_PCS5"
        Me.tbxCUT_PCS5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxCUT_PCS5.Properties.Appearance.Options.UseFont = True
        Me.tbxCUT_PCS5.Size = New System.Drawing.Size(129, 22)
        Me.tbxCUT_PCS5.TabIndex = 95
        '
        'tbxCUT_PCS4
        '
        Me.tbxCUT_PCS4.Location = New System.Drawing.Point(447, 178)
        Me.tbxCUT_PCS4.Name = "tbxCUT_PCS4"
        Me.tbxCUT_PCS4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxCUT_PCS4.Properties.Appearance.Options.UseFont = True
        Me.tbxCUT_PCS4.Size = New System.Drawing.Size(129, 22)
        Me.tbxCUT_PCS4.TabIndex = 94
        '
        'tbxCUT_PCS3
        '
        Me.tbxCUT_PCS3.Location = New System.Drawing.Point(447, 157)
        Me.tbxCUT_PCS3.Name = "tbxCUT_PCS3"
        Me.tbxCUT_PCS3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxCUT_PCS3.Properties.Appearance.Options.UseFont = True
        Me.tbxCUT_PCS3.Size = New System.Drawing.Size(129, 22)
        Me.tbxCUT_PCS3.TabIndex = 93
        '
        'tbxCUT_PCS2
        '
        Me.tbxCUT_PCS2.Location = New System.Drawing.Point(447, 136)
        Me.tbxCUT_PCS2.Name = "tbxCUT_PCS2"
        Me.tbxCUT_PCS2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxCUT_PCS2.Properties.Appearance.Options.UseFont = True
        Me.tbxCUT_PCS2.Size = New System.Drawing.Size(129, 22)
        Me.tbxCUT_PCS2.TabIndex = 92
        '
        'tbxCUT_PCS1
        '
        Me.tbxCUT_PCS1.Location = New System.Drawing.Point(447, 115)
        Me.tbxCUT_PCS1.Name = "tbxCUT_PCS1"
        Me.tbxCUT_PCS1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxCUT_PCS1.Properties.Appearance.Options.UseFont = True
        Me.tbxCUT_PCS1.Size = New System.Drawing.Size(129, 22)
        Me.tbxCUT_PCS1.TabIndex = 91
        '
        'tbxCUT_WT6
        '
        Me.tbxCUT_WT6.Location = New System.Drawing.Point(337, 220)
        Me.tbxCUT_WT6.Name = "tbxCUT_WT6"
        Me.tbxCUT_WT6.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxCUT_WT6.Properties.Appearance.Options.UseFont = True
        Me.tbxCUT_WT6.Size = New System.Drawing.Size(111, 22)
        Me.tbxCUT_WT6.TabIndex = 90
        '
        'tbxCUT_WT5
        '
        Me.tbxCUT_WT5.Location = New System.Drawing.Point(337, 199)
        Me.tbxCUT_WT5.Name = "tbxCUT_WT5"
        Me.tbxCUT_WT5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxCUT_WT5.Properties.Appearance.Options.UseFont = True
        Me.tbxCUT_WT5.Size = New System.Drawing.Size(111, 22)
        Me.tbxCUT_WT5.TabIndex = 89
        '
        'tbxCUT_WT4
        '
        Me.tbxCUT_WT4.Location = New System.Drawing.Point(337, 178)
        Me.tbxCUT_WT4.Name = "tbxCUT_WT4"
        Me.tbxCUT_WT4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxCUT_WT4.Properties.Appearance.Options.UseFont = True
        Me.tbxCUT_WT4.Size = New System.Drawing.Size(111, 22)
        Me.tbxCUT_WT4.TabIndex = 88
        '
        'tbxCUT_WT3
        '
        Me.tbxCUT_WT3.Location = New System.Drawing.Point(337, 157)
        Me.tbxCUT_WT3.Name = "tbxCUT_WT3"
        Me.tbxCUT_WT3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxCUT_WT3.Properties.Appearance.Options.UseFont = True
        Me.tbxCUT_WT3.Size = New System.Drawing.Size(111, 22)
        Me.tbxCUT_WT3.TabIndex = 87
        '
        'tbxCUT_WT2
        '
        Me.tbxCUT_WT2.Location = New System.Drawing.Point(337, 136)
        Me.tbxCUT_WT2.Name = "tbxCUT_WT2"
        Me.tbxCUT_WT2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxCUT_WT2.Properties.Appearance.Options.UseFont = True
        Me.tbxCUT_WT2.Size = New System.Drawing.Size(111, 22)
        Me.tbxCUT_WT2.TabIndex = 86
        '
        'tbxCUT_WT1
        '
        Me.tbxCUT_WT1.Location = New System.Drawing.Point(337, 115)
        Me.tbxCUT_WT1.Name = "tbxCUT_WT1"
        Me.tbxCUT_WT1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxCUT_WT1.Properties.Appearance.Options.UseFont = True
        Me.tbxCUT_WT1.Size = New System.Drawing.Size(111, 22)
        Me.tbxCUT_WT1.TabIndex = 85
        '
        'tbxCUT_MC6
        '
        Me.tbxCUT_MC6.Location = New System.Drawing.Point(227, 220)
        Me.tbxCUT_MC6.Name = "tbxCUT_MC6"
        Me.tbxCUT_MC6.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxCUT_MC6.Properties.Appearance.Options.UseFont = True
        Me.tbxCUT_MC6.Size = New System.Drawing.Size(111, 22)
        Me.tbxCUT_MC6.TabIndex = 84
        '
        'tbxCUT_MC5
        '
        Me.tbxCUT_MC5.Location = New System.Drawing.Point(227, 199)
        Me.tbxCUT_MC5.Name = "tbxCUT_MC5"
        Me.tbxCUT_MC5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxCUT_MC5.Properties.Appearance.Options.UseFont = True
        Me.tbxCUT_MC5.Size = New System.Drawing.Size(111, 22)
        Me.tbxCUT_MC5.TabIndex = 83
        '
        'tbxCUT_MC4
        '
        Me.tbxCUT_MC4.Location = New System.Drawing.Point(227, 178)
        Me.tbxCUT_MC4.Name = "tbxCUT_MC4"
        Me.tbxCUT_MC4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxCUT_MC4.Properties.Appearance.Options.UseFont = True
        Me.tbxCUT_MC4.Size = New System.Drawing.Size(111, 22)
        Me.tbxCUT_MC4.TabIndex = 82
        '
        'tbxCUT_MC3
        '
        Me.tbxCUT_MC3.Location = New System.Drawing.Point(227, 157)
        Me.tbxCUT_MC3.Name = "tbxCUT_MC3"
        Me.tbxCUT_MC3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxCUT_MC3.Properties.Appearance.Options.UseFont = True
        Me.tbxCUT_MC3.Size = New System.Drawing.Size(111, 22)
        Me.tbxCUT_MC3.TabIndex = 81
        '
        'tbxCUT_MC2
        '
        Me.tbxCUT_MC2.Location = New System.Drawing.Point(227, 136)
        Me.tbxCUT_MC2.Name = "tbxCUT_MC2"
        Me.tbxCUT_MC2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxCUT_MC2.Properties.Appearance.Options.UseFont = True
        Me.tbxCUT_MC2.Size = New System.Drawing.Size(111, 22)
        Me.tbxCUT_MC2.TabIndex = 80
        '
        'tbxCUT_MC1
        '
        Me.tbxCUT_MC1.Location = New System.Drawing.Point(227, 115)
        Me.tbxCUT_MC1.Name = "tbxCUT_MC1"
        Me.tbxCUT_MC1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxCUT_MC1.Properties.Appearance.Options.UseFont = True
        Me.tbxCUT_MC1.Size = New System.Drawing.Size(111, 22)
        Me.tbxCUT_MC1.TabIndex = 79
        '
        'tbxCUT_SIZE6
        '
        Me.tbxCUT_SIZE6.Location = New System.Drawing.Point(43, 220)
        Me.tbxCUT_SIZE6.Name = "tbxCUT_SIZE6"
        Me.tbxCUT_SIZE6.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxCUT_SIZE6.Properties.Appearance.Options.UseFont = True
        Me.tbxCUT_SIZE6.Size = New System.Drawing.Size(185, 22)
        Me.tbxCUT_SIZE6.TabIndex = 78
        '
        'tbxCUT_SIZE5
        '
        Me.tbxCUT_SIZE5.Location = New System.Drawing.Point(43, 199)
        Me.tbxCUT_SIZE5.Name = "tbxCUT_SIZE5"
        Me.tbxCUT_SIZE5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxCUT_SIZE5.Properties.Appearance.Options.UseFont = True
    End Sub

End Class
