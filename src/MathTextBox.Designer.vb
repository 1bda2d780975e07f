<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MathTextBox
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MathTextBox))
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Me.PopupContainerControl1 = New DevExpress.XtraEditors.PopupContainerControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxMathString = New DevExpress.XtraEditors.TextEdit()
        Me.TbxOutput = New DevExpress.XtraEditors.PopupContainerEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.PopupContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PopupContainerControl1.SuspendLayout()
        CType(Me.TbxMathString.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOutput.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PopupContainerControl1
        '
        Me.PopupContainerControl1.Controls.Add(Me.LabelControl2)
        Me.PopupContainerControl1.Controls.Add(Me.LabelControl5)
        Me.PopupContainerControl1.Controls.Add(Me.LabelControl4)
        Me.PopupContainerControl1.Controls.Add(Me.LabelControl3)
        Me.PopupContainerControl1.Controls.Add(Me.LabelControl6)
        Me.PopupContainerControl1.Controls.Add(Me.LabelControl1)
        Me.PopupContainerControl1.Controls.Add(Me.TbxMathString)
        Me.PopupContainerControl1.Location = New System.Drawing.Point(3, 29)
        Me.PopupContainerControl1.Name = "PopupContainerControl1"
        Me.PopupContainerControl1.Size = New System.Drawing.Size(328, 115)
        Me.PopupContainerControl1.TabIndex = 2
        Me.PopupContainerControl1.Text = "PopupContainerControl1"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(173, 29)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(72, 13)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "(1+2*(3/4))^2"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(12, 29)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(155, 13)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Insert Math Equation, Example :"
        '
        'TbxMathString
        '
        Me.TbxMathString.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TbxMathString.Location = New System.Drawing.Point(3, 3)
        Me.TbxMathString.Name = "TbxMathString"
        Me.TbxMathString.Size = New System.Drawing.Size(322, 20)
        Me.TbxMathString.TabIndex = 0
        '
        'TbxOutput
        '
        Me.TbxOutput.Dock = System.Windows.Forms.DockStyle.Top
        Me.TbxOutput.EnterMoveNextControl = True
        Me.TbxOutput.Location = New System.Drawing.Point(0, 0)
        Me.TbxOutput.Name = "TbxOutput"
        Me.TbxOutput.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxOutput.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxOutput.Properties.DisplayFormat.FormatString = "n2"
        Me.TbxOutput.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxOutput.Properties.Mask.EditMask = "n"
        Me.TbxOutput.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxOutput.Properties.PopupControl = Me.PopupContainerControl1
        Me.TbxOutput.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.TbxOutput.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.TbxOutput.Size = New System.Drawing.Size(334, 20)
        Me.TbxOutput.TabIndex = 3
        Me.TbxOutput.ToolTip = "Press F4 to use Math Evaluate"
        Me.TbxOutput.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(12, 48)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(143, 13)
        Me.LabelControl3.TabIndex = 1
        Me.LabelControl3.Text = "Press Enter to Update Output"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(12, 67)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(202, 13)
        Me.LabelControl4.TabIndex = 1
        Me.LabelControl4.Text = "Press F4 to Close and Use Current Output"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(12, 86)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(96, 13)
        Me.LabelControl5.TabIndex = 1
        Me.LabelControl5.Text = "Press ESC to Cancel"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.PaleVioletRed
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.Location = New System.Drawing.Point(262, 29)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(32, 13)
        ToolTipTitleItem1.Text = "Funtion"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = resources.GetString("ToolTipItem1.Text")
        ToolTipTitleItem2.LeftIndent = 6
        ToolTipTitleItem2.Text = "Example : (SQR(9)^3)+COS(0)*3+ABS(-10) = 40"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        SuperToolTip1.Items.Add(ToolTipTitleItem2)
        Me.LabelControl6.SuperTip = SuperToolTip1
        Me.LabelControl6.TabIndex = 1
        Me.LabelControl6.Text = "More.."
        '
        'MathTextBox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TbxOutput)
        Me.Controls.Add(Me.PopupContainerControl1)
        Me.Name = "MathTextBox"
        Me.Size = New System.Drawing.Size(334, 147)
        CType(Me.PopupContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopupContainerControl1.ResumeLayout(False)
        Me.PopupContainerControl1.PerformLayout()
        CType(Me.TbxMathString.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOutput.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PopupContainerControl1 As DevExpress.XtraEditors.PopupContainerControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxMathString As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxOutput As DevExpress.XtraEditors.PopupContainerEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl

End Class
