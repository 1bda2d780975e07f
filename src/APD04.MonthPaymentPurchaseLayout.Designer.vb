Partial Class APD04
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.TbxMAR_CAMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxMAR_CAMT.Properties.Appearance.Options.UseFont = True
        Me.TbxMAR_CAMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxMAR_CAMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxMAR_CAMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxMAR_CAMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxMAR_CAMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxMAR_CAMT.Properties.Mask.EditMask = "n"
        Me.TbxMAR_CAMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxMAR_CAMT.Size = New System.Drawing.Size(117, 22)
        Me.TbxMAR_CAMT.TabIndex = 9
        '
        'TbxFEB_CAMT
        '
        Me.TbxFEB_CAMT.EnterMoveNextControl = True
        Me.TbxFEB_CAMT.Location = New System.Drawing.Point(383, 94)
        Me.TbxFEB_CAMT.Name = "TbxFEB_CAMT"
        Me.TbxFEB_CAMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxFEB_CAMT.Properties.Appearance.Options.UseFont = True
        Me.TbxFEB_CAMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxFEB_CAMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxFEB_CAMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxFEB_CAMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxFEB_CAMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxFEB_CAMT.Properties.Mask.EditMask = "n"
        Me.TbxFEB_CAMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxFEB_CAMT.Size = New System.Drawing.Size(117, 22)
        Me.TbxFEB_CAMT.TabIndex = 5
        '
        'TbxJAN_CAMT
        '
        Me.TbxJAN_CAMT.EnterMoveNextControl = True
        Me.TbxJAN_CAMT.Location = New System.Drawing.Point(383, 71)
        Me.TbxJAN_CAMT.Name = "TbxJAN_CAMT"
        Me.TbxJAN_CAMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxJAN_CAMT.Properties.Appearance.Options.UseFont = True
        Me.TbxJAN_CAMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxJAN_CAMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxJAN_CAMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxJAN_CAMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxJAN_CAMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxJAN_CAMT.Properties.Mask.EditMask = "n"
        Me.TbxJAN_CAMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxJAN_CAMT.Size = New System.Drawing.Size(117, 22)
        Me.TbxJAN_CAMT.TabIndex = 1
        '
        'TbxDEC_PAMT
        '
        Me.TbxDEC_PAMT.EditValue = ""
        Me.TbxDEC_PAMT.EnterMoveNextControl = True
        Me.TbxDEC_PAMT.Location = New System.Drawing.Point(506, 324)
        Me.TbxDEC_PAMT.Name = "TbxDEC_PAMT"
        Me.TbxDEC_PAMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxDEC_PAMT.Properties.Appearance.Options.UseFont = True
        Me.TbxDEC_PAMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxDEC_PAMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxDEC_PAMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxDEC_PAMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxDEC_PAMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxDEC_PAMT.Properties.Mask.EditMask = "n"
        Me.TbxDEC_PAMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxDEC_PAMT.Size = New System.Drawing.Size(111, 22)
        Me.TbxDEC_PAMT.TabIndex = 46
        '
        'TbxNOV_PAMT
        '
        Me.TbxNOV_PAMT.EditValue = ""
        Me.TbxNOV_PAMT.EnterMoveNextControl = True
        Me.TbxNOV_PAMT.Location = New System.Drawing.Point(506, 301)
        Me.TbxNOV_PAMT.Name = "TbxNOV_PAMT"
        Me.TbxNOV_PAMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxNOV_PAMT.Properties.Appearance.Options.UseFont = True
        Me.TbxNOV_PAMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxNOV_PAMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxNOV_PAMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxNOV_PAMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxNOV_PAMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxNOV_PAMT.Properties.Mask.EditMask = "n"
        Me.TbxNOV_PAMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxNOV_PAMT.Size = New System.Drawing.Size(111, 22)
        Me.TbxNOV_PAMT.TabIndex = 42
        '
        'TbxOCT_PAMT
        '
        Me.TbxOCT_PAMT.EditValue = ""
        Me.TbxOCT_PAMT.EnterMoveNextControl = True
        Me.TbxOCT_PAMT.Location = New System.Drawing.Point(506, 278)
        Me.TbxOCT_PAMT.Name = "TbxOCT_PAMT"
        Me.TbxOCT_PAMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxOCT_PAMT.Properties.Appearance.Options.UseFont = True
        Me.TbxOCT_PAMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxOCT_PAMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxOCT_PAMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxOCT_PAMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxOCT_PAMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxOCT_PAMT.Properties.Mask.EditMask = "n"
        Me.TbxOCT_PAMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxOCT_PAMT.Size = New System.Drawing.Size(111, 22)
        Me.TbxOCT_PAMT.TabIndex = 38
        '
        'TbxSEP_PAMT
        '
        Me.TbxSEP_PAMT.EditValue = ""
        Me.TbxSEP_PAMT.EnterMoveNextControl = True
        Me.TbxSEP_PAMT.Location = New System.Drawing.Point(506, 255)
        Me.TbxSEP_PAMT.Name = "TbxSEP_PAMT"
        Me.TbxSEP_PAMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxSEP_PAMT.Properties.Appearance.Options.UseFont = True
        Me.TbxSEP_PAMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxSEP_PAMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxSEP_PAMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxSEP_PAMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxSEP_PAMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxSEP_PAMT.Properties.Mask.EditMask = "n"
        Me.TbxSEP_PAMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxSEP_PAMT.Size = New System.Drawing.Size(111, 22)
        Me.TbxSEP_PAMT.TabIndex = 34
        '
        'TbxAUG_PAMT
        '
        Me.TbxAUG_PAMT.EditValue = ""
        Me.TbxAUG_PAMT.EnterMoveNextControl = True
        Me.TbxAUG_PAMT.Location = New System.Drawing.Point(506, 232)
        Me.TbxAUG_PAMT.Name = "TbxAUG_PAMT"
        Me.TbxAUG_PAMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxAUG_PAMT.Properties.Appearance.Options.UseFont = True
        Me.TbxAUG_PAMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxAUG_PAMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxAUG_PAMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxAUG_PAMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxAUG_PAMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxAUG_PAMT.Properties.Mask.EditMask = "n"
        Me.TbxAUG_PAMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxAUG_PAMT.Size = New System.Drawing.Size(111, 22)
        Me.TbxAUG_PAMT.TabIndex = 30
        '
        'TbxJUL_PAMT
        '
        Me.TbxJUL_PAMT.EditValue = ""
        Me.TbxJUL_PAMT.EnterMoveNextControl = True
        Me.TbxJUL_PAMT.Location = New System.Drawing.Point(506, 209)
        Me.TbxJUL_PAMT.Name = "TbxJUL_PAMT"
        Me.TbxJUL_PAMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxJUL_PAMT.Properties.Appearance.Options.UseFont = True
        Me.TbxJUL_PAMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxJUL_PAMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxJUL_PAMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxJUL_PAMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxJUL_PAMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxJUL_PAMT.Properties.Mask.EditMask = "n"
        Me.TbxJUL_PAMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxJUL_PAMT.Size = New System.Drawing.Size(111, 22)
        Me.TbxJUL_PAMT.TabIndex = 26
        '
        'TbxJUN_PAMT
        '
        Me.TbxJUN_PAMT.EditValue = ""
        Me.TbxJUN_PAMT.EnterMoveNextControl = True
        Me.TbxJUN_PAMT.Location = New System.Drawing.Point(506, 186)
        Me.TbxJUN_PAMT.Name = "TbxJUN_PAMT"
        Me.TbxJUN_PAMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxJUN_PAMT.Properties.Appearance.Options.UseFont = True
        Me.TbxJUN_PAMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxJUN_PAMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxJUN_PAMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxJUN_PAMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxJUN_PAMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxJUN_PAMT.Properties.Mask.EditMask = "n"
        Me.TbxJUN_PAMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxJUN_PAMT.Size = New System.Drawing.Size(111, 22)
        Me.TbxJUN_PAMT.TabIndex = 22
        '
        'TbxMAY_PAMT
        '
        Me.TbxMAY_PAMT.EditValue = ""
        Me.TbxMAY_PAMT.EnterMoveNextControl = True
        Me.TbxMAY_PAMT.Location = New System.Drawing.Point(506, 163)
        Me.TbxMAY_PAMT.Name = "TbxMAY_PAMT"
        Me.TbxMAY_PAMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxMAY_PAMT.Properties.Appearance.Options.UseFont = True
        Me.TbxMAY_PAMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxMAY_PAMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxMAY_PAMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxMAY_PAMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxMAY_PAMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxMAY_PAMT.Properties.Mask.EditMask = "n"
        Me.TbxMAY_PAMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxMAY_PAMT.Size = New System.Drawing.Size(111, 22)
        Me.TbxMAY_PAMT.TabIndex = 18
        '
        'TbxAPR_PAMT
        '
        Me.TbxAPR_PAMT.EditValue = ""
        Me.TbxAPR_PAMT.EnterMoveNextControl = True
        Me.TbxAPR_PAMT.Location = New System.Drawing.Point(506, 140)
        Me.TbxAPR_PAMT.Name = "TbxAPR_PAMT"
        Me.TbxAPR_PAMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxAPR_PAMT.Properties.Appearance.Options.UseFont = True
        Me.TbxAPR_PAMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxAPR_PAMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxAPR_PAMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxAPR_PAMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxAPR_PAMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxAPR_PAMT.Properties.Mask.EditMask = "n"
        Me.TbxAPR_PAMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxAPR_PAMT.Size = New System.Drawing.Size(111, 22)
        Me.TbxAPR_PAMT.TabIndex = 14
        '
        'TbxMAR_PAMT
        '
        Me.TbxMAR_PAMT.EditValue = ""
        Me.TbxMAR_PAMT.EnterMoveNextControl = True
        Me.TbxMAR_PAMT.Location = New System.Drawing.Point(506, 117)
        Me.TbxMAR_PAMT.Name = "TbxMAR_PAMT"
        Me.TbxMAR_PAMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxMAR_PAMT.Properties.Appearance.Options.UseFont = True
        Me.TbxMAR_PAMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxMAR_PAMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxMAR_PAMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxMAR_PAMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxMAR_PAMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxMAR_PAMT.Properties.Mask.EditMask = "n"
        Me.TbxMAR_PAMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxMAR_PAMT.Size = New System.Drawing.Size(111, 22)
        Me.TbxMAR_PAMT.TabIndex = 10
        '
        'TbxFEB_PAMT
        '
        Me.TbxFEB_PAMT.EditValue = ""
        Me.TbxFEB_PAMT.EnterMoveNextControl = True
        Me.TbxFEB_PAMT.Location = New System.Drawing.Point(506, 94)
        Me.TbxFEB_PAMT.Name = "TbxFEB_PAMT"
        Me.TbxFEB_PAMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxFEB_PAMT.Properties.Appearance.Options.UseFont = True
        Me.TbxFEB_PAMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxFEB_PAMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxFEB_PAMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxFEB_PAMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxFEB_PAMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxFEB_PAMT.Properties.Mask.EditMask = "n"
        Me.TbxFEB_PAMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxFEB_PAMT.Size = New System.Drawing.Size(111, 22)
        Me.TbxFEB_PAMT.TabIndex = 6
        '
        'TbxJAN_PAMT
        '
        Me.TbxJAN_PAMT.EditValue = ""
        Me.TbxJAN_PAMT.EnterMoveNextControl = True
        Me.TbxJAN_PAMT.Location = New System.Drawing.Point(506, 71)
        Me.TbxJAN_PAMT.Name = "TbxJAN_PAMT"
        Me.TbxJAN_PAMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxJAN_PAMT.Properties.Appearance.Options.UseFont = True
        Me.TbxJAN_PAMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxJAN_PAMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxJAN_PAMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxJAN_PAMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxJAN_PAMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxJAN_PAMT.Properties.Mask.EditMask = "n"
        Me.TbxJAN_PAMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxJAN_PAMT.Size = New System.Drawing.Size(111, 22)
        Me.TbxJAN_PAMT.TabIndex = 2
        '
        'TbxDEC_BAMT
        '
        Me.TbxDEC_BAMT.EditValue = ""
        Me.TbxDEC_BAMT.EnterMoveNextControl = True
        Me.TbxDEC_BAMT.Location = New System.Drawing.Point(266, 324)
        Me.TbxDEC_BAMT.Name = "TbxDEC_BAMT"
        Me.TbxDEC_BAMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxDEC_BAMT.Properties.Appearance.Options.UseFont = True
        Me.TbxDEC_BAMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxDEC_BAMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxDEC_BAMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxDEC_BAMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxDEC_BAMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxDEC_BAMT.Properties.Mask.EditMask = "n"
        Me.TbxDEC_BAMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxDEC_BAMT.Size = New System.Drawing.Size(111, 22)
        Me.TbxDEC_BAMT.TabIndex = 44
        '
        'TbxNOV_BAMT
        '
        Me.TbxNOV_BAMT.EditValue = ""
        Me.TbxNOV_BAMT.EnterMoveNextControl = True
        Me.TbxNOV_BAMT.Location = New System.Drawing.Point(266, 301)
        Me.TbxNOV_BAMT.Name = "TbxNOV_BAMT"
        Me.TbxNOV_BAMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxNOV_BAMT.Properties.Appearance.Options.UseFont = True
        Me.TbxNOV_BAMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxNOV_BAMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxNOV_BAMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxNOV_BAMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxNOV_BAMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxNOV_BAMT.Properties.Mask.EditMask = "n"
        Me.TbxNOV_BAMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxNOV_BAMT.Size = New System.Drawing.Size(111, 22)
        Me.TbxNOV_BAMT.TabIndex = 40
        '
        'TbxOCT_BAMT
        '
        Me.TbxOCT_BAMT.EditValue = ""
        Me.TbxOCT_BAMT.EnterMoveNextControl = True
        Me.TbxOCT_BAMT.Location = New System.Drawing.Point(266, 278)
        Me.TbxOCT_BAMT.Name = "TbxOCT_BAMT"
        Me.TbxOCT_BAMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxOCT_BAMT.Properties.Appearance.Options.UseFont = True
        Me.TbxOCT_BAMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxOCT_BAMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxOCT_BAMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxOCT_BAMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxOCT_BAMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxOCT_BAMT.Properties.Mask.EditMask = "n"
        Me.TbxOCT_BAMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxOCT_BAMT.Size = New System.Drawing.Size(111, 22)
        Me.TbxOCT_BAMT.TabIndex = 36
        '
        'TbxSEP_BAMT
        '
        Me.TbxSEP_BAMT.EditValue = ""
        Me.TbxSEP_BAMT.EnterMoveNextControl = True
        Me.TbxSEP_BAMT.Location = New System.Drawing.Point(266, 255)
        Me.TbxSEP_BAMT.Name = "TbxSEP_BAMT"
        Me.TbxSEP_BAMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxSEP_BAMT.Properties.Appearance.Options.UseFont = True
        Me.TbxSEP_BAMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxSEP_BAMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxSEP_BAMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxSEP_BAMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxSEP_BAMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxSEP_BAMT.Properties.Mask.EditMask = "n"
        Me.TbxSEP_BAMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxSEP_BAMT.Size = New System.Drawing.Size(111, 22)
        Me.TbxSEP_BAMT.TabIndex = 32
        '
        'TbxAUG_BAMT
        '
        Me.TbxAUG_BAMT.EditValue = ""
        Me.TbxAUG_BAMT.EnterMoveNextControl = True
        Me.TbxAUG_BAMT.Location = New System.Drawing.Point(266, 232)
        Me.TbxAUG_BAMT.Name = "TbxAUG_BAMT"
        Me.TbxAUG_BAMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxAUG_BAMT.Properties.Appearance.Options.UseFont = True
        Me.TbxAUG_BAMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxAUG_BAMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxAUG_BAMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxAUG_BAMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxAUG_BAMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxAUG_BAMT.Properties.Mask.EditMask = "n"
        Me.TbxAUG_BAMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxAUG_BAMT.Size = New System.Drawing.Size(111, 22)
        Me.TbxAUG_BAMT.TabIndex = 28
        '
        'TbxJUL_BAMT
        '
        Me.TbxJUL_BAMT.EditValue = ""
        Me.TbxJUL_BAMT.EnterMoveNextControl = True
        Me.TbxJUL_BAMT.Location = New System.Drawing.Point(266, 209)
        Me.TbxJUL_BAMT.Name = "TbxJUL_BAMT"
        Me.TbxJUL_BAMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxJUL_BAMT.Properties.Appearance.Options.UseFont = True
        Me.TbxJUL_BAMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxJUL_BAMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxJUL_BAMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxJUL_BAMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxJUL_BAMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxJUL_BAMT.Properties.Mask.EditMask = "n"
        Me.TbxJUL_BAMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxJUL_BAMT.Size = New System.Drawing.Size(111, 22)
        Me.TbxJUL_BAMT.TabIndex = 24
        '
        'TbxJUN_BAMT
        '
        Me.TbxJUN_BAMT.EditValue = ""
        Me.TbxJUN_BAMT.EnterMoveNextControl = True
        Me.TbxJUN_BAMT.Location = New System.Drawing.Point(266, 186)
        Me.TbxJUN_BAMT.Name = "TbxJUN_BAMT"
        Me.TbxJUN_BAMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxJUN_BAMT.Properties.Appearance.Options.UseFont = True
        Me.TbxJUN_BAMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxJUN_BAMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxJUN_BAMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxJUN_BAMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxJUN_BAMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxJUN_BAMT.Properties.Mask.EditMask = "n"
        Me.TbxJUN_BAMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxJUN_BAMT.Size = New System.Drawing.Size(111, 22)
        Me.TbxJUN_BAMT.TabIndex = 20
        '
        'TbxMAY_BAMT
        '
        Me.TbxMAY_BAMT.EditValue = ""
        Me.TbxMAY_BAMT.EnterMoveNextControl = True
        Me.TbxMAY_BAMT.Location = New System.Drawing.Point(266, 163)
        Me.TbxMAY_BAMT.Name = "TbxMAY_BAMT"
        Me.TbxMAY_BAMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxMAY_BAMT.Properties.Appearance.Options.UseFont = True
        Me.TbxMAY_BAMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxMAY_BAMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxMAY_BAMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxMAY_BAMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxMAY_BAMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxMAY_BAMT.Properties.Mask.EditMask = "n"
        Me.TbxMAY_BAMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxMAY_BAMT.Size = New System.Drawing.Size(111, 22)
        Me.TbxMAY_BAMT.TabIndex = 16
        '
        'TbxAPR_BAMT
        '
        Me.TbxAPR_BAMT.EditValue = ""
        Me.TbxAPR_BAMT.EnterMoveNextControl = True
        Me.TbxAPR_BAMT.Location = New System.Drawing.Point(266, 140)
        Me.TbxAPR_BAMT.Name = "TbxAPR_BAMT"
        Me.TbxAPR_BAMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxAPR_BAMT.Properties.Appearance.Options.UseFont = True
        Me.TbxAPR_BAMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxAPR_BAMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxAPR_BAMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxAPR_BAMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxAPR_BAMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxAPR_BAMT.Properties.Mask.EditMask = "n"
        Me.TbxAPR_BAMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxAPR_BAMT.Size = New System.Drawing.Size(111, 22)
        Me.TbxAPR_BAMT.TabIndex = 12
        '
        'TbxMAR_BAMT
        '
        Me.TbxMAR_BAMT.EditValue = ""
        Me.TbxMAR_BAMT.EnterMoveNextControl = True
        Me.TbxMAR_BAMT.Location = New System.Drawing.Point(266, 117)
        Me.TbxMAR_BAMT.Name = "TbxMAR_BAMT"
        Me.TbxMAR_BAMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxMAR_BAMT.Properties.Appearance.Options.UseFont = True
        Me.TbxMAR_BAMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxMAR_BAMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxMAR_BAMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxMAR_BAMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxMAR_BAMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxMAR_BAMT.Properties.Mask.EditMask = "n"
        Me.TbxMAR_BAMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxMAR_BAMT.Size = New System.Drawing.Size(111, 22)
        Me.TbxMAR_BAMT.TabIndex = 8
        '
        'TbxFEB_BAMT
        '
        Me.TbxFEB_BAMT.EditValue = ""
        Me.TbxFEB_BAMT.EnterMoveNextControl = True
        Me.TbxFEB_BAMT.Location = New System.Drawing.Point(266, 94)
        Me.TbxFEB_BAMT.Name = "TbxFEB_BAMT"
        Me.TbxFEB_BAMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxFEB_BAMT.Properties.Appearance.Options.UseFont = True
        Me.TbxFEB_BAMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxFEB_BAMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxFEB_BAMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxFEB_BAMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxFEB_BAMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxFEB_BAMT.Properties.Mask.EditMask = "n"
        Me.TbxFEB_BAMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxFEB_BAMT.Size = New System.Drawing.Size(111, 22)
        Me.TbxFEB_BAMT.TabIndex = 4
        '
        'TbxJAN_BAMT
        '
        Me.TbxJAN_BAMT.EditValue = ""
        Me.TbxJAN_BAMT.EnterMoveNextControl = True
        Me.TbxJAN_BAMT.Location = New System.Drawing.Point(266, 71)
        Me.TbxJAN_BAMT.Name = "TbxJAN_BAMT"
        Me.TbxJAN_BAMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxJAN_BAMT.Properties.Appearance.Options.UseFont = True
        Me.TbxJAN_BAMT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxJAN_BAMT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxJAN_BAMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxJAN_BAMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxJAN_BAMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxJAN_BAMT.Properties.Mask.EditMask = "n"
        Me.TbxJAN_BAMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxJAN_BAMT.Size = New System.Drawing.Size(111, 22)
        Me.TbxJAN_BAMT.TabIndex = 0
        '
        'TextEdit5
        '
        Me.TextEdit5.EditValue = "ยอดคงเหลือ"
        Me.TextEdit5.Location = New System.Drawing.Point(623, 48)
        Me.TextEdit5.Name = "TextEdit5"
        Me.TextEdit5.Properties.Appearance.BackColor = System.Drawing.Color.LightSteelBlue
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
        Me.TextEdit5.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TextEdit5.Properties.ReadOnly = True
        Me.TextEdit5.Size = New System.Drawing.Size(117, 22)
        Me.TextEdit5.TabIndex = 150
        '
        'TextEdit18
        '
        Me.TextEdit18.EditValue = "เพิ่มหนี้" & ChrW(160) & "ลดหนี้"
        Me.TextEdit18.Location = New System.Drawing.Point(383, 48)
        Me.TextEdit18.Name = "TextEdit18"
        Me.TextEdit18.Properties.Appearance.BackColor = System.Drawing.Color.LightSteelBlue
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
        Me.TextEdit18.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TextEdit18.Properties.ReadOnly = True
        Me.TextEdit18.Size = New System.Drawing.Size(117, 22)
        Me.TextEdit18.TabIndex = 150
        '
        'TextEdit4
        '
        Me.TextEdit4.EditValue = "ยอดชำระหนี้"
        Me.TextEdit4.Location = New System.Drawing.Point(506, 48)
        Me.TextEdit4.Name = "TextEdit4"
        Me.TextEdit4.Properties.Appearance.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TextEdit4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit4.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit4.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit4.Properties.Appearance.Options.UseFont = True
        Me.TextEdit4.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit4.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit4.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit4.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver

    End Sub
End Class
