<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportViewer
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
        Me.PnlParameter = New DevExpress.XtraEditors.PanelControl()
        Me.LblParameterList = New DevExpress.XtraEditors.LabelControl()
        Me.BtnView = New DevExpress.XtraEditors.SimpleButton()
        Me.ReportViewerMini1 = New EVREREX.ReportViewerMini()
        CType(Me.PnlParameter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlParameter.SuspendLayout()
        Me.SuspendLayout()
        '
        'PnlParameter
        '
        Me.PnlParameter.Controls.Add(Me.LblParameterList)
        Me.PnlParameter.Controls.Add(Me.BtnView)
        Me.PnlParameter.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnlParameter.Location = New System.Drawing.Point(0, 0)
        Me.PnlParameter.Name = "PnlParameter"
        Me.PnlParameter.Size = New System.Drawing.Size(1006, 76)
        Me.PnlParameter.TabIndex = 0
        '
        'LblParameterList
        '
        Me.LblParameterList.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LblParameterList.Appearance.Options.UseFont = True
        Me.LblParameterList.Location = New System.Drawing.Point(10, 8)
        Me.LblParameterList.Name = "LblParameterList"
        Me.LblParameterList.Size = New System.Drawing.Size(300, 16)
        Me.LblParameterList.TabIndex = 0
        Me.LblParameterList.Text = My.Resources.Resources.ReportParameterList
        '
        'BtnView
        '
        Me.BtnView.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnView.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BtnView.Appearance.Options.UseFont = True
        Me.BtnView.Location = New System.Drawing.Point(883, 8)
        Me.BtnView.Name = "BtnView"
        Me.BtnView.Size = New System.Drawing.Size(113, 42)
        Me.BtnView.TabIndex = 100
        Me.BtnView.Text = "View"
        '
        'ReportViewerMini1
        '
        Me.ReportViewerMini1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewerMini1.Location = New System.Drawing.Point(0, 76)
        Me.ReportViewerMini1.Name = "ReportViewerMini1"
        Me.ReportViewerMini1.Size = New System.Drawing.Size(1006, 549)
        Me.ReportViewerMini1.TabIndex = 1
        '
        'ReportViewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ReportViewerMini1)
        Me.Controls.Add(Me.PnlParameter)
        Me.Name = "ReportViewer"
        Me.Size = New System.Drawing.Size(1006, 625)
        CType(Me.PnlParameter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlParameter.ResumeLayout(False)
        Me.PnlParameter.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PnlParameter As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LblParameterList As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BtnView As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ReportViewerMini1 As EVREREX.ReportViewerMini
End Class
