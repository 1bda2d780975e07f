<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PSD00
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lblScreenName = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.TbxYear = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.DataSet1 = New System.Data.DataSet
        Me.DataTable1 = New System.Data.DataTable
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.DataColumn1 = New System.Data.DataColumn
        Me.DataColumn2 = New System.Data.DataColumn
        Me.DataColumn3 = New System.Data.DataColumn
        Me.DataColumn4 = New System.Data.DataColumn
        Me.DataColumn5 = New System.Data.DataColumn
        Me.colMONTH = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLOCK_FLAG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSTORE_LOCK_FLAG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colUSER_ID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colUPDATE_TIME = New DevExpress.XtraGrid.Columns.GridColumn
        Me.btnSAVE = New DevExpress.XtraEditors.SimpleButton
        Me.btnCLEAR = New DevExpress.XtraEditors.SimpleButton
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxYear.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.header_bg
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.lblScreenName)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(764, 70)
        Me.Panel1.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = My.Resources.header_logo
        Me.PictureBox1.Location = New System.Drawing.Point(694, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'lblScreenName
        '
        Me.lblScreenName.Appearance.Font = New System.Drawing.Font("Browallia New", 24.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScreenName.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblScreenName.Appearance.Options.UseFont = True
        Me.lblScreenName.Appearance.Options.UseForeColor = True
        Me.lblScreenName.Location = New System.Drawing.Point(23, 16)
        Me.lblScreenName.Name = "lblScreenName"
        Me.lblScreenName.Size = New System.Drawing.Size(420, 41)
        Me.lblScreenName.TabIndex = 0
        Me.lblScreenName.Text = "PSD00   แฟ้มแก้ไขเดือนที่ LOCK แล้ว"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.TbxYear)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 76)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(411, 42)
        Me.PanelControl1.TabIndex = 1
        Me.PanelControl1.Text = "PanelControl1"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.Location = New System.Drawing.Point(66, 13)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(18, 16)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "ปี :"
        '
        'TbxYear
        '
        Me.TbxYear.Location = New System.Drawing.Point(90, 9)
        Me.TbxYear.Name = "TbxYear"
        Me.TbxYear.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxYear.Properties.Appearance.Options.UseFont = True
        Me.TbxYear.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxYear.Size = New System.Drawing.Size(87, 24)
        Me.TbxYear.TabIndex = 1
        Me.TbxYear.Properties.Mask.EditMask = "[0-9]{0,4}"
        Me.TbxYear.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(196, 15)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(201, 13)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "ติ๊กเดือนที่ต้องการ LOCK แล้วกด Save"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(12, 124)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(700, 377)
        Me.GridControl1.TabIndex = 2
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "MONTH"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "LOCK_FLAG"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "STORE_LOCK_FLAG"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "USER_ID"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "UPDATE_TIME"
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colMONTH, Me.colLOCK_FLAG, Me.colSTORE_LOCK_FLAG, Me.colUSER_ID, Me.colUPDATE_TIME})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowColumnMoving = False
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsCustomization.AllowSort = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'colMONTH
        '
        Me.colMONTH.Caption = "เดือน"
        Me.colMONTH.FieldName = "MONTH"
        Me.colMONTH.Name = "colMONTH"
        Me.colMONTH.OptionsColumn.AllowEdit = False
        Me.colMONTH.OptionsColumn.AllowFocus = False
        Me.colMONTH.Visible = True
        Me.colMONTH.VisibleIndex = 0
        '
        'colLOCK_FLAG
        '
        Me.colLOCK_FLAG.Caption = "LOCK งานซื้อ/เจ้าหนี้"
        Me.colLOCK_FLAG.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.colLOCK_FLAG.FieldName = "LOCK_FLAG"
        Me.colLOCK_FLAG.Name = "colLOCK_FLAG"
        Me.colLOCK_FLAG.Visible = True
        Me.colLOCK_FLAG.VisibleIndex = 1
        '
        'colSTORE_LOCK_FLAG
        '
        Me.colSTORE_LOCK_FLAG.Caption = "LOCK งานสโตร์"
        Me.colSTORE_LOCK_FLAG.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.colSTORE_LOCK_FLAG.FieldName = "STORE_LOCK_FLAG"
        Me.colSTORE_LOCK_FLAG.Name = "colSTORE_LOCK_FLAG"
        Me.colSTORE_LOCK_FLAG.Visible = True
        Me.colSTORE_LOCK_FLAG.VisibleIndex = 2
        '
        'colUSER_ID
        '
        Me.colUSER_ID.Caption = "โดย User ID"
        Me.colUSER_ID.FieldName = "USER_ID"
        Me.colUSER_ID.Name = "colUSER_ID"
        Me.colUSER_ID.OptionsColumn.AllowEdit = False
        Me.colUSER_ID.OptionsColumn.AllowFocus = False
        Me.colUSER_ID.Visible = True
        Me.colUSER_ID.VisibleIndex = 3
        '
        'colUPDATE_TIME
        '
        Me.colUPDATE_TIME.Caption = "Update Time"
        Me.colUPDATE_TIME.FieldName = "UPDATE_TIME"
        Me.colUPDATE_TIME.Name = "colUPDATE_TIME"
        Me.colUPDATE_TIME.OptionsColumn.AllowEdit = False
        Me.colUPDATE_TIME.OptionsColumn.AllowFocus = False
        Me.colUPDATE_TIME.Visible = True
        Me.colUPDATE_TIME.VisibleIndex = 4
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.RepositoryItemCheckEdit1.ValueChecked = "*"
        Me.RepositoryItemCheckEdit1.ValueUnchecked = Nothing
        '
        'btnSAVE
        '
        Me.btnSAVE.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnSAVE.Appearance.Options.UseFont = True
        Me.btnSAVE.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnSAVE.Image = My.Resources.diskette_32_Green
        Me.btnSAVE.Location = New System.Drawing.Point(446, 76)
        Me.btnSAVE.Name = "btnSAVE"
        Me.btnSAVE.Size = New System.Drawing.Size(130, 42)
        Me.btnSAVE.TabIndex = 3
        Me.btnSAVE.Text = "Save"
        '
        'btnCLEAR
        '
        Me.btnCLEAR.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnCLEAR.Appearance.Options.UseFont = True
        Me.btnCLEAR.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnCLEAR.Image = My.Resources.refresh_32
        Me.btnCLEAR.Location = New System.Drawing.Point(582, 76)
        Me.btnCLEAR.Name = "btnCLEAR"
        Me.btnCLEAR.Size = New System.Drawing.Size(130, 42)
        Me.btnCLEAR.TabIndex = 4
        Me.btnCLEAR.Text = "Clear"
        '
        'PSD00
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(764, 513)
        Me.Controls.Add(Me.btnCLEAR)
        Me.Controls.Add(Me.btnSAVE)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "PSD00"
        Me.Text = "PSD00 Processing Lock - Unlock (แฟ้มแก้ไขเดือนที่ LOCK แล้ว)"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxYear.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblScreenName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxYear As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DataSet1 As System.Data.DataSet
    Friend WithEvents DataTable1 As System.Data.DataTable
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents DataColumn3 As System.Data.DataColumn
    Friend WithEvents DataColumn4 As System.Data.DataColumn
    Friend WithEvents DataColumn5 As System.Data.DataColumn
    Friend WithEvents colMONTH As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLOCK_FLAG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSTORE_LOCK_FLAG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUSER_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUPDATE_TIME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnSAVE As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCLEAR As DevExpress.XtraEditors.SimpleButton
End Class
