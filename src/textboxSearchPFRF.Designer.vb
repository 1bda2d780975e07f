<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class textboxSearchPFRF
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
        Me.components = New System.ComponentModel.Container
        Me.TbxKey = New DevExpress.XtraEditors.TextEdit
        Me.BtnList = New SearchButton
        Me.BtnPrev = New SearchButton
        Me.BtnNext = New SearchButton
        Me.BtnFirst = New SearchButton
        Me.BtnLast = New SearchButton
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.TbxKey.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TbxKey
        '
        Me.TbxKey.Location = New System.Drawing.Point(0, 0)
        Me.TbxKey.Name = "TbxKey"
        Me.TbxKey.Size = New System.Drawing.Size(62, 22)
        Me.TbxKey.TabIndex = 0
        '
        'BtnList
        '
        Me.BtnList.Glyph = SearchButton.Shape.List
        Me.BtnList.Name = "BtnList"
        Me.BtnList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BtnList, "ค้นหา (F4)")
        '
        'BtnPrev
        '
        Me.BtnPrev.Glyph = SearchButton.Shape.Previous
        Me.BtnPrev.Name = "BtnPrev"
        Me.BtnPrev.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BtnPrev, "ก่อนหน้า")
        '
        'BtnNext
        '
        Me.BtnNext.Glyph = SearchButton.Shape.Next
        Me.BtnNext.Name = "BtnNext"
        Me.BtnNext.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BtnNext, "ถัดไป")
        '
        'BtnFirst
        '
        Me.BtnFirst.Glyph = SearchButton.Shape.First
        Me.BtnFirst.Name = "BtnFirst"
        Me.BtnFirst.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BtnFirst, "รายการแรก")
        '
        'BtnLast
        '
        Me.BtnLast.Glyph = SearchButton.Shape.Last
        Me.BtnLast.Name = "BtnLast"
        Me.BtnLast.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BtnLast, "รายการสุดท้าย")
        '
        'textboxSearchPFRF
        '
        Me.Controls.Add(Me.TbxKey)
        Me.Controls.Add(Me.BtnList)
        Me.Controls.Add(Me.BtnPrev)
        Me.Controls.Add(Me.BtnNext)
        Me.Controls.Add(Me.BtnFirst)
        Me.Controls.Add(Me.BtnLast)
        Me.Name = "textboxSearchPFRF"
        Me.Size = New System.Drawing.Size(100, 22)
        CType(Me.TbxKey.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TbxKey As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BtnList As SearchButton
    Friend WithEvents BtnPrev As SearchButton
    Friend WithEvents BtnNext As SearchButton
    Friend WithEvents BtnFirst As SearchButton
    Friend WithEvents BtnLast As SearchButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

End Class
