<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PSD05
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
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.btnCLEAR = New DevExpress.XtraEditors.SimpleButton
        Me.TbxACTYPE = New DevExpress.XtraEditors.TextEdit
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
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colPS_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPS_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPOST_TYPE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colREF_TYPE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colREF_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colREF_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colUSER_ID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colUPDATE_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResChk = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.btnSearch = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl
        Me.TbxPS_NO = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lblScreenName = New DevExpress.XtraEditors.LabelControl
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.TbxACTYPE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResChk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPS_NO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.btnCLEAR)
        Me.GroupControl2.Controls.Add(Me.TbxACTYPE)
        Me.GroupControl2.Controls.Add(Me.GridControl1)
        Me.GroupControl2.Controls.Add(Me.btnSearch)
        Me.GroupControl2.Controls.Add(Me.LabelControl22)
        Me.GroupControl2.Controls.Add(Me.LabelControl21)
        Me.GroupControl2.Controls.Add(Me.TbxPS_NO)
        Me.GroupControl2.Controls.Add(Me.LabelControl2)
        Me.GroupControl2.Location = New System.Drawing.Point(12, 76)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.ShowCaption = False
        Me.GroupControl2.Size = New System.Drawing.Size(836, 457)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "GroupControl2"
        '
        'btnCLEAR
        '
        Me.btnCLEAR.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnCLEAR.Appearance.Options.UseFont = True
        Me.btnCLEAR.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnCLEAR.Image = Global.EVREREX.My.Resources.Resources.refresh_32
        Me.btnCLEAR.Location = New System.Drawing.Point(359, 40)
        Me.btnCLEAR.Name = "btnCLEAR"
        Me.btnCLEAR.Size = New System.Drawing.Size(83, 32)
        Me.btnCLEAR.TabIndex = 3
        Me.btnCLEAR.Text = "Clear"
        '
        'TbxACTYPE
        '
        Me.TbxACTYPE.EnterMoveNextControl = True
        Me.TbxACTYPE.Location = New System.Drawing.Point(111, 8)
        Me.TbxACTYPE.Name = "TbxACTYPE"
        Me.TbxACTYPE.Properties.Appearance.BackColor = System.Drawing.Color.Honeydew
        Me.TbxACTYPE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxACTYPE.Properties.Appearance.Options.UseBackColor = True
        Me.TbxACTYPE.Properties.Appearance.Options.UseFont = True
        Me.TbxACTYPE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxACTYPE.Properties.Mask.EditMask = "0|1|3|5|8"
        Me.TbxACTYPE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxACTYPE.Size = New System.Drawing.Size(41, 24)
        Me.TbxACTYPE.TabIndex = 0
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(5, 78)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ResChk})
        Me.GridControl1.Size = New System.Drawing.Size(826, 374)
        Me.GridControl1.TabIndex = 4
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "ACTYPE"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "PS_NO"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "PS_DATE"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "POST_TYPE"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "REF_TYPE"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "REF_NO"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "REF_DATE"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "USER_ID"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "UPDATE_DATE"
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPS_NO, Me.colPS_DATE, Me.colPOST_TYPE, Me.colREF_TYPE, Me.colREF_NO, Me.colREF_DATE, Me.colUSER_ID, Me.colUPDATE_DATE})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsCustomization.AllowColumnMoving = False
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'colPS_NO
        '
        Me.colPS_NO.Caption = "PS_NO"
        Me.colPS_NO.FieldName = "PS_NO"
        Me.colPS_NO.Name = "colPS_NO"
        Me.colPS_NO.Visible = True
        Me.colPS_NO.VisibleIndex = 0
        Me.colPS_NO.Width = 99
        '
        'colPS_DATE
        '
        Me.colPS_DATE.Caption = "PS_DATE"
        Me.colPS_DATE.FieldName = "PS_DATE"
        Me.colPS_DATE.Name = "colPS_DATE"
        Me.colPS_DATE.Visible = True
        Me.colPS_DATE.VisibleIndex = 1
        Me.colPS_DATE.Width = 99
        '
        'colPOST_TYPE
        '
        Me.colPOST_TYPE.Caption = "POST_TYPE"
        Me.colPOST_TYPE.FieldName = "POST_TYPE"
        Me.colPOST_TYPE.Name = "colPOST_TYPE"
        Me.colPOST_TYPE.Visible = True
        Me.colPOST_TYPE.VisibleIndex = 2
        Me.colPOST_TYPE.Width = 99
        '
        'colREF_TYPE
        '
        Me.colREF_TYPE.Caption = "REF_TYPE"
        Me.colREF_TYPE.FieldName = "REF_TYPE"
        Me.colREF_TYPE.Name = "colREF_TYPE"
        Me.colREF_TYPE.Visible = True
        Me.colREF_TYPE.VisibleIndex = 3
        Me.colREF_TYPE.Width = 99
        '
        'colREF_NO
        '
        Me.colREF_NO.Caption = "REF_NO"
        Me.colREF_NO.FieldName = "REF_NO"
        Me.colREF_NO.Name = "colREF_NO"
        Me.colREF_NO.Visible = True
        Me.colREF_NO.VisibleIndex = 4
        Me.colREF_NO.Width = 99
        '
        'colREF_DATE
        '
        Me.colREF_DATE.Caption = "REF_DATE"
        Me.colREF_DATE.FieldName = "REF_DATE"
        Me.colREF_DATE.Name = "colREF_DATE"
        Me.colREF_DATE.Visible = True
        Me.colREF_DATE.VisibleIndex = 5
        Me.colREF_DATE.Width = 97
        '
        'colUSER_ID
        '
        Me.colUSER_ID.Caption = "USER_ID"
        Me.colUSER_ID.FieldName = "USER_ID"
        Me.colUSER_ID.Name = "colUSER_ID"
        Me.colUSER_ID.Visible = True
        Me.colUSER_ID.VisibleIndex = 6
        Me.colUSER_ID.Width = 73
        '
        'colUPDATE_DATE
        '
        Me.colUPDATE_DATE.Caption = "UPDATE_DATE"
        Me.colUPDATE_DATE.FieldName = "UPDATE_DATE"
        Me.colUPDATE_DATE.Name = "colUPDATE_DATE"
        Me.colUPDATE_DATE.Visible = True
        Me.colUPDATE_DATE.VisibleIndex = 7
        Me.colUPDATE_DATE.Width = 133
        '
        'ResChk
        '
        Me.ResChk.AutoHeight = False
        Me.ResChk.Name = "ResChk"
        Me.ResChk.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.ResChk.ValueChecked = "*"
        Me.ResChk.ValueUnchecked = Nothing
        '
        'btnSearch
        '
        Me.btnSearch.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnSearch.Appearance.Options.UseFont = True
        Me.btnSearch.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnSearch.Image = Global.EVREREX.My.Resources.Resources.Magnifier2
        Me.btnSearch.Location = New System.Drawing.Point(229, 40)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(111, 32)
        Me.btnSearch.TabIndex = 2
        Me.btnSearch.Text = "Search"
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl22.Appearance.ForeColor = System.Drawing.Color.DarkRed
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Appearance.Options.UseForeColor = True
        Me.LabelControl22.Appearance.Options.UseTextOptions = True
        Me.LabelControl22.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl22.Location = New System.Drawing.Point(165, 13)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(299, 16)
        Me.LabelControl22.TabIndex = 129
        Me.LabelControl22.Text = "(0=INV,1=ลดหนี้,3=เพิ่มหนี้,5=ปรับปรุง,8=ชำระ)"
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Appearance.Options.UseTextOptions = True
        Me.LabelControl21.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl21.Location = New System.Drawing.Point(47, 14)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(58, 16)
        Me.LabelControl21.TabIndex = 127
        Me.LabelControl21.Text = "ACTYPE :"
        '
        'TbxPS_NO
        '
        Me.TbxPS_NO.EnterMoveNextControl = True
        Me.TbxPS_NO.Location = New System.Drawing.Point(111, 41)
        Me.TbxPS_NO.Name = "TbxPS_NO"
        Me.TbxPS_NO.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxPS_NO.Properties.Appearance.Options.UseFont = True
        Me.TbxPS_NO.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxPS_NO.Size = New System.Drawing.Size(112, 24)
        Me.TbxPS_NO.TabIndex = 1
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.Location = New System.Drawing.Point(59, 46)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(46, 16)
        Me.LabelControl2.TabIndex = 124
        Me.LabelControl2.Text = "PS NO :"
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = Global.EVREREX.My.Resources.Resources.header_bg
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.lblScreenName)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(860, 70)
        Me.Panel1.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = Global.EVREREX.My.Resources.Resources.header_logo
        Me.PictureBox1.Location = New System.Drawing.Point(790, 0)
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
        Me.lblScreenName.Size = New System.Drawing.Size(370, 41)
        Me.lblScreenName.TabIndex = 0
        Me.lblScreenName.Text = "PSD05  แฟ้มเก็บรายการปรับปรุงบัญชี"
        '
        'PSD05
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(860, 538)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "PSD05"
        Me.Text = "PSD05"
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.TbxACTYPE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResChk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPS_NO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblScreenName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxPS_NO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnCLEAR As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSearch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ResChk As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents TbxACTYPE As DevExpress.XtraEditors.TextEdit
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
    Friend WithEvents colPS_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPS_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPOST_TYPE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colREF_TYPE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colREF_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colREF_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUSER_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUPDATE_DATE As DevExpress.XtraGrid.Columns.GridColumn
End Class
