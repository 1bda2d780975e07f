Partial Class REF06
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'TextEdit130
        '
        Me.TextEdit130.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit130.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit130.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit130.Properties.Appearance.Options.UseFont = True
        Me.TextEdit130.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit130.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit130.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit130.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit130.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit130.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit130.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit130.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit130.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit130.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit130.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit130.Size = New System.Drawing.Size(36, 22)
        Me.TextEdit130.TabIndex = 67
        '
        'TextEdit132
        '
        Me.TextEdit132.EditValue = "DIE SETUP"
        Me.TextEdit132.Enabled = False
        Me.TextEdit132.Location = New System.Drawing.Point(524, 25)
        Me.TextEdit132.Name = "TextEdit132"
        Me.TextEdit132.Properties.Appearance.BackColor = System.Drawing.Color.Silver
        Me.TextEdit132.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit132.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit132.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit132.Properties.Appearance.Options.UseFont = True
        Me.TextEdit132.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit132.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit132.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit132.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit132.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit132.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit132.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit132.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit132.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit132.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit132.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit132.Size = New System.Drawing.Size(97, 22)
        Me.TextEdit132.TabIndex = 65
        '
        'TextEdit133
        '
        Me.TextEdit133.EditValue = "SPH"
        Me.TextEdit133.Enabled = False
        Me.TextEdit133.Location = New System.Drawing.Point(447, 25)
        Me.TextEdit133.Name = "TextEdit133"
        Me.TextEdit133.Properties.Appearance.BackColor = System.Drawing.Color.Silver
        Me.TextEdit133.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit133.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit133.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit133.Properties.Appearance.Options.UseFont = True
        Me.TextEdit133.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit133.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit133.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit133.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit133.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit133.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit133.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit133.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit133.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit133.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit133.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit133.Size = New System.Drawing.Size(78, 22)
        Me.TextEdit133.TabIndex = 64
        '
        'TextEdit135
        '
        Me.TextEdit135.EditValue = "ที่เครื่อง"
        Me.TextEdit135.Enabled = False
        Me.TextEdit135.Location = New System.Drawing.Point(337, 25)
        Me.TextEdit135.Name = "TextEdit135"
        Me.TextEdit135.Properties.Appearance.BackColor = System.Drawing.Color.Silver
        Me.TextEdit135.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit135.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit135.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit135.Properties.Appearance.Options.UseFont = True
        Me.TextEdit135.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit135.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit135.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit135.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit135.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit135.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit135.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit135.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit135.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit135.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit135.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit135.Size = New System.Drawing.Size(111, 22)
        Me.TextEdit135.TabIndex = 62
        '
        'TextEdit136
        '
        Me.TextEdit136.EditValue = "DIE NUMBER"
        Me.TextEdit136.Enabled = False
        Me.TextEdit136.Location = New System.Drawing.Point(215, 25)
        Me.TextEdit136.Name = "TextEdit136"
        Me.TextEdit136.Properties.Appearance.BackColor = System.Drawing.Color.Silver
        Me.TextEdit136.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit136.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit136.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit136.Properties.Appearance.Options.UseFont = True
        Me.TextEdit136.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit136.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit136.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit136.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit136.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit136.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit136.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit136.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit136.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit136.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit136.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit136.Size = New System.Drawing.Size(123, 22)
        Me.TextEdit136.TabIndex = 61
        '
        'TextEdit137
        '
        Me.TextEdit137.EditValue = "PROCESS NAME"
        Me.TextEdit137.Enabled = False
        Me.TextEdit137.Location = New System.Drawing.Point(43, 25)
        Me.TextEdit137.Name = "TextEdit137"
        Me.TextEdit137.Properties.Appearance.BackColor = System.Drawing.Color.Silver
        Me.TextEdit137.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit137.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit137.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit137.Properties.Appearance.Options.UseFont = True
        Me.TextEdit137.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit137.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit137.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit137.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit137.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit137.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit137.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit137.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit137.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit137.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit137.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit137.Size = New System.Drawing.Size(173, 22)
        Me.TextEdit137.TabIndex = 60
        '
        'TextEdit138
        '
        Me.TextEdit138.EditValue = "ที่"
        Me.TextEdit138.Enabled = False
        Me.TextEdit138.Location = New System.Drawing.Point(8, 25)
        Me.TextEdit138.Name = "TextEdit138"
        Me.TextEdit138.Properties.Appearance.BackColor = System.Drawing.Color.Silver
        Me.TextEdit138.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit138.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit138.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit138.Properties.Appearance.Options.UseFont = True
        Me.TextEdit138.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit138.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit138.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit138.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit138.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit138.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit138.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit138.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit138.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit138.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit138.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit138.Size = New System.Drawing.Size(36, 22)
        Me.TextEdit138.TabIndex = 59
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.tbxUPDATE_DATE)
        Me.GroupControl2.Controls.Add(Me.LabelControl34)
        Me.GroupControl2.Controls.Add(Me.tbxUSER_ID)
        Me.GroupControl2.Controls.Add(Me.LabelControl35)
        Me.GroupControl2.Location = New System.Drawing.Point(5, 943)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.ShowCaption = False
        Me.GroupControl2.Size = New System.Drawing.Size(446, 42)
        Me.GroupControl2.TabIndex = 10
        Me.GroupControl2.Text = "GroupControl2"
        '
        'tbxUPDATE_DATE
        '
        Me.tbxUPDATE_DATE.Enabled = False
        Me.tbxUPDATE_DATE.Location = New System.Drawing.Point(315, 11)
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
        Me.tbxUPDATE_DATE.Properties.Mask.EditMask = "([012]?[1-9]|[123]0|31)/(0?[1-9]|1[012])/([123][0-9])?[0-9][0-9]"
        Me.tbxUPDATE_DATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.tbxUPDATE_DATE.Size = New System.Drawing.Size(107, 24)
        Me.tbxUPDATE_DATE.TabIndex = 3
        '
        'LabelControl34
        '
        Me.LabelControl34.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl34.Appearance.Options.UseFont = True
        Me.LabelControl34.Appearance.Options.UseTextOptions = True
        Me.LabelControl34.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl34.Location = New System.Drawing.Point(228, 14)
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.Size = New System.Drawing.Size(81, 16)
        Me.LabelControl34.TabIndex = 15
        Me.LabelControl34.Text = "Updated at :"
        '
        'tbxUSER_ID
        '
        Me.tbxUSER_ID.Enabled = False
        Me.tbxUSER_ID.Location = New System.Drawing.Point(78, 11)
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
        Me.tbxUSER_ID.TabIndex = 2
        '
        'LabelControl35
        '
        Me.LabelControl35.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl35.Appearance.Options.UseFont = True
        Me.LabelControl35.Appearance.Options.UseTextOptions = True
        Me.LabelControl35.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl35.Location = New System.Drawing.Point(16, 14)
        Me.LabelControl35.Name = "LabelControl35"
        Me.LabelControl35.Size = New System.Drawing.Size(56, 16)
        Me.LabelControl35.TabIndex = 13
        Me.LabelControl35.Text = "User ID :"
        '
        'btnSAVE
        '
        Me.btnSAVE.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSAVE.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnSAVE.Appearance.Options.UseFont = True
        Me.btnSAVE.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnSAVE.Image = My.Resources.Resources.diskette_32_Green
        Me.btnSAVE.Location = New System.Drawing.Point(471, 943)
        Me.btnSAVE.Name = "btnSAVE"
        Me.btnSAVE.Size = New System.Drawing.Size(116, 42)
        Me.btnSAVE.TabIndex = 144
        Me.btnSAVE.Text = "Save"
        '
        'btnCANCEL
        '
        Me.btnCANCEL.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCANCEL.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnCANCEL.Appearance.Options.UseFont = True
        Me.btnCANCEL.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnCANCEL.Image = My.Resources.Resources.Critical32
        Me.btnCANCEL.Location = New System.Drawing.Point(604, 943)
        Me.btnCANCEL.Name = "btnCANCEL"
        Me.btnCANCEL.Size = New System.Drawing.Size(116, 42)
        Me.btnCANCEL.TabIndex = 145
        Me.btnCANCEL.Text = "Cancel"
        '
        'btnCLEAR
        '
        Me.btnCLEAR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCLEAR.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnCLEAR.Appearance.Options.UseFont = True
        Me.btnCLEAR.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnCLEAR.Image = My.Resources.Resources.refresh_32
        Me.btnCLEAR.Location = New System.Drawing.Point(738, 943)
        Me.btnCLEAR.Name = "btnCLEAR"
        Me.btnCLEAR.Size = New System.Drawing.Size(116, 42)
        Me.btnCLEAR.TabIndex = 146
        Me.btnCLEAR.Text = "Clear"
        '
        'REF06
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(879, 988)
        Me.Controls.Add(Me.btnSAVE)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.XtraScrollableControl1)
        Me.Controls.Add(Me.btnCANCEL)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnCLEAR)
        Me.Name = "REF06"
        Me.Text = "REF06  โปรแกรมกรอกชิ้นส่วนงานปั้ม"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.TextEdit9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxNONIMAL_WEIGHT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CCODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxPROCESS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxPART_NAME2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxPART_NAME1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxPART_NUMBER.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxPART_CODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.TextEdit76.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxFROM_CODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit74.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxLAST_PCS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxLAST_WT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxLAST_SIZE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxCUT_TIME6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxCUT_TIME5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxCUT_TIME4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxCUT_TIME3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxCUT_TIME2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxCUT_TIME1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxLOC_TIME6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxLOC_TIME5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxLOC_TIME4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxLOC_TIME3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxLOC_TIME2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxLOC_TIME1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxCUT_SPH6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxCUT_SPH5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxCUT_SPH4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxCUT_SPH3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxCUT_SPH2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxCUT_SPH1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxCUT_PCS6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxCUT_PCS5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxCUT_PCS4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxCUT_PCS3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxCUT_PCS2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxCUT_PCS1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxCUT_WT6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxCUT_WT5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxCUT_WT4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxCUT_WT3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxCUT_WT2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxCUT_WT1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxCUT_MC6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxCUT_MC5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxCUT_MC4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxCUT_MC3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxCUT_MC2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxCUT_MC1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxCUT_SIZE6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxCUT_SIZE5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxCUT_SIZE4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxCUT_SIZE3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxCUT_SIZE2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxCUT_SIZE1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit28.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit27.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit26.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit25.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit24.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit23.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit22.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit21.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit20.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit19.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit18.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit17.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit16.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit15.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxTHICKNESS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxSPEC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxBASE_THICKNESS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxBASE_SPEC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraScrollableControl1.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.TextEdit80.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxSETDWN10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxPS_TIME10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxSETUP10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxPS_SPH10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxPS_MC10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxDIE10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxPRO10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit154.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxSETDWN9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxSETDWN8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxPS_TIME9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxPS_TIME8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxSETUP9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxSETUP8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxPS_SPH9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxPS_SPH8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxPS_MC9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxPS_MC8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxDIE9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxDIE8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxPRO9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxPRO8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit169.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit170.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxSETDWN7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxPS_TIME7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxSETUP7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxPS_SPH7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxPS_MC7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxDIE7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxPRO7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit146.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxSETDWN6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxSETDWN5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxSETDWN4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxSETDWN3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxSETDWN2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxSETDWN1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit134.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit131.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit77.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit78.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit79.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxPS_TIME6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxPS_TIME5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxPS_TIME4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxPS_TIME3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxPS_TIME2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxPS_TIME1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxSETUP6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxSETUP5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxSETUP4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxSETUP3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxSETUP2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxSETUP1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxPS_SPH6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxPS_SPH5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxPS_SPH4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxPS_SPH3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxPS_SPH2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxPS_SPH1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxPS_MC6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxPS_MC5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxPS_MC4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxPS_MC3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxPS_MC2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxPS_MC1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxDIE6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxDIE5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxDIE4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxDIE3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxDIE2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxDIE1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxPRO6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxPRO5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxPRO4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxPRO3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxPRO2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxPRO1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit125.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit126.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit127.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit128.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit129.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit130.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit132.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit133.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit135.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit136.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit137.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit138.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.tbxUPDATE_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxUSER_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
