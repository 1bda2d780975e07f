<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UC_MY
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
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.tbxMonth = New DevExpress.XtraEditors.TextEdit
        Me.tbxYear = New DevExpress.XtraEditors.TextEdit
        CType(Me.tbxMonth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxYear.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(8, 6)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(44, 16)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "เดือน :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(8, 35)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(44, 16)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "ปี :"
        '
        'tbxMonth
        '
        Me.tbxMonth.Enabled = False
        Me.tbxMonth.Location = New System.Drawing.Point(58, 3)
        Me.tbxMonth.Name = "tbxMonth"
        Me.tbxMonth.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxMonth.Properties.Appearance.Options.UseFont = True
        Me.tbxMonth.Size = New System.Drawing.Size(68, 24)
        Me.tbxMonth.TabIndex = 1
        '
        'tbxYear
        '
        Me.tbxYear.Enabled = False
        Me.tbxYear.Location = New System.Drawing.Point(58, 32)
        Me.tbxYear.Name = "tbxYear"
        Me.tbxYear.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxYear.Properties.Appearance.Options.UseFont = True
        Me.tbxYear.Size = New System.Drawing.Size(68, 24)
        Me.tbxYear.TabIndex = 3
        '
        'UC_MY
        '
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.tbxMonth)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.tbxYear)
        Me.Name = "UC_MY"
        Me.Size = New System.Drawing.Size(130, 59)
        CType(Me.tbxMonth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxYear.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tbxMonth As DevExpress.XtraEditors.TextEdit
    Friend WithEvents tbxYear As DevExpress.XtraEditors.TextEdit

End Class
