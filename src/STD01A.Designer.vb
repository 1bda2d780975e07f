Partial Class STD01A
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl
        Me.btnClearSearch = New DevExpress.XtraEditors.SimpleButton
        Me.btnSearch = New DevExpress.XtraEditors.SimpleButton
        Me.TextEdit7 = New DevExpress.XtraEditors.TextEdit
        Me.TbxPnameSearch = New DevExpress.XtraEditors.TextEdit
        Me.GridControl5 = New DevExpress.XtraGrid.GridControl
        Me.DataSet1 = New System.Data.DataSet
        Me.DataTable1 = New System.Data.DataTable
        Me.DataColumn1 = New System.Data.DataColumn
        Me.DataColumn2 = New System.Data.DataColumn
        Me.DataColumn6 = New System.Data.DataColumn
        Me.DataColumn7 = New System.Data.DataColumn
        Me.DataColumn8 = New System.Data.DataColumn
        Me.DataColumn9 = New System.Data.DataColumn
        Me.DataColumn3 = New System.Data.DataColumn
        Me.DataColumn4 = New System.Data.DataColumn
        Me.DataColumn5 = New System.Data.DataColumn
        Me.DataColumn10 = New System.Data.DataColumn
        Me.DataColumn41 = New System.Data.DataColumn
        Me.DataColumn44 = New System.Data.DataColumn
        Me.DataColumn45 = New System.Data.DataColumn
        Me.DataColumn46 = New System.Data.DataColumn
        Me.DataColumn47 = New System.Data.DataColumn
        Me.DataColumn56 = New System.Data.DataColumn
        Me.DataColumn57 = New System.Data.DataColumn
        Me.DataColumn58 = New System.Data.DataColumn
        Me.mainTable = New System.Data.DataTable
        Me.DataColumn11 = New System.Data.DataColumn
        Me.DataColumn12 = New System.Data.DataColumn
        Me.DataColumn13 = New System.Data.DataColumn
        Me.DataColumn14 = New System.Data.DataColumn
        Me.DataColumn15 = New System.Data.DataColumn
        Me.DataColumn16 = New System.Data.DataColumn
        Me.DataColumn17 = New System.Data.DataColumn
        Me.DataColumn18 = New System.Data.DataColumn
        Me.DataColumn19 = New System.Data.DataColumn
        Me.DataColumn20 = New System.Data.DataColumn
        Me.DataColumn21 = New System.Data.DataColumn
        Me.DataColumn22 = New System.Data.DataColumn
        Me.DataColumn23 = New System.Data.DataColumn
        Me.DataColumn24 = New System.Data.DataColumn
        Me.DataColumn25 = New System.Data.DataColumn
        Me.DataColumn26 = New System.Data.DataColumn
        Me.DataColumn27 = New System.Data.DataColumn
        Me.DataColumn28 = New System.Data.DataColumn
        Me.DataColumn29 = New System.Data.DataColumn
        Me.DataColumn30 = New System.Data.DataColumn
        Me.DataColumn42 = New System.Data.DataColumn
        Me.DataColumn48 = New System.Data.DataColumn
        Me.DataColumn49 = New System.Data.DataColumn
        Me.DataColumn50 = New System.Data.DataColumn
        Me.DataColumn51 = New System.Data.DataColumn
        Me.DataTable2 = New System.Data.DataTable
        Me.DataColumn31 = New System.Data.DataColumn
        Me.DataColumn32 = New System.Data.DataColumn
        Me.DataColumn33 = New System.Data.DataColumn
        Me.DataColumn34 = New System.Data.DataColumn
        Me.DataColumn35 = New System.Data.DataColumn
        Me.DataColumn36 = New System.Data.DataColumn
        Me.DataColumn37 = New System.Data.DataColumn
        Me.DataColumn38 = New System.Data.DataColumn
        Me.DataColumn39 = New System.Data.DataColumn
        Me.DataColumn40 = New System.Data.DataColumn
        Me.DataColumn43 = New System.Data.DataColumn
        Me.DataColumn52 = New System.Data.DataColumn
        Me.DataColumn53 = New System.Data.DataColumn
        Me.DataColumn54 = New System.Data.DataColumn
        Me.DataColumn55 = New System.Data.DataColumn
        Me.DataTable3 = New System.Data.DataTable
        Me.DataColumn59 = New System.Data.DataColumn
        Me.DataColumn60 = New System.Data.DataColumn
        Me.DataColumn61 = New System.Data.DataColumn
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colPCODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPNAME1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPNAME_ENG1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.TbxACODE = New textboxSearchPFRF
        Me.TbxPUNITEng = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl
        Me.TbxPSHELFEng = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl
        Me.CboPNAMEEng = New DevExpress.XtraEditors.ComboBoxEdit
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.TbxPCODE = New textboxSearchPFRF
        Me.lblPshelf = New DevExpress.XtraEditors.LabelControl
        Me.CboPNAME = New DevExpress.XtraEditors.ComboBoxEdit
        Me.TbxAssetCode = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl
        Me.TbxCancelDate = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl
        Me.TbxACName = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl
        Me.ChkCancelled = New DevExpress.XtraEditors.CheckEdit
        Me.TbxAName = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl
        Me.TbxREFERPRC = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.ChkEQUIPMENTFLAG = New DevExpress.XtraEditors.CheckEdit
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.TbxPUNIT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.TbxPSHELF = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.TbxGPCODE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl
        Me.CboGPNAMEEng = New DevExpress.XtraEditors.ComboBoxEdit
        Me.TextEdit6 = New DevExpress.XtraEditors.TextEdit
        Me.TbxGACODE = New textboxSearchPFRF
        Me.CboGPNAME = New DevExpress.XtraEditors.ComboBoxEdit
        Me.ChkGEQUIPMENTFLAG = New DevExpress.XtraEditors.CheckEdit
        Me.TextEdit5 = New DevExpress.XtraEditors.TextEdit
        Me.BtnClearTable = New DevExpress.XtraEditors.SimpleButton
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit3 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit4 = New DevExpress.XtraEditors.TextEdit
        Me.tbxGUnitEng = New DevExpress.XtraEditors.TextEdit
        Me.tbxGShelfEng = New DevExpress.XtraEditors.TextEdit
        Me.tbxGSizeEng = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit
        Me.TbxGAsset_code = New DevExpress.XtraEditors.TextEdit
        Me.BtnGUpdate = New DevExpress.XtraEditors.SimpleButton
        Me.btnGDelete = New DevExpress.XtraEditors.SimpleButton
        Me.btnGAdd = New DevExpress.XtraEditors.SimpleButton
        Me.chkGCancel = New DevExpress.XtraEditors.CheckEdit
        Me.TextEdit15 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit14 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit13 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit11 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit10 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit9 = New DevExpress.XtraEditors.TextEdit
        Me.tbxGCancelDate = New DevExpress.XtraEditors.TextEdit
        Me.tbxGPrice = New DevExpress.XtraEditors.TextEdit
        Me.tbxGUnit = New DevExpress.XtraEditors.TextEdit
        Me.tbxGShelf = New DevExpress.XtraEditors.TextEdit
        Me.tbxGSize = New DevExpress.XtraEditors.TextEdit
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colNO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPSize = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colShelf = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPUnit = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPRC = New DevExpress.XtraGrid.Columns.GridColumn
        Me.rpTbxCurrency = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colCancelFlag = New DevExpress.XtraGrid.Columns.GridColumn
        Me.chkDelete = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.colCanceldate = New DevExpress.XtraGrid.Columns.GridColumn
        Me.rpTbxDate = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colASSET_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPSIZE_ENG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPSHELF_ENG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPUNIT_ENG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colACODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colEQUIPMENT_FLAG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPNAME = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPNAME_ENG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.btnCANCEL = New DevExpress.XtraEditors.SimpleButton
        Me.btnCLEAR = New DevExpress.XtraEditors.SimpleButton
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.tbxUPDATEDATE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.tbxUSERID = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.btnSAVE = New DevExpress.XtraEditors.SimpleButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblScreenName = New DevExpress.XtraEditors.LabelControl
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.sqlconn = New System.Data.SqlClient.SqlConnection
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.TextEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPnameSearch.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mainTable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPUNITEng.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPSHELFEng.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboPNAMEEng.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboPNAME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAssetCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCancelDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxACName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkCancelled.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxREFERPRC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkEQUIPMENTFLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPUNIT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPSHELF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.TbxGPCODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboGPNAMEEng.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboGPNAME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkGEQUIPMENTFLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxGUnitEng.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxGShelfEng.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxGSizeEng.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxGAsset_code.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGCancel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit15.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit14.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxGCancelDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxGPrice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxGUnit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxGShelf.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxGSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rpTbxCurrency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rpTbxDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.tbxUPDATEDATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxUSERID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.SplitContainerControl1)
        Me.PanelControl1.Controls.Add(Me.btnCANCEL)
        Me.PanelControl1.Controls.Add(Me.btnCLEAR)
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Controls.Add(Me.btnSAVE)
        Me.PanelControl1.Controls.Add(Me.Panel1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(971, 645)
        Me.PanelControl1.TabIndex = 1
        Me.PanelControl1.Text = "PanelControl1"
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.SplitContainerControl1.Horizontal = False
        Me.SplitContainerControl1.Location = New System.Drawing.Point(5, 47)
        Me.SplitContainerControl1.MinimumSize = New System.Drawing.Size(863, 408)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GroupControl1)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.PanelControl2)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(961, 563)
        Me.SplitContainerControl1.SplitterPosition = 180
        Me.SplitContainerControl1.TabIndex = 1
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.GroupControl4)
        Me.GroupControl1.Controls.Add(Me.TbxACODE)
        Me.GroupControl1.Controls.Add(Me.TbxPUNITEng)
        Me.GroupControl1.Controls.Add(Me.LabelControl23)
        Me.GroupControl1.Controls.Add(Me.TbxPSHELFEng)
        Me.GroupControl1.Controls.Add(Me.LabelControl22)
        Me.GroupControl1.Controls.Add(Me.CboPNAMEEng)
        Me.GroupControl1.Controls.Add(Me.LabelControl10)
        Me.GroupControl1.Controls.Add(Me.TbxPCODE)
        Me.GroupControl1.Controls.Add(Me.lblPshelf)
        Me.GroupControl1.Controls.Add(Me.CboPNAME)
        Me.GroupControl1.Controls.Add(Me.TbxAssetCode)
        Me.GroupControl1.Controls.Add(Me.LabelControl21)
        Me.GroupControl1.Controls.Add(Me.TbxCancelDate)
        Me.GroupControl1.Controls.Add(Me.LabelControl20)
        Me.GroupControl1.Controls.Add(Me.LabelControl18)
        Me.GroupControl1.Controls.Add(Me.LabelControl17)
        Me.GroupControl1.Controls.Add(Me.LabelControl16)
        Me.GroupControl1.Controls.Add(Me.TbxACName)
        Me.GroupControl1.Controls.Add(Me.LabelControl15)
        Me.GroupControl1.Controls.Add(Me.ChkCancelled)
        Me.GroupControl1.Controls.Add(Me.TbxAName)
        Me.GroupControl1.Controls.Add(Me.LabelControl14)
        Me.GroupControl1.Controls.Add(Me.TbxREFERPRC)
        Me.GroupControl1.Controls.Add(Me.LabelControl12)
        Me.GroupControl1.Controls.Add(Me.ChkEQUIPMENTFLAG)
        Me.GroupControl1.Controls.Add(Me.LabelControl11)
        Me.GroupControl1.Controls.Add(Me.TbxPUNIT)
        Me.GroupControl1.Controls.Add(Me.LabelControl9)
        Me.GroupControl1.Controls.Add(Me.TbxPSHELF)
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(957, 176)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "GroupControl1"
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.btnClearSearch)
        Me.GroupControl4.Controls.Add(Me.btnSearch)
        Me.GroupControl4.Controls.Add(Me.TextEdit7)
        Me.GroupControl4.Controls.Add(Me.TbxPnameSearch)
        Me.GroupControl4.Controls.Add(Me.GridControl5)
        Me.GroupControl4.Location = New System.Drawing.Point(593, 3)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(363, 168)
        Me.GroupControl4.TabIndex = 32
        Me.GroupControl4.Text = "กรอกหารหัสสินค้า"
        '
        'btnClearSearch
        '
        Me.btnClearSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClearSearch.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnClearSearch.Appearance.Options.UseFont = True
        Me.btnClearSearch.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnClearSearch.Location = New System.Drawing.Point(310, 22)
        Me.btnClearSearch.Name = "btnClearSearch"
        Me.btnClearSearch.Size = New System.Drawing.Size(48, 21)
        Me.btnClearSearch.TabIndex = 3
        Me.btnClearSearch.Text = "Clear"
        '
        'btnSearch
        '
        Me.btnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnSearch.Appearance.Options.UseFont = True
        Me.btnSearch.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnSearch.Image = My.Resources.Resources.Magnifier2
        Me.btnSearch.Location = New System.Drawing.Point(232, 22)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(72, 21)
        Me.btnSearch.TabIndex = 2
        Me.btnSearch.Text = "Search"
        '
        'TextEdit7
        '
        Me.TextEdit7.EditValue = "ชื่อสินค้า"
        Me.TextEdit7.Enabled = False
        Me.TextEdit7.Location = New System.Drawing.Point(6, 23)
        Me.TextEdit7.Name = "TextEdit7"
        Me.TextEdit7.Properties.Appearance.BackColor = System.Drawing.Color.Silver
        Me.TextEdit7.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit7.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit7.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit7.Properties.Appearance.Options.UseFont = True
        Me.TextEdit7.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit7.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit7.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit7.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit7.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit7.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit7.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit7.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit7.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit7.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit7.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit7.Size = New System.Drawing.Size(71, 20)
        Me.TextEdit7.TabIndex = 0
        '
        'TbxPnameSearch
        '
        Me.TbxPnameSearch.EnterMoveNextControl = True
        Me.TbxPnameSearch.Location = New System.Drawing.Point(76, 23)
        Me.TbxPnameSearch.Name = "TbxPnameSearch"
        Me.TbxPnameSearch.Size = New System.Drawing.Size(150, 20)
        Me.TbxPnameSearch.TabIndex = 1
        '
        'GridControl5
        '
        Me.GridControl5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl5.DataMember = "Table3"
        Me.GridControl5.DataSource = Me.DataSet1
        '
        '
        '
        Me.GridControl5.EmbeddedNavigator.Name = ""
        Me.GridControl5.Location = New System.Drawing.Point(5, 47)
        Me.GridControl5.MainView = Me.GridView5
        Me.GridControl5.Name = "GridControl5"
        Me.GridControl5.Size = New System.Drawing.Size(353, 116)
        Me.GridControl5.TabIndex = 4
        Me.GridControl5.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView5})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1, Me.mainTable, Me.DataTable2, Me.DataTable3})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn10, Me.DataColumn41, Me.DataColumn44, Me.DataColumn45, Me.DataColumn46, Me.DataColumn47, Me.DataColumn56, Me.DataColumn57, Me.DataColumn58})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "PCODE"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "PSIZE"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "PSHELF"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "PUNIT"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "UNITTYPE"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "PRC"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "CANCELFLAG"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "CANCELDATE"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "USER_ID"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "NO"
        '
        'DataColumn41
        '
        Me.DataColumn41.ColumnName = "ASSET_CODE"
        '
        'DataColumn44
        '
        Me.DataColumn44.ColumnName = "PNAME_ENG"
        '
        'DataColumn45
        '
        Me.DataColumn45.ColumnName = "PSIZE_ENG"
        '
        'DataColumn46
        '
        Me.DataColumn46.ColumnName = "PSHELF_ENG"
        '
        'DataColumn47
        '
        Me.DataColumn47.ColumnName = "PUNIT_ENG"
        '
        'DataColumn56
        '
        Me.DataColumn56.ColumnName = "ACODE"
        '
        'DataColumn57
        '
        Me.DataColumn57.ColumnName = "EQUIPMENT_FLAG"
        '
        'DataColumn58
        '
        Me.DataColumn58.ColumnName = "PNAME"
        '
        'mainTable
        '
        Me.mainTable.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn20, Me.DataColumn21, Me.DataColumn22, Me.DataColumn23, Me.DataColumn24, Me.DataColumn25, Me.DataColumn26, Me.DataColumn27, Me.DataColumn28, Me.DataColumn29, Me.DataColumn30, Me.DataColumn42, Me.DataColumn48, Me.DataColumn49, Me.DataColumn50, Me.DataColumn51})
        Me.mainTable.TableName = "mainTable"
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "PCODE"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "RECORD_NUMBER"
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "PNAME"
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "PSIZE"
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "ACODE"
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "CODE_NOSIZE"
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "ACTYPE"
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "PGROUP"
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "PSHELF"
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "PUNIT"
        '
        'DataColumn21
        '
        Me.DataColumn21.ColumnName = "EQUIPMENT_FLAG"
        '
        'DataColumn22
        '
        Me.DataColumn22.ColumnName = "SUB_ACODE"
        '
        'DataColumn23
        '
        Me.DataColumn23.ColumnName = "GROUP_PCODE"
        '
        'DataColumn24
        '
        Me.DataColumn24.ColumnName = "USER_ID"
        '
        'DataColumn25
        '
        Me.DataColumn25.ColumnName = "UPDATE_DATE"
        '
        'DataColumn26
        '
        Me.DataColumn26.ColumnName = "UPDATE_TIME"
        '
        'DataColumn27
        '
        Me.DataColumn27.ColumnName = "CANCEL_FLAG"
        '
        'DataColumn28
        '
        Me.DataColumn28.ColumnName = "CANCEL_DATE"
        '
        'DataColumn29
        '
        Me.DataColumn29.ColumnName = "UNIT_TYPE"
        '
        'DataColumn30
        '
        Me.DataColumn30.ColumnName = "REFER_PRC"
        '
        'DataColumn42
        '
        Me.DataColumn42.ColumnName = "ASSET_CODE"
        '
        'DataColumn48
        '
        Me.DataColumn48.ColumnName = "PNAME_ENG"
        '
        'DataColumn49
        '
        Me.DataColumn49.ColumnName = "PSIZE_ENG"
        '
        'DataColumn50
        '
        Me.DataColumn50.ColumnName = "PSHELF_ENG"
        '
        'DataColumn51
        '
        Me.DataColumn51.ColumnName = "PUNIT_ENG"
        '
        'DataTable2
        '
        Me.DataTable2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn31, Me.DataColumn32, Me.DataColumn33, Me.DataColumn34, Me.DataColumn35, Me.DataColumn36, Me.DataColumn37, Me.DataColumn38, Me.DataColumn39, Me.DataColumn40, Me.DataColumn43, Me.DataColumn52, Me.DataColumn53, Me.DataColumn54, Me.DataColumn55})
        Me.DataTable2.TableName = "Table2"
        '
        'DataColumn31
        '
        Me.DataColumn31.ColumnName = "PCODE"
        '
        'DataColumn32
        '
        Me.DataColumn32.ColumnName = "PSIZE"
        '
        'DataColumn33
        '
        Me.DataColumn33.ColumnName = "PSHELF"
        '
        'DataColumn34
        '
        Me.DataColumn34.ColumnName = "PUNIT"
        '
        'DataColumn35
        '
        Me.DataColumn35.ColumnName = "UNITTYPE"
        '
        'DataColumn36
        '
        Me.DataColumn36.ColumnName = "PRC"
        '
        'DataColumn37
        '
        Me.DataColumn37.ColumnName = "CANCELFLAG"
        '
        'DataColumn38
        '
        Me.DataColumn38.ColumnName = "CANCELDATE"
        '
        'DataColumn39
        '
        Me.DataColumn39.ColumnName = "USER_ID"
        '
        'DataColumn40
        '
        Me.DataColumn40.ColumnName = "NO"
        '
        'DataColumn43
        '
        Me.DataColumn43.ColumnName = "ASSET_CODE"
        '
        'DataColumn52
        '
        Me.DataColumn52.ColumnName = "PNAME_ENG"
        '
        'DataColumn53
        '
        Me.DataColumn53.ColumnName = "PSIZE_ENG"
        '
        'DataColumn54
        '
        Me.DataColumn54.ColumnName = "PSHELF_ENG"
        '
        'DataColumn55
        '
        Me.DataColumn55.ColumnName = "PUNIT_ENG"
        '
        'DataTable3
        '
        Me.DataTable3.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn59, Me.DataColumn60, Me.DataColumn61})
        Me.DataTable3.TableName = "Table3"
        '
        'DataColumn59
        '
        Me.DataColumn59.ColumnName = "PCODE"
        '
        'DataColumn60
        '
        Me.DataColumn60.ColumnName = "PNAME"
        '
        'DataColumn61
        '
        Me.DataColumn61.ColumnName = "PNAME_ENG"
        '
        'GridView5
        '
        Me.GridView5.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView5.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView5.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView5.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPCODE, Me.colPNAME1, Me.colPNAME_ENG1})
        Me.GridView5.GridControl = Me.GridControl5
        Me.GridView5.Name = "GridView5"
        Me.GridView5.OptionsView.ShowGroupPanel = False
        Me.GridView5.OptionsView.ShowIndicator = False
        '
        'colPCODE
        '
        Me.colPCODE.Caption = "รหัสสินค้า"
        Me.colPCODE.FieldName = "PCODE"
        Me.colPCODE.Name = "colPCODE"
        Me.colPCODE.OptionsColumn.AllowEdit = False
        Me.colPCODE.Visible = True
        Me.colPCODE.VisibleIndex = 0
        '
        'colPNAME1
        '
        Me.colPNAME1.Caption = "ชื่อสินค้า"
        Me.colPNAME1.FieldName = "PNAME"
        Me.colPNAME1.Name = "colPNAME1"
        Me.colPNAME1.OptionsColumn.AllowEdit = False
        Me.colPNAME1.Visible = True
        Me.colPNAME1.VisibleIndex = 1
        '
        'colPNAME_ENG1
        '
        Me.colPNAME_ENG1.Caption = "ชื่อสินค้า Eng"
        Me.colPNAME_ENG1.FieldName = "PNAME_ENG"
        Me.colPNAME_ENG1.Name = "colPNAME_ENG1"
        Me.colPNAME_ENG1.OptionsColumn.AllowEdit = False
        Me.colPNAME_ENG1.Visible = True
        Me.colPNAME_ENG1.VisibleIndex = 2
        '
        'TbxACODE
        '
        Me.TbxACODE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxACODE.Location = New System.Drawing.Point(121, 131)
        Me.TbxACODE.Name = "TbxACODE"
        Me.TbxACODE.Size = New System.Drawing.Size(114, 23)
        Me.TbxACODE.TabIndex = 23
        '
        'TbxPUNITEng
        '
        Me.TbxPUNITEng.EnterMoveNextControl = True
        Me.TbxPUNITEng.Location = New System.Drawing.Point(359, 89)
        Me.TbxPUNITEng.Name = "TbxPUNITEng"
        Me.TbxPUNITEng.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxPUNITEng.Properties.Appearance.Options.UseFont = True
        Me.TbxPUNITEng.Properties.MaxLength = 20
        Me.TbxPUNITEng.Size = New System.Drawing.Size(77, 20)
        Me.TbxPUNITEng.TabIndex = 17
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.Appearance.Options.UseTextOptions = True
        Me.LabelControl23.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl23.Location = New System.Drawing.Point(253, 92)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(100, 16)
        Me.LabelControl23.TabIndex = 16
        Me.LabelControl23.Text = "หน่วยนับ (Eng) :"
        '
        'TbxPSHELFEng
        '
        Me.TbxPSHELFEng.EnterMoveNextControl = True
        Me.TbxPSHELFEng.Location = New System.Drawing.Point(359, 68)
        Me.TbxPSHELFEng.Name = "TbxPSHELFEng"
        Me.TbxPSHELFEng.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxPSHELFEng.Properties.Appearance.Options.UseFont = True
        Me.TbxPSHELFEng.Properties.MaxLength = 5
        Me.TbxPSHELFEng.Size = New System.Drawing.Size(114, 20)
        Me.TbxPSHELFEng.TabIndex = 12
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Appearance.Options.UseTextOptions = True
        Me.LabelControl22.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl22.Location = New System.Drawing.Point(241, 69)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(112, 16)
        Me.LabelControl22.TabIndex = 11
        Me.LabelControl22.Text = "สถานที่เก็บ (Eng) :"
        '
        'CboPNAMEEng
        '
        Me.CboPNAMEEng.EnterMoveNextControl = True
        Me.CboPNAMEEng.Location = New System.Drawing.Point(121, 47)
        Me.CboPNAMEEng.Name = "CboPNAMEEng"
        Me.CboPNAMEEng.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.CboPNAMEEng.Properties.Appearance.Options.UseFont = True
        Me.CboPNAMEEng.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboPNAMEEng.Size = New System.Drawing.Size(456, 20)
        Me.CboPNAMEEng.TabIndex = 8
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseTextOptions = True
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl10.Location = New System.Drawing.Point(19, 50)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(MAXITEM, 16)
        Me.LabelControl10.TabIndex = 7
        Me.LabelControl10.Text = "ชื่อสินค้า (Eng) :"
        '
        'TbxPCODE
        '
        Me.TbxPCODE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxPCODE.Location = New System.Drawing.Point(121, 3)
        Me.TbxPCODE.Name = "TbxPCODE"
        Me.TbxPCODE.Size = New System.Drawing.Size(127, 23)
        Me.TbxPCODE.TabIndex = 1
        '
        'lblPshelf
        '
        Me.lblPshelf.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lblPshelf.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblPshelf.Appearance.Options.UseFont = True
        Me.lblPshelf.Appearance.Options.UseForeColor = True
        Me.lblPshelf.Appearance.Options.UseTextOptions = True
        Me.lblPshelf.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblPshelf.Location = New System.Drawing.Point(593, 51)
        Me.lblPshelf.Name = "lblPshelf"
        Me.lblPshelf.Size = New System.Drawing.Size(0, 16)
        Me.lblPshelf.TabIndex = 11
        '
        'CboPNAME
        '
        Me.CboPNAME.EnterMoveNextControl = True
        Me.CboPNAME.Location = New System.Drawing.Point(121, 26)
        Me.CboPNAME.Name = "CboPNAME"
        Me.CboPNAME.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.CboPNAME.Properties.Appearance.Options.UseFont = True
        Me.CboPNAME.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboPNAME.Size = New System.Drawing.Size(456, 20)
        Me.CboPNAME.TabIndex = 6
        '
        'TbxAssetCode
        '
        Me.TbxAssetCode.EnterMoveNextControl = True
        Me.TbxAssetCode.Location = New System.Drawing.Point(479, 152)
        Me.TbxAssetCode.Name = "TbxAssetCode"
        Me.TbxAssetCode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxAssetCode.Properties.Appearance.Options.UseFont = True
        Me.TbxAssetCode.Properties.MaxLength = 6
        Me.TbxAssetCode.Size = New System.Drawing.Size(98, 20)
        Me.TbxAssetCode.TabIndex = 31
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Appearance.Options.UseTextOptions = True
        Me.LabelControl21.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl21.Location = New System.Drawing.Point(389, 155)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(85, 16)
        Me.LabelControl21.TabIndex = 30
        Me.LabelControl21.Text = "รหัสทรัพย์สิน :"
        '
        'TbxCancelDate
        '
        Me.TbxCancelDate.EnterMoveNextControl = True
        Me.TbxCancelDate.Location = New System.Drawing.Point(297, 152)
        Me.TbxCancelDate.Name = "TbxCancelDate"
        Me.TbxCancelDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxCancelDate.Properties.Appearance.Options.UseFont = True
        Me.TbxCancelDate.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxCancelDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxCancelDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxCancelDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxCancelDate.Size = New System.Drawing.Size(86, 20)
        Me.TbxCancelDate.TabIndex = 29
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Appearance.Options.UseTextOptions = True
        Me.LabelControl20.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl20.Location = New System.Drawing.Point(223, 154)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(73, 16)
        Me.LabelControl20.TabIndex = 28
        Me.LabelControl20.Text = "วันที่ยกเลิก :"
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Appearance.Options.UseTextOptions = True
        Me.LabelControl18.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl18.Location = New System.Drawing.Point(238, 133)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(58, 16)
        Me.LabelControl18.TabIndex = 24
        Me.LabelControl18.Text = "ชื่อบัญชี :"
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Appearance.Options.UseTextOptions = True
        Me.LabelControl17.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl17.Location = New System.Drawing.Point(54, 156)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(64, 16)
        Me.LabelControl17.TabIndex = 26
        Me.LabelControl17.Text = "ยกเลิกใช้ :"
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Appearance.Options.UseTextOptions = True
        Me.LabelControl16.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl16.Location = New System.Drawing.Point(302, 111)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(219, 16)
        Me.LabelControl16.TabIndex = 21
        Me.LabelControl16.Text = "(ราคากลางมีไว้สำหรับอ้างอิงการรับ-จ่าย) "
        '
        'TbxACName
        '
        Me.TbxACName.EnterMoveNextControl = True
        Me.TbxACName.Location = New System.Drawing.Point(402, 3)
        Me.TbxACName.Name = "TbxACName"
        Me.TbxACName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxACName.Properties.Appearance.Options.UseFont = True
        Me.TbxACName.Properties.ReadOnly = True
        Me.TbxACName.Size = New System.Drawing.Size(175, 20)
        Me.TbxACName.TabIndex = 4
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Appearance.Options.UseTextOptions = True
        Me.LabelControl15.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl15.Location = New System.Drawing.Point(343, 4)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(53, 16)
        Me.LabelControl15.TabIndex = 3
        Me.LabelControl15.Text = "ประเภท :"
        '
        'ChkCancelled
        '
        Me.ChkCancelled.Location = New System.Drawing.Point(119, 153)
        Me.ChkCancelled.Name = "ChkCancelled"
        Me.ChkCancelled.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkCancelled.Properties.Appearance.Options.UseFont = True
        Me.ChkCancelled.Properties.Caption = "ใช่"
        Me.ChkCancelled.Size = New System.Drawing.Size(50, 21)
        Me.ChkCancelled.TabIndex = 27
        '
        'TbxAName
        '
        Me.TbxAName.Enabled = False
        Me.TbxAName.EnterMoveNextControl = True
        Me.TbxAName.Location = New System.Drawing.Point(297, 131)
        Me.TbxAName.Name = "TbxAName"
        Me.TbxAName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxAName.Properties.Appearance.Options.UseFont = True
        Me.TbxAName.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Gainsboro
        Me.TbxAName.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxAName.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TbxAName.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TbxAName.Size = New System.Drawing.Size(280, 20)
        Me.TbxAName.TabIndex = 25
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Appearance.Options.UseTextOptions = True
        Me.LabelControl14.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl14.Location = New System.Drawing.Point(55, 133)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(64, 16)
        Me.LabelControl14.TabIndex = 22
        Me.LabelControl14.Text = "รหัสบัญชี :"
        '
        'TbxREFERPRC
        '
        Me.TbxREFERPRC.EnterMoveNextControl = True
        Me.TbxREFERPRC.Location = New System.Drawing.Point(121, 110)
        Me.TbxREFERPRC.Name = "TbxREFERPRC"
        Me.TbxREFERPRC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxREFERPRC.Properties.Appearance.Options.UseFont = True
        Me.TbxREFERPRC.Size = New System.Drawing.Size(114, 20)
        Me.TbxREFERPRC.TabIndex = 20
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseTextOptions = True
        Me.LabelControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl12.Location = New System.Drawing.Point(48, 112)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(70, 16)
        Me.LabelControl12.TabIndex = 19
        Me.LabelControl12.Text = "ราคากลาง :"
        '
        'ChkEQUIPMENTFLAG
        '
        Me.ChkEQUIPMENTFLAG.Location = New System.Drawing.Point(477, 68)
        Me.ChkEQUIPMENTFLAG.Name = "ChkEQUIPMENTFLAG"
        Me.ChkEQUIPMENTFLAG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkEQUIPMENTFLAG.Properties.Appearance.Options.UseFont = True
        Me.ChkEQUIPMENTFLAG.Properties.Caption = "ของใช้ส่วนตัว"
        Me.ChkEQUIPMENTFLAG.Size = New System.Drawing.Size(105, 21)
        Me.ChkEQUIPMENTFLAG.TabIndex = 13
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseTextOptions = True
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl11.Location = New System.Drawing.Point(444, 93)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(133, 13)
        Me.LabelControl11.TabIndex = 18
        Me.LabelControl11.Text = "(ชิ้น,อัน,ลิตร,แท่ง,เมตร....) "
        '
        'TbxPUNIT
        '
        Me.TbxPUNIT.EnterMoveNextControl = True
        Me.TbxPUNIT.Location = New System.Drawing.Point(121, 89)
        Me.TbxPUNIT.Name = "TbxPUNIT"
        Me.TbxPUNIT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxPUNIT.Properties.Appearance.Options.UseFont = True
        Me.TbxPUNIT.Properties.MaxLength = 20
        Me.TbxPUNIT.Size = New System.Drawing.Size(114, 20)
        Me.TbxPUNIT.TabIndex = 15
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseTextOptions = True
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl9.Location = New System.Drawing.Point(57, 91)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(61, 16)
        Me.LabelControl9.TabIndex = 14
        Me.LabelControl9.Text = "หน่วยนับ :"
        '
        'TbxPSHELF
        '
        Me.TbxPSHELF.EnterMoveNextControl = True
        Me.TbxPSHELF.Location = New System.Drawing.Point(121, 68)
        Me.TbxPSHELF.Name = "TbxPSHELF"
        Me.TbxPSHELF.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxPSHELF.Properties.Appearance.Options.UseFont = True
        Me.TbxPSHELF.Properties.MaxLength = 5
        Me.TbxPSHELF.Size = New System.Drawing.Size(114, 20)
        Me.TbxPSHELF.TabIndex = 10
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseTextOptions = True
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl8.Location = New System.Drawing.Point(45, 73)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(73, 16)
        Me.LabelControl8.TabIndex = 9
        Me.LabelControl8.Text = "สถานที่เก็บ :"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.Location = New System.Drawing.Point(58, 28)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl4.TabIndex = 5
        Me.LabelControl4.Text = "ชื่อสินค้า :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.Location = New System.Drawing.Point(254, 7)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(83, 16)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "(99-99999-99)"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.Location = New System.Drawing.Point(85, 6)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "รหัส :"
        '
        'PanelControl2
        '
        Me.PanelControl2.Appearance.BackColor = System.Drawing.Color.Linen
        Me.PanelControl2.Appearance.Options.UseBackColor = True
        Me.PanelControl2.Controls.Add(Me.TbxGPCODE)
        Me.PanelControl2.Controls.Add(Me.LabelControl25)
        Me.PanelControl2.Controls.Add(Me.LabelControl24)
        Me.PanelControl2.Controls.Add(Me.CboGPNAMEEng)
        Me.PanelControl2.Controls.Add(Me.TextEdit6)
        Me.PanelControl2.Controls.Add(Me.TbxGACODE)
        Me.PanelControl2.Controls.Add(Me.CboGPNAME)
        Me.PanelControl2.Controls.Add(Me.ChkGEQUIPMENTFLAG)
        Me.PanelControl2.Controls.Add(Me.TextEdit5)
        Me.PanelControl2.Controls.Add(Me.BtnClearTable)
        Me.PanelControl2.Controls.Add(Me.TextEdit1)
        Me.PanelControl2.Controls.Add(Me.TextEdit3)
        Me.PanelControl2.Controls.Add(Me.TextEdit4)
        Me.PanelControl2.Controls.Add(Me.tbxGUnitEng)
        Me.PanelControl2.Controls.Add(Me.tbxGShelfEng)
        Me.PanelControl2.Controls.Add(Me.tbxGSizeEng)
        Me.PanelControl2.Controls.Add(Me.TextEdit2)
        Me.PanelControl2.Controls.Add(Me.TbxGAsset_code)
        Me.PanelControl2.Controls.Add(Me.BtnGUpdate)
        Me.PanelControl2.Controls.Add(Me.btnGDelete)
        Me.PanelControl2.Controls.Add(Me.btnGAdd)
        Me.PanelControl2.Controls.Add(Me.chkGCancel)
        Me.PanelControl2.Controls.Add(Me.TextEdit15)
        Me.PanelControl2.Controls.Add(Me.TextEdit14)
        Me.PanelControl2.Controls.Add(Me.TextEdit13)
        Me.PanelControl2.Controls.Add(Me.TextEdit11)
        Me.PanelControl2.Controls.Add(Me.TextEdit10)
        Me.PanelControl2.Controls.Add(Me.TextEdit9)
        Me.PanelControl2.Controls.Add(Me.tbxGCancelDate)
        Me.PanelControl2.Controls.Add(Me.tbxGPrice)
        Me.PanelControl2.Controls.Add(Me.tbxGUnit)
        Me.PanelControl2.Controls.Add(Me.tbxGShelf)
        Me.PanelControl2.Controls.Add(Me.tbxGSize)
        Me.PanelControl2.Controls.Add(Me.GridControl1)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(957, 373)
        Me.PanelControl2.TabIndex = 0
        Me.PanelControl2.Text = "PanelControl2"
        '
        'TbxGPCODE
        '
        Me.TbxGPCODE.EnterMoveNextControl = True
        Me.TbxGPCODE.Location = New System.Drawing.Point(737, 82)
        Me.TbxGPCODE.Name = "TbxGPCODE"
        Me.TbxGPCODE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxGPCODE.Properties.Appearance.Options.UseFont = True
        Me.TbxGPCODE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxGPCODE.Properties.ReadOnly = True
        Me.TbxGPCODE.Size = New System.Drawing.Size(175, 24)
        Me.TbxGPCODE.TabIndex = 33
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl25.Appearance.Options.UseFont = True
        Me.LabelControl25.Appearance.Options.UseTextOptions = True
        Me.LabelControl25.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl25.Location = New System.Drawing.Point(450, 5)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(MAXITEM, 16)
        Me.LabelControl25.TabIndex = 2
        Me.LabelControl25.Text = "ชื่อสินค้า (Eng) :"
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl24.Appearance.Options.UseFont = True
        Me.LabelControl24.Appearance.Options.UseTextOptions = True
        Me.LabelControl24.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl24.Location = New System.Drawing.Point(24, 5)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl24.TabIndex = 0
        Me.LabelControl24.Text = "ชื่อสินค้า :"
        '
        'CboGPNAMEEng
        '
        Me.CboGPNAMEEng.EnterMoveNextControl = True
        Me.CboGPNAMEEng.Location = New System.Drawing.Point(550, 1)
        Me.CboGPNAMEEng.Name = "CboGPNAMEEng"
        Me.CboGPNAMEEng.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboGPNAMEEng.Properties.Appearance.Options.UseFont = True
        Me.CboGPNAMEEng.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CboGPNAMEEng.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboGPNAMEEng.Size = New System.Drawing.Size(290, 24)
        Me.CboGPNAMEEng.TabIndex = 3
        '
        'TextEdit6
        '
        Me.TextEdit6.EditValue = "รหัสบัญชี"
        Me.TextEdit6.Location = New System.Drawing.Point(625, 67)
        Me.TextEdit6.Name = "TextEdit6"
        Me.TextEdit6.Properties.Appearance.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit6.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit6.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit6.Properties.Appearance.Options.UseFont = True
        Me.TextEdit6.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit6.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit6.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit6.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit6.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit6.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit6.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit6.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit6.Size = New System.Drawing.Size(MAXITEM, 20)
        Me.TextEdit6.TabIndex = 22
        Me.TextEdit6.TabStop = False
        '
        'TbxGACODE
        '
        Me.TbxGACODE.Location = New System.Drawing.Point(625, 85)
        Me.TbxGACODE.Name = "TbxGACODE"
        Me.TbxGACODE.Size = New System.Drawing.Size(MAXITEM, 23)
        Me.TbxGACODE.TabIndex = 27
        '
        'CboGPNAME
        '
        Me.CboGPNAME.EnterMoveNextControl = True
        Me.CboGPNAME.Location = New System.Drawing.Point(90, 1)
        Me.CboGPNAME.Name = "CboGPNAME"
        Me.CboGPNAME.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboGPNAME.Properties.Appearance.Options.UseFont = True
        Me.CboGPNAME.Properties.AutoComplete = False
        Me.CboGPNAME.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CboGPNAME.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboGPNAME.Size = New System.Drawing.Size(356, 24)
        Me.CboGPNAME.TabIndex = 1
        '
        'ChkGEQUIPMENTFLAG
        '
        Me.ChkGEQUIPMENTFLAG.Location = New System.Drawing.Point(582, 87)
        Me.ChkGEQUIPMENTFLAG.Name = "ChkGEQUIPMENTFLAG"
        Me.ChkGEQUIPMENTFLAG.Properties.Caption = ""
        Me.ChkGEQUIPMENTFLAG.Size = New System.Drawing.Size(19, 19)
        Me.ChkGEQUIPMENTFLAG.TabIndex = 26
        '
        'TextEdit5
        '
        Me.TextEdit5.EditValue = "ของใช้ส่วนตัว"
        Me.TextEdit5.Location = New System.Drawing.Point(548, 67)
        Me.TextEdit5.Name = "TextEdit5"
        Me.TextEdit5.Properties.Appearance.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit5.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit5.Properties.Appearance.Options.UseFont = True
        Me.TextEdit5.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit5.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit5.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit5.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit5.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit5.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit5.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit5.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit5.Size = New System.Drawing.Size(78, 20)
        Me.TextEdit5.TabIndex = 21
        Me.TextEdit5.TabStop = False
        '
        'BtnClearTable
        '
        Me.BtnClearTable.Location = New System.Drawing.Point(846, 48)
        Me.BtnClearTable.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.BtnClearTable.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BtnClearTable.Name = "BtnClearTable"
        Me.BtnClearTable.Size = New System.Drawing.Size(66, 24)
        Me.BtnClearTable.TabIndex = 31
        Me.BtnClearTable.Text = "Clear"
        '
        'TextEdit1
        '
        Me.TextEdit1.EditValue = "หน่วยนับ(Eng)"
        Me.TextEdit1.Location = New System.Drawing.Point(453, 67)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit1.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit1.Size = New System.Drawing.Size(96, 20)
        Me.TextEdit1.TabIndex = 20
        Me.TextEdit1.TabStop = False
        '
        'TextEdit3
        '
        Me.TextEdit3.EditValue = "ที่เก็บ (Eng)"
        Me.TextEdit3.Location = New System.Drawing.Point(375, 67)
        Me.TextEdit3.Name = "TextEdit3"
        Me.TextEdit3.Properties.Appearance.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit3.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit3.Properties.Appearance.Options.UseFont = True
        Me.TextEdit3.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit3.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit3.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit3.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit3.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit3.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit3.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit3.Size = New System.Drawing.Size(79, 20)
        Me.TextEdit3.TabIndex = 19
        Me.TextEdit3.TabStop = False
        '
        'TextEdit4
        '
        Me.TextEdit4.EditValue = "ขนาดหรือยี่ห้อ (Eng)"
        Me.TextEdit4.Location = New System.Drawing.Point(24, 67)
        Me.TextEdit4.Name = "TextEdit4"
        Me.TextEdit4.Properties.Appearance.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit4.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit4.Properties.Appearance.Options.UseFont = True
        Me.TextEdit4.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit4.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit4.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit4.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit4.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit4.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit4.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit4.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit4.Size = New System.Drawing.Size(356, 20)
        Me.TextEdit4.TabIndex = 18
        Me.TextEdit4.TabStop = False
        '
        'tbxGUnitEng
        '
        Me.tbxGUnitEng.EnterMoveNextControl = True
        Me.tbxGUnitEng.Location = New System.Drawing.Point(453, 86)
        Me.tbxGUnitEng.Name = "tbxGUnitEng"
        Me.tbxGUnitEng.Properties.MaxLength = 20
        Me.tbxGUnitEng.Size = New System.Drawing.Size(96, 20)
        Me.tbxGUnitEng.TabIndex = 25
        '
        'tbxGShelfEng
        '
        Me.tbxGShelfEng.EnterMoveNextControl = True
        Me.tbxGShelfEng.Location = New System.Drawing.Point(375, 86)
        Me.tbxGShelfEng.Name = "tbxGShelfEng"
        Me.tbxGShelfEng.Size = New System.Drawing.Size(79, 20)
        Me.tbxGShelfEng.TabIndex = 24
        '
        'tbxGSizeEng
        '
        Me.tbxGSizeEng.EnterMoveNextControl = True
        Me.tbxGSizeEng.Location = New System.Drawing.Point(24, 86)
        Me.tbxGSizeEng.Name = "tbxGSizeEng"
        Me.tbxGSizeEng.Size = New System.Drawing.Size(356, 20)
        Me.tbxGSizeEng.TabIndex = 23
        '
        'TextEdit2
        '
        Me.TextEdit2.EditValue = "รหัสทรัพย์สิน"
        Me.TextEdit2.Location = New System.Drawing.Point(742, 27)
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.Properties.Appearance.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit2.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit2.Properties.Appearance.Options.UseFont = True
        Me.TextEdit2.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit2.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit2.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit2.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit2.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit2.Size = New System.Drawing.Size(98, 20)
        Me.TextEdit2.TabIndex = 10
        Me.TextEdit2.TabStop = False
        '
        'TbxGAsset_code
        '
        Me.TbxGAsset_code.EnterMoveNextControl = True
        Me.TbxGAsset_code.Location = New System.Drawing.Point(742, 46)
        Me.TbxGAsset_code.Name = "TbxGAsset_code"
        Me.TbxGAsset_code.Size = New System.Drawing.Size(98, 20)
        Me.TbxGAsset_code.TabIndex = 17
        '
        'BtnGUpdate
        '
        Me.BtnGUpdate.Image = My.Resources.Resources.button_ok20
        Me.BtnGUpdate.Location = New System.Drawing.Point(882, 17)
        Me.BtnGUpdate.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.BtnGUpdate.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BtnGUpdate.Name = "BtnGUpdate"
        Me.BtnGUpdate.Size = New System.Drawing.Size(30, 24)
        Me.BtnGUpdate.TabIndex = 29
        '
        'btnGDelete
        '
        Me.btnGDelete.Image = My.Resources.Resources.delete_16x16
        Me.btnGDelete.Location = New System.Drawing.Point(918, 17)
        Me.btnGDelete.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.btnGDelete.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnGDelete.Name = "btnGDelete"
        Me.btnGDelete.Size = New System.Drawing.Size(30, 24)
        Me.btnGDelete.TabIndex = 30
        '
        'btnGAdd
        '
        Me.btnGAdd.Image = My.Resources.Resources.add_16x16
        Me.btnGAdd.Location = New System.Drawing.Point(846, 17)
        Me.btnGAdd.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.btnGAdd.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnGAdd.Name = "btnGAdd"
        Me.btnGAdd.Size = New System.Drawing.Size(30, 24)
        Me.btnGAdd.TabIndex = 28
        '
        'chkGCancel
        '
        Me.chkGCancel.Location = New System.Drawing.Point(618, 47)
        Me.chkGCancel.Name = "chkGCancel"
        Me.chkGCancel.Properties.Caption = ""
        Me.chkGCancel.Size = New System.Drawing.Size(19, 19)
        Me.chkGCancel.TabIndex = 15
        '
        'TextEdit15
        '
        Me.TextEdit15.EditValue = "ยกเลิกใช้"
        Me.TextEdit15.Location = New System.Drawing.Point(594, 27)
        Me.TextEdit15.Name = "TextEdit15"
        Me.TextEdit15.Properties.Appearance.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit15.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit15.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit15.Properties.Appearance.Options.UseFont = True
        Me.TextEdit15.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit15.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit15.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit15.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit15.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit15.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit15.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit15.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit15.Size = New System.Drawing.Size(64, 20)
        Me.TextEdit15.TabIndex = 8
        Me.TextEdit15.TabStop = False
        '
        'TextEdit14
        '
        Me.TextEdit14.EditValue = "วันที่ยกเลิกใช้"
        Me.TextEdit14.Location = New System.Drawing.Point(656, 27)
        Me.TextEdit14.Name = "TextEdit14"
        Me.TextEdit14.Properties.Appearance.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit14.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit14.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit14.Properties.Appearance.Options.UseFont = True
        Me.TextEdit14.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit14.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit14.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit14.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit14.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit14.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit14.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit14.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit14.Size = New System.Drawing.Size(87, 20)
        Me.TextEdit14.TabIndex = 9
        Me.TextEdit14.TabStop = False
        '
        'TextEdit13
        '
        Me.TextEdit13.EditValue = "ราคากลาง"
        Me.TextEdit13.Location = New System.Drawing.Point(520, 27)
        Me.TextEdit13.Name = "TextEdit13"
        Me.TextEdit13.Properties.Appearance.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit13.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit13.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit13.Properties.Appearance.Options.UseFont = True
        Me.TextEdit13.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit13.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit13.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit13.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit13.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit13.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit13.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit13.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit13.Size = New System.Drawing.Size(75, 20)
        Me.TextEdit13.TabIndex = 7
        Me.TextEdit13.TabStop = False
        '
        'TextEdit11
        '
        Me.TextEdit11.EditValue = "หน่วยนับ"
        Me.TextEdit11.Location = New System.Drawing.Point(453, 27)
        Me.TextEdit11.Name = "TextEdit11"
        Me.TextEdit11.Properties.Appearance.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit11.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit11.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit11.Properties.Appearance.Options.UseFont = True
        Me.TextEdit11.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit11.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit11.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit11.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit11.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit11.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit11.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit11.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit11.Size = New System.Drawing.Size(68, 20)
        Me.TextEdit11.TabIndex = 6
        Me.TextEdit11.TabStop = False
        '
        'TextEdit10
        '
        Me.TextEdit10.EditValue = "ที่เก็บ"
        Me.TextEdit10.Location = New System.Drawing.Point(375, 27)
        Me.TextEdit10.Name = "TextEdit10"
        Me.TextEdit10.Properties.Appearance.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit10.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit10.Properties.Appearance.Options.UseFont = True
        Me.TextEdit10.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit10.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit10.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit10.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit10.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit10.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit10.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit10.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit10.Size = New System.Drawing.Size(79, 20)
        Me.TextEdit10.TabIndex = 5
        Me.TextEdit10.TabStop = False
        '
        'TextEdit9
        '
        Me.TextEdit9.EditValue = "ขนาดหรือยี่ห้อ"
        Me.TextEdit9.Location = New System.Drawing.Point(24, 27)
        Me.TextEdit9.Name = "TextEdit9"
        Me.TextEdit9.Properties.Appearance.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit9.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit9.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit9.Properties.Appearance.Options.UseFont = True
        Me.TextEdit9.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit9.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit9.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.LightGray
        Me.TextEdit9.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit9.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit9.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit9.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit9.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit9.Size = New System.Drawing.Size(356, 20)
        Me.TextEdit9.TabIndex = 4
        Me.TextEdit9.TabStop = False
        '
        'tbxGCancelDate
        '
        Me.tbxGCancelDate.EnterMoveNextControl = True
        Me.tbxGCancelDate.Location = New System.Drawing.Point(657, 46)
        Me.tbxGCancelDate.Name = "tbxGCancelDate"
        Me.tbxGCancelDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.tbxGCancelDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.tbxGCancelDate.Size = New System.Drawing.Size(86, 20)
        Me.tbxGCancelDate.TabIndex = 16
        '
        'tbxGPrice
        '
        Me.tbxGPrice.EnterMoveNextControl = True
        Me.tbxGPrice.Location = New System.Drawing.Point(520, 46)
        Me.tbxGPrice.Name = "tbxGPrice"
        Me.tbxGPrice.Properties.Appearance.Options.UseTextOptions = True
        Me.tbxGPrice.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.tbxGPrice.Properties.Mask.EditMask = "f2"
        Me.tbxGPrice.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.tbxGPrice.Size = New System.Drawing.Size(75, 20)
        Me.tbxGPrice.TabIndex = 14
        '
        'tbxGUnit
        '
        Me.tbxGUnit.EnterMoveNextControl = True
        Me.tbxGUnit.Location = New System.Drawing.Point(453, 46)
        Me.tbxGUnit.Name = "tbxGUnit"
        Me.tbxGUnit.Properties.MaxLength = 20
        Me.tbxGUnit.Size = New System.Drawing.Size(68, 20)
        Me.tbxGUnit.TabIndex = 13
        '
        'tbxGShelf
        '
        Me.tbxGShelf.EnterMoveNextControl = True
        Me.tbxGShelf.Location = New System.Drawing.Point(375, 46)
        Me.tbxGShelf.Name = "tbxGShelf"
        Me.tbxGShelf.Size = New System.Drawing.Size(79, 20)
        Me.tbxGShelf.TabIndex = 12
        '
        'tbxGSize
        '
        Me.tbxGSize.EnterMoveNextControl = True
        Me.tbxGSize.Location = New System.Drawing.Point(24, 46)
        Me.tbxGSize.Name = "tbxGSize"
        Me.tbxGSize.Size = New System.Drawing.Size(356, 20)
        Me.tbxGSize.TabIndex = 11
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        '
        '
        '
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(2, 112)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chkDelete, Me.rpTbxDate, Me.rpTbxCurrency})
        Me.GridControl1.Size = New System.Drawing.Size(954, 256)
        Me.GridControl1.TabIndex = 32
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colNO, Me.colPSize, Me.colShelf, Me.colPUnit, Me.colPRC, Me.colCancelFlag, Me.colCanceldate, Me.colASSET_CODE, Me.colPSIZE_ENG, Me.colPSHELF_ENG, Me.colPUNIT_ENG, Me.colACODE, Me.colEQUIPMENT_FLAG, Me.colPNAME, Me.colPNAME_ENG})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowDetailButtons = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowPreviewLines = False
        '
        'colNO
        '
        Me.colNO.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colNO.AppearanceHeader.Options.UseFont = True
        Me.colNO.AppearanceHeader.Options.UseTextOptions = True
        Me.colNO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colNO.Caption = "ลำดับที่"
        Me.colNO.FieldName = "NO"
        Me.colNO.Name = "colNO"
        Me.colNO.OptionsColumn.AllowEdit = False
        Me.colNO.Visible = True
        Me.colNO.VisibleIndex = 0
        Me.colNO.Width = 58
        '
        'colPSize
        '
        Me.colPSize.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPSize.AppearanceHeader.Options.UseFont = True
        Me.colPSize.AppearanceHeader.Options.UseTextOptions = True
        Me.colPSize.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPSize.Caption = "ขนาดหรือยี่ห้อ"
        Me.colPSize.FieldName = "PSIZE"
        Me.colPSize.Name = "colPSize"
        Me.colPSize.Visible = True
        Me.colPSize.VisibleIndex = 3
        Me.colPSize.Width = 101
        '
        'colShelf
        '
        Me.colShelf.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colShelf.AppearanceHeader.Options.UseFont = True
        Me.colShelf.AppearanceHeader.Options.UseTextOptions = True
        Me.colShelf.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colShelf.Caption = "ที่เก็บ"
        Me.colShelf.FieldName = "PSHELF"
        Me.colShelf.Name = "colShelf"
        Me.colShelf.Visible = True
        Me.colShelf.VisibleIndex = 5
        Me.colShelf.Width = 61
        '
        'colPUnit
        '
        Me.colPUnit.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPUnit.AppearanceHeader.Options.UseFont = True
        Me.colPUnit.AppearanceHeader.Options.UseTextOptions = True
        Me.colPUnit.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPUnit.Caption = "หน่วยนับ"
        Me.colPUnit.FieldName = "PUNIT"
        Me.colPUnit.Name = "colPUnit"
        Me.colPUnit.Visible = True
        Me.colPUnit.VisibleIndex = 7
        Me.colPUnit.Width = 63
        '
        'colPRC
        '
        Me.colPRC.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPRC.AppearanceHeader.Options.UseFont = True
        Me.colPRC.AppearanceHeader.Options.UseTextOptions = True
        Me.colPRC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPRC.Caption = "ราคากลาง"
        Me.colPRC.ColumnEdit = Me.rpTbxCurrency
        Me.colPRC.FieldName = "PRC"
        Me.colPRC.Name = "colPRC"
        Me.colPRC.Visible = True
        Me.colPRC.VisibleIndex = 9
        Me.colPRC.Width = 81
        '
        'rpTbxCurrency
        '
        Me.rpTbxCurrency.AutoHeight = False
        Me.rpTbxCurrency.Mask.EditMask = "f2"
        Me.rpTbxCurrency.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.rpTbxCurrency.Name = "rpTbxCurrency"
        '
        'colCancelFlag
        '
        Me.colCancelFlag.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colCancelFlag.AppearanceHeader.Options.UseFont = True
        Me.colCancelFlag.AppearanceHeader.Options.UseTextOptions = True
        Me.colCancelFlag.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCancelFlag.Caption = "ยกเลิกใช้"
        Me.colCancelFlag.ColumnEdit = Me.chkDelete
        Me.colCancelFlag.FieldName = "CANCELFLAG"
        Me.colCancelFlag.Name = "colCancelFlag"
        Me.colCancelFlag.Visible = True
        Me.colCancelFlag.VisibleIndex = 10
        Me.colCancelFlag.Width = 71
        '
        'chkDelete
        '
        Me.chkDelete.AutoHeight = False
        Me.chkDelete.Name = "chkDelete"
        Me.chkDelete.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chkDelete.ValueChecked = "*"
        Me.chkDelete.ValueUnchecked = Nothing
        '
        'colCanceldate
        '
        Me.colCanceldate.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colCanceldate.AppearanceHeader.Options.UseFont = True
        Me.colCanceldate.AppearanceHeader.Options.UseTextOptions = True
        Me.colCanceldate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCanceldate.Caption = "วันที่ยกเลิกใช้"
        Me.colCanceldate.ColumnEdit = Me.rpTbxDate
        Me.colCanceldate.FieldName = "CANCELDATE"
        Me.colCanceldate.Name = "colCanceldate"
        Me.colCanceldate.Visible = True
        Me.colCanceldate.VisibleIndex = 11
        Me.colCanceldate.Width = 93
        '
        'rpTbxDate
        '
        Me.rpTbxDate.AutoHeight = False
        Me.rpTbxDate.Mask.EditMask = "([012]?[1-9]|[123]0|31)/(0?[1-9]|1[012])/([123][0-9])?[0-9][0-9]"
        Me.rpTbxDate.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.rpTbxDate.Name = "rpTbxDate"
        '
        'colASSET_CODE
        '
        Me.colASSET_CODE.Caption = "รหัสทรัพย์สิน"
        Me.colASSET_CODE.FieldName = "ASSET_CODE"
        Me.colASSET_CODE.Name = "colASSET_CODE"
        Me.colASSET_CODE.Visible = True
        Me.colASSET_CODE.VisibleIndex = 12
        Me.colASSET_CODE.Width = 87
        '
        'colPSIZE_ENG
        '
        Me.colPSIZE_ENG.Caption = "ขนาดหรือยี่ห้อ (Eng)"
        Me.colPSIZE_ENG.FieldName = "PSIZE_ENG"
        Me.colPSIZE_ENG.Name = "colPSIZE_ENG"
        Me.colPSIZE_ENG.Visible = True
        Me.colPSIZE_ENG.VisibleIndex = 4
        Me.colPSIZE_ENG.Width = 133
        '
        'colPSHELF_ENG
        '
        Me.colPSHELF_ENG.Caption = "ที่เก็บ (Eng)"
        Me.colPSHELF_ENG.FieldName = "PSHELF_ENG"
        Me.colPSHELF_ENG.Name = "colPSHELF_ENG"
        Me.colPSHELF_ENG.Visible = True
        Me.colPSHELF_ENG.VisibleIndex = 6
        Me.colPSHELF_ENG.Width = 80
        '
        'colPUNIT_ENG
        '
        Me.colPUNIT_ENG.Caption = "หน่วยนับ (Eng)"
        Me.colPUNIT_ENG.FieldName = "PUNIT_ENG"
        Me.colPUNIT_ENG.Name = "colPUNIT_ENG"
        Me.colPUNIT_ENG.Visible = True
        Me.colPUNIT_ENG.VisibleIndex = 8
        Me.colPUNIT_ENG.Width = 102
        '
        'colACODE
        '
        Me.colACODE.Caption = "รหัสบัญชี"
        Me.colACODE.FieldName = "ACODE"
        Me.colACODE.Name = "colACODE"
        Me.colACODE.Visible = True
        Me.colACODE.VisibleIndex = 13
        '
        'colEQUIPMENT_FLAG
        '
        Me.colEQUIPMENT_FLAG.Caption = "ของใช้ส่วนตัว"
        Me.colEQUIPMENT_FLAG.ColumnEdit = Me.chkDelete
        Me.colEQUIPMENT_FLAG.FieldName = "EQUIPMENT_FLAG"
        Me.colEQUIPMENT_FLAG.Name = "colEQUIPMENT_FLAG"
        Me.colEQUIPMENT_FLAG.Visible = True
        Me.colEQUIPMENT_FLAG.VisibleIndex = 14
        Me.colEQUIPMENT_FLAG.Width = 96
        '
        'colPNAME
        '
        Me.colPNAME.Caption = "ชื่อสินค้า"
        Me.colPNAME.FieldName = "PNAME"
        Me.colPNAME.Name = "colPNAME"
        Me.colPNAME.Visible = True
        Me.colPNAME.VisibleIndex = 1
        Me.colPNAME.Width = 106
        '
        'colPNAME_ENG
        '
        Me.colPNAME_ENG.Caption = "ชื่อสินค้า (Eng)"
        Me.colPNAME_ENG.FieldName = "PNAME_ENG"
        Me.colPNAME_ENG.Name = "colPNAME_ENG"
        Me.colPNAME_ENG.Visible = True
        Me.colPNAME_ENG.VisibleIndex = 2
        Me.colPNAME_ENG.Width = 121
        '
        'btnCANCEL
        '
        Me.btnCANCEL.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCANCEL.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnCANCEL.Appearance.Options.UseFont = True
        Me.btnCANCEL.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnCANCEL.Image = My.Resources.Resources.Critical32
        Me.btnCANCEL.Location = New System.Drawing.Point(5, 612)
        Me.btnCANCEL.Name = "btnCANCEL"
        Me.btnCANCEL.Size = New System.Drawing.Size(116, 30)
        Me.btnCANCEL.TabIndex = 4
        Me.btnCANCEL.Text = "Cancel"
        '
        'btnCLEAR
        '
        Me.btnCLEAR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCLEAR.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnCLEAR.Appearance.Options.UseFont = True
        Me.btnCLEAR.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnCLEAR.Image = My.Resources.Resources.refresh_32
        Me.btnCLEAR.Location = New System.Drawing.Point(850, 612)
        Me.btnCLEAR.Name = "btnCLEAR"
        Me.btnCLEAR.Size = New System.Drawing.Size(116, 30)
        Me.btnCLEAR.TabIndex = 3
        Me.btnCLEAR.Text = "Clear"
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.tbxUPDATEDATE)
        Me.GroupControl2.Controls.Add(Me.LabelControl7)
        Me.GroupControl2.Controls.Add(Me.tbxUSERID)
        Me.GroupControl2.Controls.Add(Me.LabelControl6)
        Me.GroupControl2.Location = New System.Drawing.Point(127, 612)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.ShowCaption = False
        Me.GroupControl2.Size = New System.Drawing.Size(596, 30)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "GroupControl2"
        '
        'tbxUPDATEDATE
        '
        Me.tbxUPDATEDATE.Enabled = False
        Me.tbxUPDATEDATE.Location = New System.Drawing.Point(305, 4)
        Me.tbxUPDATEDATE.Name = "tbxUPDATEDATE"
        Me.tbxUPDATEDATE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxUPDATEDATE.Properties.Appearance.Options.UseFont = True
        Me.tbxUPDATEDATE.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tbxUPDATEDATE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxUPDATEDATE.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbxUPDATEDATE.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.tbxUPDATEDATE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.tbxUPDATEDATE.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.tbxUPDATEDATE.Size = New System.Drawing.Size(107, 20)
        Me.tbxUPDATEDATE.TabIndex = 3
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseTextOptions = True
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl7.Location = New System.Drawing.Point(218, 7)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(81, 16)
        Me.LabelControl7.TabIndex = 2
        Me.LabelControl7.Text = "Updated at :"
        '
        'tbxUSERID
        '
        Me.tbxUSERID.Enabled = False
        Me.tbxUSERID.Location = New System.Drawing.Point(80, 4)
        Me.tbxUSERID.Name = "tbxUSERID"
        Me.tbxUSERID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxUSERID.Properties.Appearance.Options.UseFont = True
        Me.tbxUSERID.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tbxUSERID.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxUSERID.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbxUSERID.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.tbxUSERID.Properties.AppearanceDisabled.Options.UseFont = True
        Me.tbxUSERID.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.tbxUSERID.Size = New System.Drawing.Size(107, 20)
        Me.tbxUSERID.TabIndex = 1
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseTextOptions = True
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl6.Location = New System.Drawing.Point(18, 7)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(56, 16)
        Me.LabelControl6.TabIndex = 0
        Me.LabelControl6.Text = "User ID :"
        '
        'btnSAVE
        '
        Me.btnSAVE.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSAVE.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnSAVE.Appearance.Options.UseFont = True
        Me.btnSAVE.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnSAVE.Image = My.Resources.Resources.diskette_32_Green
        Me.btnSAVE.Location = New System.Drawing.Point(729, 612)
        Me.btnSAVE.Name = "btnSAVE"
        Me.btnSAVE.Size = New System.Drawing.Size(115, 30)
        Me.btnSAVE.TabIndex = 2
        Me.btnSAVE.Text = "Save"
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.header_bg
        Me.Panel1.Controls.Add(Me.lblScreenName)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(2, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(967, 39)
        Me.Panel1.TabIndex = 0
        '
        'lblScreenName
        '
        Me.lblScreenName.Appearance.Font = New System.Drawing.Font("Browallia New", 21.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScreenName.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblScreenName.Appearance.Options.UseFont = True
        Me.lblScreenName.Appearance.Options.UseForeColor = True
        Me.lblScreenName.Location = New System.Drawing.Point(23, 1)
        Me.lblScreenName.Name = "lblScreenName"
        Me.lblScreenName.Size = New System.Drawing.Size(436, 36)
        Me.lblScreenName.TabIndex = 0
        Me.lblScreenName.Text = "STD01A โปรแกรมปรับปรุง แฟ้มอ้างอิงรหัสสินค้า"
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = My.Resources.Resources.header_logo
        Me.PictureBox1.Location = New System.Drawing.Point(897, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'sqlconn
        '
        Me.sqlconn.FireInfoMessageEventOnUserErrors = False
        '
        'STD01A
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(971, 645)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "STD01A"
        Me.Text = "STD01A โปรแกรมปรับปรุง แฟ้มอ้างอิงรหัสสินค้า"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.TextEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPnameSearch.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mainTable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPUNITEng.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPSHELFEng.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboPNAMEEng.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboPNAME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAssetCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCancelDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxACName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkCancelled.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxREFERPRC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkEQUIPMENTFLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPUNIT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPSHELF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.TbxGPCODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboGPNAMEEng.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboGPNAME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkGEQUIPMENTFLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxGUnitEng.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxGShelfEng.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxGSizeEng.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxGAsset_code.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGCancel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit15.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit14.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit13.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxGCancelDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxGPrice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxGUnit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxGShelf.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxGSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rpTbxCurrency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rpTbxDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.tbxUPDATEDATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxUSERID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
