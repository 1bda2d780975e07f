<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UC_CMB_MONTH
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
        Me.cmbMonth = New DevExpress.XtraEditors.ComboBoxEdit
        CType(Me.cmbMonth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmbMonth
        '
        Me.cmbMonth.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbMonth.Location = New System.Drawing.Point(0, 0)
        Me.cmbMonth.Name = "cmbMonth"
        Me.cmbMonth.Properties.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.cmbMonth.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbMonth.Size = New System.Drawing.Size(95, 23)
        Me.cmbMonth.TabIndex = 0
        '
        'UC_CMB_MONTH
        '
        Me.Controls.Add(Me.cmbMonth)
        Me.Name = "UC_CMB_MONTH"
        Me.Size = New System.Drawing.Size(95, 23)
        CType(Me.cmbMonth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmbMonth As DevExpress.XtraEditors.ComboBoxEdit

End Class
