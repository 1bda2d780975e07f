<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class APD02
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
        Me.btnCLEAR = New DevExpress.XtraEditors.SimpleButton
        Me.TbxPayType = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btnSearch = New DevExpress.XtraEditors.SimpleButton
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lblScreenName = New DevExpress.XtraEditors.LabelControl
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.DataSet1 = New System.Data.DataSet
        Me.DataTable1 = New System.Data.DataTable
        Me.DataColumn1 = New System.Data.DataColumn
        Me.DataColumn2 = New System.Data.DataColumn
        Me.DataColumn3 = New System.Data.DataColumn
        Me.DataColumn4 = New System.Data.DataColumn
        Me.DataColumn5 = New System.Data.DataColumn
        Me.DataColumn6 = New System.Data.DataColumn
        Me.DataColumn7 = New System.Data.DataColumn
        Me.DataColumn8 = New System.Data.DataColumn
        Me.DataColumn9 = New System.Data.DataColumn
        Me.DataColumn10 = New System.Data.DataColumn
        Me.DataColumn11 = New System.Data.DataColumn
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colPAY_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPAY_ITEM = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPAY_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colACTYPE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPS_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVCODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colOLD_TYPE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colOLD_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colUSER_ID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colUPDATE_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        CType(Me.TbxPayType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCLEAR
        '
        Me.btnCLEAR.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnCLEAR.Appearance.Options.UseFont = True
        Me.btnCLEAR.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnCLEAR.Image = My.Resources.Resources.refresh_32
        Me.btnCLEAR.Location = New System.Drawing.Point(583, 12)
        Me.btnCLEAR.Name = "btnCLEAR"
        Me.btnCLEAR.Size = New System.Drawing.Size(86, 42)
        Me.btnCLEAR.TabIndex = 1
        Me.btnCLEAR.Text = "Clear"
        '
        'TbxPayType
        '
        Me.TbxPayType.Location = New System.Drawing.Point(367, 26)
        Me.TbxPayType.Name = "TbxPayType"
        Me.TbxPayType.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxPayType.Properties.Appearance.Options.UseFont = True
        Me.TbxPayType.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxPayType.Size = New System.Drawing.Size(118, 24)
        Me.TbxPayType.TabIndex = 0
        Me.TbxPayType.Visible = False
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.Location = New System.Drawing.Point(427, 31)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(68, 16)
        Me.LabelControl1.TabIndex = 12
        Me.LabelControl1.Text = "Pay Type :"
        Me.LabelControl1.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.header_bg
        Me.Panel1.Controls.Add(Me.btnCLEAR)
        Me.Panel1.Controls.Add(Me.btnSearch)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.TbxPayType)
        Me.Panel1.Controls.Add(Me.lblScreenName)
        Me.Panel1.Controls.Add(Me.LabelControl1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(745, 70)
        Me.Panel1.TabIndex = 0
        '
        'btnSearch
        '
        Me.btnSearch.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnSearch.Appearance.Options.UseFont = True
        Me.btnSearch.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnSearch.Image = My.Resources.Resources.Magnifier2
        Me.btnSearch.Location = New System.Drawing.Point(492, 12)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(85, 42)
        Me.btnSearch.TabIndex = 3
        Me.btnSearch.Text = "Search"
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = My.Resources.Resources.header_logo
        Me.PictureBox1.Location = New System.Drawing.Point(675, 0)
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
        Me.lblScreenName.Size = New System.Drawing.Size(329, 41)
        Me.lblScreenName.TabIndex = 0
        Me.lblScreenName.Text = "APD02  แฟ้มเก็บรายการชำระหนี้"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(12, 76)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(721, 263)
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
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "PAY_TYPE"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "PAY_NO"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "PAY_ITEM"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "PAY_DATE"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "ACTYPE"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "PS_NO"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "VCODE"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "OLD_TYPE"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "OLD_NO"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "USER_ID"
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "UPDATE_DATE"
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPAY_NO, Me.colPAY_ITEM, Me.colPAY_DATE, Me.colACTYPE, Me.colPS_NO, Me.colVCODE, Me.colOLD_TYPE, Me.colOLD_NO, Me.colUSER_ID, Me.colUPDATE_DATE})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'colPAY_NO
        '
        Me.colPAY_NO.Caption = "PAY_NO"
        Me.colPAY_NO.FieldName = "PAY_NO"
        Me.colPAY_NO.Name = "colPAY_NO"
        Me.colPAY_NO.Visible = True
        Me.colPAY_NO.VisibleIndex = 0
        Me.colPAY_NO.Width = 78
        '
        'colPAY_ITEM
        '
        Me.colPAY_ITEM.Caption = "PAY_ITEM"
        Me.colPAY_ITEM.FieldName = "PAY_ITEM"
        Me.colPAY_ITEM.Name = "colPAY_ITEM"
        Me.colPAY_ITEM.Visible = True
        Me.colPAY_ITEM.VisibleIndex = 1
        Me.colPAY_ITEM.Width = 91
        '
        'colPAY_DATE
        '
        Me.colPAY_DATE.Caption = "PAY_DATE"
        Me.colPAY_DATE.FieldName = "PAY_DATE"
        Me.colPAY_DATE.Name = "colPAY_DATE"
        Me.colPAY_DATE.Visible = True
        Me.colPAY_DATE.VisibleIndex = 2
        Me.colPAY_DATE.Width = 85
        '
        'colACTYPE
        '
        Me.colACTYPE.Caption = "ACTYPE"
        Me.colACTYPE.FieldName = "ACTYPE"
        Me.colACTYPE.Name = "colACTYPE"
        Me.colACTYPE.Visible = True
        Me.colACTYPE.VisibleIndex = 3
        '
        'colPS_NO
        '
        Me.colPS_NO.Caption = "PS_NO"
        Me.colPS_NO.FieldName = "PS_NO"
        Me.colPS_NO.Name = "colPS_NO"
        Me.colPS_NO.Visible = True
        Me.colPS_NO.VisibleIndex = 4
        '
        'colVCODE
        '
        Me.colVCODE.Caption = "VCODE"
        Me.colVCODE.FieldName = "VCODE"
        Me.colVCODE.Name = "colVCODE"
        Me.colVCODE.Visible = True
        Me.colVCODE.VisibleIndex = 5
        '
        'colOLD_TYPE
        '
        Me.colOLD_TYPE.Caption = "OLD_TYPE"
        Me.colOLD_TYPE.FieldName = "OLD_TYPE"
        Me.colOLD_TYPE.Name = "colOLD_TYPE"
        Me.colOLD_TYPE.Visible = True
        Me.colOLD_TYPE.VisibleIndex = 6
        Me.colOLD_TYPE.Width = 82
        '
        'colOLD_NO
        '
        Me.colOLD_NO.Caption = "OLD_NO"
        Me.colOLD_NO.FieldName = "OLD_NO"
        Me.colOLD_NO.Name = "colOLD_NO"
        Me.colOLD_NO.Visible = True
        Me.colOLD_NO.VisibleIndex = 7
        '
        'colUSER_ID
        '
        Me.colUSER_ID.Caption = "USER_ID"
        Me.colUSER_ID.FieldName = "USER_ID"
        Me.colUSER_ID.Name = "colUSER_ID"
        Me.colUSER_ID.Visible = True
        Me.colUSER_ID.VisibleIndex = 8
        '
        'colUPDATE_DATE
        '
        Me.colUPDATE_DATE.Caption = "UPDATE_DATE"
        Me.colUPDATE_DATE.FieldName = "UPDATE_DATE"
        Me.colUPDATE_DATE.Name = "colUPDATE_DATE"
        Me.colUPDATE_DATE.Visible = True
        Me.colUPDATE_DATE.VisibleIndex = 9
        Me.colUPDATE_DATE.Width = 104
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        '
        'APD02
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(745, 351)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "APD02"
        Me.Text = "APD02"
        CType(Me.TbxPayType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TbxPayType As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblScreenName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnCLEAR As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents DataSet1 As System.Data.DataSet
    Friend WithEvents DataTable1 As System.Data.DataTable
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents DataColumn3 As System.Data.DataColumn
    Friend WithEvents DataColumn4 As System.Data.DataColumn
    Friend WithEvents DataColumn5 As System.Data.DataColumn
    Friend WithEvents DataColumn6 As System.Data.DataColumn
    Friend WithEvents DataColumn7 As System.Data.DataColumn
    Friend WithEvents DataColumn8 As System.Data.DataColumn
    Friend WithEvents DataColumn9 As System.Data.DataColumn
    Friend WithEvents DataColumn10 As System.Data.DataColumn
    Friend WithEvents DataColumn11 As System.Data.DataColumn
    Friend WithEvents colPAY_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPAY_ITEM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPAY_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colACTYPE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPS_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVCODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOLD_TYPE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOLD_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUSER_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUPDATE_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnSearch As DevExpress.XtraEditors.SimpleButton
End Class
