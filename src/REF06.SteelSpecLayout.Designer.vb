Partial Class REF06
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'tbxCUT_SIZE5
        '
        Me.tbxCUT_SIZE5.Size = New System.Drawing.Size(185, 22)
        Me.tbxCUT_SIZE5.TabIndex = 77
        '
        'tbxCUT_SIZE4
        '
        Me.tbxCUT_SIZE4.Location = New System.Drawing.Point(43, 178)
        Me.tbxCUT_SIZE4.Name = "tbxCUT_SIZE4"
        Me.tbxCUT_SIZE4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxCUT_SIZE4.Properties.Appearance.Options.UseFont = True
        Me.tbxCUT_SIZE4.Size = New System.Drawing.Size(185, 22)
        Me.tbxCUT_SIZE4.TabIndex = 76
        '
        'tbxCUT_SIZE3
        '
        Me.tbxCUT_SIZE3.Location = New System.Drawing.Point(43, 157)
        Me.tbxCUT_SIZE3.Name = "tbxCUT_SIZE3"
        Me.tbxCUT_SIZE3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxCUT_SIZE3.Properties.Appearance.Options.UseFont = True
        Me.tbxCUT_SIZE3.Size = New System.Drawing.Size(185, 22)
        Me.tbxCUT_SIZE3.TabIndex = 75
        '
        'tbxCUT_SIZE2
        '
        Me.tbxCUT_SIZE2.Location = New System.Drawing.Point(43, 136)
        Me.tbxCUT_SIZE2.Name = "tbxCUT_SIZE2"
        Me.tbxCUT_SIZE2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxCUT_SIZE2.Properties.Appearance.Options.UseFont = True
        Me.tbxCUT_SIZE2.Size = New System.Drawing.Size(185, 22)
        Me.tbxCUT_SIZE2.TabIndex = 74
        '
        'tbxCUT_SIZE1
        '
        Me.tbxCUT_SIZE1.Location = New System.Drawing.Point(43, 115)
        Me.tbxCUT_SIZE1.Name = "tbxCUT_SIZE1"
        Me.tbxCUT_SIZE1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxCUT_SIZE1.Properties.Appearance.Options.UseFont = True
        Me.tbxCUT_SIZE1.Size = New System.Drawing.Size(185, 22)
        Me.tbxCUT_SIZE1.TabIndex = 73
        '
        'TextEdit28
        '
        Me.TextEdit28.EditValue = "6"
        Me.TextEdit28.Enabled = False
        Me.TextEdit28.Location = New System.Drawing.Point(8, 220)
        Me.TextEdit28.Name = "TextEdit28"
        Me.TextEdit28.Properties.Appearance.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit28.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit28.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit28.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit28.Properties.Appearance.Options.UseFont = True
        Me.TextEdit28.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit28.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit28.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit28.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit28.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit28.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit28.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit28.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit28.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit28.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit28.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit28.Size = New System.Drawing.Size(36, 22)
        Me.TextEdit28.TabIndex = 72
        '
        'TextEdit27
        '
        Me.TextEdit27.EditValue = "5"
        Me.TextEdit27.Enabled = False
        Me.TextEdit27.Location = New System.Drawing.Point(8, 199)
        Me.TextEdit27.Name = "TextEdit27"
        Me.TextEdit27.Properties.Appearance.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit27.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit27.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit27.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit27.Properties.Appearance.Options.UseFont = True
        Me.TextEdit27.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit27.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit27.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit27.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit27.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit27.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit27.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit27.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit27.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit27.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit27.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit27.Size = New System.Drawing.Size(36, 22)
        Me.TextEdit27.TabIndex = 71
        '
        'TextEdit26
        '
        Me.TextEdit26.EditValue = "4"
        Me.TextEdit26.Enabled = False
        Me.TextEdit26.Location = New System.Drawing.Point(8, 178)
        Me.TextEdit26.Name = "TextEdit26"
        Me.TextEdit26.Properties.Appearance.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit26.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit26.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit26.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit26.Properties.Appearance.Options.UseFont = True
        Me.TextEdit26.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit26.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit26.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit26.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit26.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit26.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit26.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit26.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit26.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit26.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit26.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit26.Size = New System.Drawing.Size(36, 22)
        Me.TextEdit26.TabIndex = 70
        '
        'TextEdit25
        '
        Me.TextEdit25.EditValue = "3"
        Me.TextEdit25.Enabled = False
        Me.TextEdit25.Location = New System.Drawing.Point(8, 157)
        Me.TextEdit25.Name = "TextEdit25"
        Me.TextEdit25.Properties.Appearance.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit25.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit25.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit25.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit25.Properties.Appearance.Options.UseFont = True
        Me.TextEdit25.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit25.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit25.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit25.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit25.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit25.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit25.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit25.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit25.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit25.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit25.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit25.Size = New System.Drawing.Size(36, 22)
        Me.TextEdit25.TabIndex = 69
        '
        'TextEdit24
        '
        Me.TextEdit24.EditValue = "2"
        Me.TextEdit24.Enabled = False
        Me.TextEdit24.Location = New System.Drawing.Point(8, 136)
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
        Me.TextEdit24.Size = New System.Drawing.Size(36, 22)
        Me.TextEdit24.TabIndex = 68
        '
        'TextEdit23
        '
        Me.TextEdit23.EditValue = "1"
        Me.TextEdit23.Enabled = False
        Me.TextEdit23.Location = New System.Drawing.Point(8, 115)
        Me.TextEdit23.Name = "TextEdit23"
        Me.TextEdit23.Properties.Appearance.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit23.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit23.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit23.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit23.Properties.Appearance.Options.UseFont = True
        Me.TextEdit23.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit23.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit23.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit23.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit23.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit23.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit23.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit23.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit23.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit23.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit23.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit23.Size = New System.Drawing.Size(36, 22)
        Me.TextEdit23.TabIndex = 67
        '
        'TextEdit22
        '
        Me.TextEdit22.EditValue = "อื่นๆ (นาที)"
        Me.TextEdit22.Enabled = False
        Me.TextEdit22.Location = New System.Drawing.Point(760, 94)
        Me.TextEdit22.Name = "TextEdit22"
        Me.TextEdit22.Properties.Appearance.BackColor = System.Drawing.Color.Silver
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
        Me.TextEdit22.Size = New System.Drawing.Size(79, 22)
        Me.TextEdit22.TabIndex = 66
        '
        'TextEdit21
        '
        Me.TextEdit21.EditValue = "LOCATE (นาที)"
        Me.TextEdit21.Enabled = False
        Me.TextEdit21.Location = New System.Drawing.Point(664, 94)
        Me.TextEdit21.Name = "TextEdit21"
        Me.TextEdit21.Properties.Appearance.BackColor = System.Drawing.Color.Silver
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
        Me.TextEdit21.Size = New System.Drawing.Size(97, 22)
        Me.TextEdit21.TabIndex = 65
        '
        'TextEdit20
        '
        Me.TextEdit20.EditValue = "SPH"
        Me.TextEdit20.Enabled = False
        Me.TextEdit20.Location = New System.Drawing.Point(575, 94)
        Me.TextEdit20.Name = "TextEdit20"
        Me.TextEdit20.Properties.Appearance.BackColor = System.Drawing.Color.Silver
        Me.TextEdit20.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit20.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit20.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit20.Properties.Appearance.Options.UseFont = True
        Me.TextEdit20.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit20.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit20.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit20.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit20.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit20.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit20.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit20.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit20.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit20.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit20.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit20.Size = New System.Drawing.Size(90, 22)
        Me.TextEdit20.TabIndex = 64
        '
        'TextEdit19
        '
        Me.TextEdit19.EditValue = "ทำงานถัดไปได้กี่ชิ้น"
        Me.TextEdit19.Enabled = False
        Me.TextEdit19.Location = New System.Drawing.Point(447, 94)
        Me.TextEdit19.Name = "TextEdit19"
        Me.TextEdit19.Properties.Appearance.BackColor = System.Drawing.Color.Silver
        Me.TextEdit19.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit19.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit19.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit19.Properties.Appearance.Options.UseFont = True
        Me.TextEdit19.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit19.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit19.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit19.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit19.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit19.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit19.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit19.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit19.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit19.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit19.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit19.Size = New System.Drawing.Size(129, 22)
        Me.TextEdit19.TabIndex = 63
        '
        'TextEdit18
        '
        Me.TextEdit18.EditValue = "น้ำหนักแผ่น (KG)"
        Me.TextEdit18.Enabled = False
        Me.TextEdit18.Location = New System.Drawing.Point(337, 94)
        Me.TextEdit18.Name = "TextEdit18"
        Me.TextEdit18.Properties.Appearance.BackColor = System.Drawing.Color.Silver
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
        Me.TextEdit18.Size = New System.Drawing.Size(111, 22)
        Me.TextEdit18.TabIndex = 62
        '
        'TextEdit17
        '
        Me.TextEdit17.EditValue = "ที่เครื่อง"
        Me.TextEdit17.Enabled = False
        Me.TextEdit17.Location = New System.Drawing.Point(227, 94)
        Me.TextEdit17.Name = "TextEdit17"
        Me.TextEdit17.Properties.Appearance.BackColor = System.Drawing.Color.Silver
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
        Me.TextEdit17.Size = New System.Drawing.Size(111, 22)
        Me.TextEdit17.TabIndex = 61
        '
        'TextEdit16
        '
        Me.TextEdit16.EditValue = "ขนาดตัด"
        Me.TextEdit16.Enabled = False
        Me.TextEdit16.Location = New System.Drawing.Point(43, 94)
        Me.TextEdit16.Name = "TextEdit16"
        Me.TextEdit16.Properties.Appearance.BackColor = System.Drawing.Color.Silver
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
        Me.TextEdit16.Size = New System.Drawing.Size(185, 22)
        Me.TextEdit16.TabIndex = 60
        '
        'TextEdit15
        '
        Me.TextEdit15.EditValue = "ที่"
        Me.TextEdit15.Enabled = False
        Me.TextEdit15.Location = New System.Drawing.Point(8, 94)
        Me.TextEdit15.Name = "TextEdit15"
        Me.TextEdit15.Properties.Appearance.BackColor = System.Drawing.Color.Silver
        Me.TextEdit15.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit15.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit15.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit15.Properties.Appearance.Options.UseFont = True
        Me.TextEdit15.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit15.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit15.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit15.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit15.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit15.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit15.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit15.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit15.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit15.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit15.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit15.Size = New System.Drawing.Size(36, 22)
        Me.TextEdit15.TabIndex = 59
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Appearance.Options.UseTextOptions = True
        Me.LabelControl17.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl17.Location = New System.Drawing.Point(712, 62)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(22, 16)
        Me.LabelControl17.TabIndex = 57
        Me.LabelControl17.Text = "มม."
        '
        'tbxTHICKNESS
        '
        Me.tbxTHICKNESS.Location = New System.Drawing.Point(625, 57)
        Me.tbxTHICKNESS.Name = "tbxTHICKNESS"
        Me.tbxTHICKNESS.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxTHICKNESS.Properties.Appearance.Options.UseFont = True
        Me.tbxTHICKNESS.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.tbxTHICKNESS.Size = New System.Drawing.Size(81, 24)
        Me.tbxTHICKNESS.TabIndex = 58
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Appearance.Options.UseTextOptions = True
        Me.LabelControl18.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl18.Location = New System.Drawing.Point(553, 62)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(66, 16)
        Me.LabelControl18.TabIndex = 56
        Me.LabelControl18.Text = "ความหนา :"
        '
        'tbxSPEC
        '
        Me.tbxSPEC.Location = New System.Drawing.Point(388, 57)
        Me.tbxSPEC.Name = "tbxSPEC"
        Me.tbxSPEC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxSPEC.Properties.Appearance.Options.UseFont = True
        Me.tbxSPEC.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.tbxSPEC.Size = New System.Drawing.Size(137, 24)
        Me.tbxSPEC.TabIndex = 55
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Appearance.Options.UseTextOptions = True
        Me.LabelControl16.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl16.Location = New System.Drawing.Point(308, 62)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(74, 16)
        Me.LabelControl16.TabIndex = 54
        Me.LabelControl16.Text = "SPEC เหล็ก :"
        '
        'TextEdit12
        '
        Me.TextEdit12.Location = New System.Drawing.Point(153, 56)
        Me.TextEdit12.Name = "TextEdit12"
        Me.TextEdit12.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit12.Properties.Appearance.Options.UseFont = True
        Me.TextEdit12.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TextEdit12.Size = New System.Drawing.Size(137, 24)
        Me.TextEdit12.TabIndex = 53
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Appearance.Options.UseTextOptions = True
        Me.LabelControl15.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl15.Location = New System.Drawing.Point(52, 61)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(95, 16)
        Me.LabelControl15.TabIndex = 52
        Me.LabelControl15.Text = "ขนาดเหล็กเดิม :"
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Appearance.Options.UseTextOptions = True
        Me.LabelControl14.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl14.Location = New System.Drawing.Point(555, 34)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(22, 16)
        Me.LabelControl14.TabIndex = 50
        Me.LabelControl14.Text = "มม."
        '
        'tbxBASE_THICKNESS
        '
        Me.tbxBASE_THICKNESS.Location = New System.Drawing.Point(468, 29)
        Me.tbxBASE_THICKNESS.Name = "tbxBASE_THICKNESS"
        Me.tbxBASE_THICKNESS.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxBASE_THICKNESS.Properties.Appearance.Options.UseFont = True
        Me.tbxBASE_THICKNESS.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.tbxBASE_THICKNESS.Size = New System.Drawing.Size(81, 24)
        Me.tbxBASE_THICKNESS.TabIndex = 51
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseTextOptions = True
        Me.LabelControl13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl13.Location = New System.Drawing.Point(316, 34)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(146, 16)
        Me.LabelControl13.TabIndex = 50
        Me.LabelControl13.Text = "ความหนาเหล็กจากแบบ :"
        '
        'tbxBASE_SPEC
        '
        Me.tbxBASE_SPEC.Location = New System.Drawing.Point(153, 28)
        Me.tbxBASE_SPEC.Name = "tbxBASE_SPEC"
        Me.tbxBASE_SPEC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxBASE_SPEC.Properties.Appearance.Options.UseFont = True
        Me.tbxBASE_SPEC.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.tbxBASE_SPEC.Size = New System.Drawing.Size(137, 24)
        Me.tbxBASE_SPEC.TabIndex = 32
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseTextOptions = True
        Me.LabelControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl12.Location = New System.Drawing.Point(28, 34)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(119, 16)
        Me.LabelControl12.TabIndex = 31
        Me.LabelControl12.Text = "สเปคเหล็กจากแบบ :"
        '
        'XtraScrollableControl1
        '
        Me.XtraScrollableControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.XtraScrollableControl1.Controls.Add(Me.GroupControl3)
    End Sub

End Class
