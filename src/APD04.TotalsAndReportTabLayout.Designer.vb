Partial Class APD04
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.TextEdit4.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit4.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit4.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit4.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit4.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit4.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit4.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TextEdit4.Properties.ReadOnly = True
        Me.TextEdit4.Size = New System.Drawing.Size(111, 22)
        Me.TextEdit4.TabIndex = 149
        Me.TextEdit17.EditValue = "ยอดซื้อ"
        Me.TextEdit17.Location = New System.Drawing.Point(266, 48)
        Me.TextEdit17.Name = "TextEdit17"
        Me.TextEdit17.Properties.Appearance.BackColor = System.Drawing.Color.LightSteelBlue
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
        Me.TextEdit17.Size = New System.Drawing.Size(111, 22)
        Me.TextEdit17.TabIndex = 149
        Me.TextEdit16.EditValue = "เดือน"
        Me.TextEdit16.Location = New System.Drawing.Point(136, 48)
        Me.TextEdit16.Name = "TextEdit16"
        Me.TextEdit16.Properties.Appearance.BackColor = System.Drawing.Color.LightSteelBlue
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
        Me.TextEdit16.TabIndex = 148
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Appearance.Options.UseTextOptions = True
        Me.XtraTabControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabControl1.AppearancePage.Header.Options.UseTextOptions = True
        Me.XtraTabControl1.AppearancePage.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabControl1.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl1.Location = New System.Drawing.Point(12, 108)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(893, 484)
        Me.XtraTabControl1.TabIndex = 2
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        Me.XtraTabControl1.Text = "XtraTabControl1"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.TbxTOTAL_BAL)
        Me.XtraTabPage1.Controls.Add(Me.TbxTOTAL_PAMT)
        Me.XtraTabPage1.Controls.Add(Me.TbxTOTAL_CAMT)
        Me.XtraTabPage1.Controls.Add(Me.TbxTOTAL_BAMT)
        Me.XtraTabPage1.Controls.Add(Me.TextEdit1)
        Me.XtraTabPage1.Controls.Add(Me.TbxDEC_BAL)
        Me.XtraTabPage1.Controls.Add(Me.TbxBOY_BAL)
        Me.XtraTabPage1.Controls.Add(Me.TbxNOV_BAL)
        Me.XtraTabPage1.Controls.Add(Me.TextEdit16)
        Me.XtraTabPage1.Controls.Add(Me.TbxOCT_BAL)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl4)
        Me.XtraTabPage1.Controls.Add(Me.TbxSEP_BAL)
        Me.XtraTabPage1.Controls.Add(Me.TextEdit22)
        Me.XtraTabPage1.Controls.Add(Me.TbxAUG_BAL)
        Me.XtraTabPage1.Controls.Add(Me.TextEdit35)
        Me.XtraTabPage1.Controls.Add(Me.TbxJUL_BAL)
        Me.XtraTabPage1.Controls.Add(Me.TextEdit21)
        Me.XtraTabPage1.Controls.Add(Me.TbxJUN_BAL)
        Me.XtraTabPage1.Controls.Add(Me.TextEdit34)
        Me.XtraTabPage1.Controls.Add(Me.TbxMAY_BAL)
        Me.XtraTabPage1.Controls.Add(Me.TextEdit24)
        Me.XtraTabPage1.Controls.Add(Me.TbxAPR_BAL)
        Me.XtraTabPage1.Controls.Add(Me.TextEdit31)
        Me.XtraTabPage1.Controls.Add(Me.TbxMAR_BAL)
        Me.XtraTabPage1.Controls.Add(Me.TextEdit23)
        Me.XtraTabPage1.Controls.Add(Me.TbxFEB_BAL)
        Me.XtraTabPage1.Controls.Add(Me.TextEdit32)
        Me.XtraTabPage1.Controls.Add(Me.TbxJAN_BAL)
        Me.XtraTabPage1.Controls.Add(Me.TextEdit30)
        Me.XtraTabPage1.Controls.Add(Me.TextEdit5)
        Me.XtraTabPage1.Controls.Add(Me.TbxDEC_PAMT)
        Me.XtraTabPage1.Controls.Add(Me.TextEdit33)
        Me.XtraTabPage1.Controls.Add(Me.TbxNOV_PAMT)
        Me.XtraTabPage1.Controls.Add(Me.TextEdit26)
        Me.XtraTabPage1.Controls.Add(Me.TbxOCT_PAMT)
        Me.XtraTabPage1.Controls.Add(Me.TextEdit25)
        Me.XtraTabPage1.Controls.Add(Me.TbxSEP_PAMT)
        Me.XtraTabPage1.Controls.Add(Me.TextEdit17)
        Me.XtraTabPage1.Controls.Add(Me.TbxAUG_PAMT)
        Me.XtraTabPage1.Controls.Add(Me.TbxDEC_CAMT)
        Me.XtraTabPage1.Controls.Add(Me.TbxJUL_PAMT)
        Me.XtraTabPage1.Controls.Add(Me.TbxJAN_BAMT)
        Me.XtraTabPage1.Controls.Add(Me.TbxJUN_PAMT)
        Me.XtraTabPage1.Controls.Add(Me.TbxNOV_CAMT)
        Me.XtraTabPage1.Controls.Add(Me.TbxMAY_PAMT)
        Me.XtraTabPage1.Controls.Add(Me.TbxFEB_BAMT)
        Me.XtraTabPage1.Controls.Add(Me.TbxAPR_PAMT)
        Me.XtraTabPage1.Controls.Add(Me.TbxOCT_CAMT)
        Me.XtraTabPage1.Controls.Add(Me.TbxMAR_PAMT)
        Me.XtraTabPage1.Controls.Add(Me.TbxMAR_BAMT)
        Me.XtraTabPage1.Controls.Add(Me.TbxFEB_PAMT)
        Me.XtraTabPage1.Controls.Add(Me.TbxSEP_CAMT)
        Me.XtraTabPage1.Controls.Add(Me.TbxJAN_PAMT)
        Me.XtraTabPage1.Controls.Add(Me.TbxAPR_BAMT)
        Me.XtraTabPage1.Controls.Add(Me.TbxAUG_CAMT)
        Me.XtraTabPage1.Controls.Add(Me.TextEdit4)
        Me.XtraTabPage1.Controls.Add(Me.TbxMAY_BAMT)
        Me.XtraTabPage1.Controls.Add(Me.TbxJUL_CAMT)
        Me.XtraTabPage1.Controls.Add(Me.TbxJUN_BAMT)
        Me.XtraTabPage1.Controls.Add(Me.TbxJUN_CAMT)
        Me.XtraTabPage1.Controls.Add(Me.TbxJUL_BAMT)
        Me.XtraTabPage1.Controls.Add(Me.TbxMAY_CAMT)
        Me.XtraTabPage1.Controls.Add(Me.TbxAUG_BAMT)
        Me.XtraTabPage1.Controls.Add(Me.TbxAPR_CAMT)
        Me.XtraTabPage1.Controls.Add(Me.TbxSEP_BAMT)
        Me.XtraTabPage1.Controls.Add(Me.TbxMAR_CAMT)
        Me.XtraTabPage1.Controls.Add(Me.TbxOCT_BAMT)
        Me.XtraTabPage1.Controls.Add(Me.TbxFEB_CAMT)
        Me.XtraTabPage1.Controls.Add(Me.TbxNOV_BAMT)
        Me.XtraTabPage1.Controls.Add(Me.TbxJAN_CAMT)
        Me.XtraTabPage1.Controls.Add(Me.TbxDEC_BAMT)
        Me.XtraTabPage1.Controls.Add(Me.TextEdit18)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(884, 453)
        Me.XtraTabPage1.Text = "Data"
        '
        'TbxTOTAL_BAL
        '
        Me.TbxTOTAL_BAL.EnterMoveNextControl = True
        Me.TbxTOTAL_BAL.Location = New System.Drawing.Point(623, 347)
        Me.TbxTOTAL_BAL.Name = "TbxTOTAL_BAL"
        Me.TbxTOTAL_BAL.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxTOTAL_BAL.Properties.Appearance.Options.UseFont = True
        Me.TbxTOTAL_BAL.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxTOTAL_BAL.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxTOTAL_BAL.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxTOTAL_BAL.Properties.DisplayFormat.FormatString = "n"
        Me.TbxTOTAL_BAL.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxTOTAL_BAL.Properties.Mask.EditMask = "n"
        Me.TbxTOTAL_BAL.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxTOTAL_BAL.Size = New System.Drawing.Size(117, 22)
        Me.TbxTOTAL_BAL.TabIndex = 170
        '
        'TbxTOTAL_PAMT
        '
        Me.TbxTOTAL_PAMT.EditValue = ""
        Me.TbxTOTAL_PAMT.EnterMoveNextControl = True
        Me.TbxTOTAL_PAMT.Location = New System.Drawing.Point(506, 347)
        Me.TbxTOTAL_PAMT.Name = "TbxTOTAL_PAMT"
        Me.TbxTOTAL_PAMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxTOTAL_PAMT.Properties.Appearance.Options.UseFont = True
        Me.TbxTOTAL_PAMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxTOTAL_PAMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxTOTAL_PAMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxTOTAL_PAMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxTOTAL_PAMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxTOTAL_PAMT.Properties.Mask.EditMask = "n"
        Me.TbxTOTAL_PAMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxTOTAL_PAMT.Size = New System.Drawing.Size(111, 22)
        Me.TbxTOTAL_PAMT.TabIndex = 169
        '
        'TbxTOTAL_CAMT
        '
        Me.TbxTOTAL_CAMT.EnterMoveNextControl = True
        Me.TbxTOTAL_CAMT.Location = New System.Drawing.Point(383, 347)
        Me.TbxTOTAL_CAMT.Name = "TbxTOTAL_CAMT"
        Me.TbxTOTAL_CAMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxTOTAL_CAMT.Properties.Appearance.Options.UseFont = True
        Me.TbxTOTAL_CAMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxTOTAL_CAMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxTOTAL_CAMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxTOTAL_CAMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxTOTAL_CAMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxTOTAL_CAMT.Properties.Mask.EditMask = "n"
        Me.TbxTOTAL_CAMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxTOTAL_CAMT.Size = New System.Drawing.Size(117, 22)
        Me.TbxTOTAL_CAMT.TabIndex = 168
        '
        'TbxTOTAL_BAMT
        '
        Me.TbxTOTAL_BAMT.EditValue = ""
        Me.TbxTOTAL_BAMT.EnterMoveNextControl = True
        Me.TbxTOTAL_BAMT.Location = New System.Drawing.Point(266, 347)
        Me.TbxTOTAL_BAMT.Name = "TbxTOTAL_BAMT"
        Me.TbxTOTAL_BAMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxTOTAL_BAMT.Properties.Appearance.Options.UseFont = True
        Me.TbxTOTAL_BAMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxTOTAL_BAMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxTOTAL_BAMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxTOTAL_BAMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxTOTAL_BAMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxTOTAL_BAMT.Properties.Mask.EditMask = "n"
        Me.TbxTOTAL_BAMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxTOTAL_BAMT.Size = New System.Drawing.Size(111, 22)
        Me.TbxTOTAL_BAMT.TabIndex = 167
        '
        'TextEdit1
        '
        Me.TextEdit1.EditValue = "รวม"
        Me.TextEdit1.Location = New System.Drawing.Point(136, 347)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.BackColor = System.Drawing.Color.LavenderBlush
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
        Me.TextEdit1.TabIndex = 166
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.TbxEVCode)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl6)
        Me.XtraTabPage2.Controls.Add(Me.TbxBVCode)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl5)
        Me.XtraTabPage2.Controls.Add(Me.ReportViewerMini1)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(884, 453)
        Me.XtraTabPage2.Text = "Report"
        '
        'TbxEVCode
        '
        Me.TbxEVCode.EnterMoveNextControl = True
        Me.TbxEVCode.Location = New System.Drawing.Point(300, 3)
        Me.TbxEVCode.Name = "TbxEVCode"
        Me.TbxEVCode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxEVCode.Properties.Appearance.Options.UseFont = True
        Me.TbxEVCode.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxEVCode.Properties.Mask.EditMask = "(.)?[0-9][0-9][0-9]"
        Me.TbxEVCode.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxEVCode.Size = New System.Drawing.Size(105, 24)
        Me.TbxEVCode.TabIndex = 17
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseTextOptions = True
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl6.Location = New System.Drawing.Point(232, 7)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(62, 16)
        Me.LabelControl6.TabIndex = 18
        Me.LabelControl6.Text = "ถึงเจ้าหนี้ :"
        '
        'TbxBVCode
        '
        Me.TbxBVCode.EnterMoveNextControl = True
        Me.TbxBVCode.Location = New System.Drawing.Point(117, 3)
        Me.TbxBVCode.Name = "TbxBVCode"
        Me.TbxBVCode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxBVCode.Properties.Appearance.Options.UseFont = True
        Me.TbxBVCode.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxBVCode.Properties.Mask.EditMask = "(.)?[0-9][0-9][0-9]"
        Me.TbxBVCode.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxBVCode.Size = New System.Drawing.Size(105, 24)
        Me.TbxBVCode.TabIndex = 15
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseTextOptions = True
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl5.Location = New System.Drawing.Point(32, 7)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(79, 16)
        Me.LabelControl5.TabIndex = 16
        Me.LabelControl5.Text = "ตั้งแต่เจ้าหนี้ :"
        '
        'ReportViewerMini1
        '
        Me.ReportViewerMini1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ReportViewerMini1.Location = New System.Drawing.Point(0, 33)
        Me.ReportViewerMini1.Name = "ReportViewerMini1"
        Me.ReportViewerMini1.Size = New System.Drawing.Size(884, 420)
        Me.ReportViewerMini1.TabIndex = 0
        '
        'BtnPrint
        '
        Me.BtnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnPrint.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BtnPrint.Appearance.Options.UseFont = True
        Me.BtnPrint.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.BtnPrint.Image = My.Resources.Resources.diskette_32_Green
        Me.BtnPrint.Location = New System.Drawing.Point(788, 598)
        Me.BtnPrint.Name = "BtnPrint"
        Me.BtnPrint.Size = New System.Drawing.Size(113, 42)
        Me.BtnPrint.TabIndex = 6
        Me.BtnPrint.Text = "Print"
        '
        'APD04
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(917, 646)
        Me.Controls.Add(Me.BtnPrint)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.btnCLEAR)
        Me.Controls.Add(Me.btnCANCEL)
        Me.Controls.Add(Me.btnSAVE)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "APD04"
        Me.Text = "APD04"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.tbxUPDATE_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxUSER_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.TbxVNAME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVCODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxYEAR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBOY_BAL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit35.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit34.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit31.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit32.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit33.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit25.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit26.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit30.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit23.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit24.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit21.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit22.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDEC_BAL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxNOV_BAL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOCT_BAL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSEP_BAL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAUG_BAL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxJUL_BAL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxJUN_BAL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMAY_BAL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAPR_BAL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMAR_BAL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxFEB_BAL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxJAN_BAL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDEC_CAMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxNOV_CAMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOCT_CAMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSEP_CAMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAUG_CAMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxJUL_CAMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxJUN_CAMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMAY_CAMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAPR_CAMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMAR_CAMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxFEB_CAMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxJAN_CAMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDEC_PAMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxNOV_PAMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOCT_PAMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSEP_PAMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAUG_PAMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxJUL_PAMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxJUN_PAMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMAY_PAMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAPR_PAMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMAR_PAMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxFEB_PAMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxJAN_PAMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDEC_BAMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxNOV_BAMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOCT_BAMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSEP_BAMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAUG_BAMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxJUL_BAMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxJUN_BAMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMAY_BAMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAPR_BAMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMAR_BAMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxFEB_BAMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxJAN_BAMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit18.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit17.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit16.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        CType(Me.TbxTOTAL_BAL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTOTAL_PAMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTOTAL_CAMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTOTAL_BAMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage2.PerformLayout()
        CType(Me.TbxEVCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBVCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
