Partial Class STP16
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.TbxVCode = New EVREREX.textboxSearchPFRF
        Me.TbxVABV = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl
        Me.TbxPO_NO = New EVREREX.textboxSearchPFRF
        Me.TbxIP_NO = New EVREREX.textboxSearchPFRF
        Me.LlkWH_Code = New DevExpress.XtraEditors.LookUpEdit
        Me.TbxRemark = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.TbxDep_Name = New DevExpress.XtraEditors.TextEdit
        Me.LlkDep_code = New DevExpress.XtraEditors.LookUpEdit
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.TbxDel_date = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl
        Me.TbxLastNo = New DevExpress.XtraEditors.TextEdit
        Me.TbxWH_Name = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.TbxIP_Date = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.btnCLEAR = New DevExpress.XtraEditors.SimpleButton
        Me.btnCANCEL = New DevExpress.XtraEditors.SimpleButton
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.tbxUPDATE_DATE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.tbxUSER_ID = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.btnSAVE = New DevExpress.XtraEditors.SimpleButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblScreenName = New DevExpress.XtraEditors.LabelControl
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.BtnBookPONO = New DevExpress.XtraEditors.SimpleButton
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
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
        Me.DataColumn19 = New System.Data.DataColumn
        Me.DataColumn20 = New System.Data.DataColumn
        Me.DataColumn21 = New System.Data.DataColumn
        Me.DataColumn22 = New System.Data.DataColumn
        Me.DataColumn23 = New System.Data.DataColumn
        Me.DataColumn24 = New System.Data.DataColumn
        Me.DataColumn25 = New System.Data.DataColumn
        Me.DataColumn32 = New System.Data.DataColumn
        Me.DataColumn34 = New System.Data.DataColumn
        Me.DataColumn35 = New System.Data.DataColumn
        Me.DataColumn38 = New System.Data.DataColumn
        Me.DataColumn39 = New System.Data.DataColumn
        Me.DataColumn40 = New System.Data.DataColumn
        Me.DataTable2 = New System.Data.DataTable
        Me.DataColumn10 = New System.Data.DataColumn
        Me.DataColumn11 = New System.Data.DataColumn
        Me.DataColumn12 = New System.Data.DataColumn
        Me.DataColumn13 = New System.Data.DataColumn
        Me.DataColumn14 = New System.Data.DataColumn
        Me.DataColumn15 = New System.Data.DataColumn
        Me.DataColumn16 = New System.Data.DataColumn
        Me.DataColumn17 = New System.Data.DataColumn
        Me.DataColumn18 = New System.Data.DataColumn
        Me.DataColumn26 = New System.Data.DataColumn
        Me.DataColumn27 = New System.Data.DataColumn
        Me.DataColumn28 = New System.Data.DataColumn
        Me.DataColumn29 = New System.Data.DataColumn
        Me.DataColumn30 = New System.Data.DataColumn
        Me.DataColumn31 = New System.Data.DataColumn
        Me.DataColumn33 = New System.Data.DataColumn
        Me.DataColumn36 = New System.Data.DataColumn
        Me.DataColumn37 = New System.Data.DataColumn
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colITEM = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPCODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResPCODE = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.colPNAME = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPSIZE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPUNIT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSTOCK_QTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResDecimal2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colORDER_QTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colREM = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRCV_QTY2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVCODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colINV_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRCV_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResDate = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colORDER_FLAG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResChecker = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.colCANCEL_ORDER_FLAG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSUBITEM = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colORDER_UNIT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colORDER_PACK_QTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResInt = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.ReportViewerMini1 = New EVREREX.ReportViewerMini
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.BtnSearch = New DevExpress.XtraEditors.SimpleButton
        Me.TbxSearchPSIZE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.TbxSearchPCODE = New DevExpress.XtraEditors.TextEdit
        Me.TbxSearchPNAME = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.BtnPrint = New DevExpress.XtraEditors.SimpleButton
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.TbxVABV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LlkWH_Code.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRemark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDep_Name.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LlkDep_code.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDel_date.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLastNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxWH_Name.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxIP_Date.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.tbxUPDATE_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxUSER_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResPCODE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResDecimal2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResChecker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResInt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.TbxSearchPSIZE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSearchPCODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSearchPNAME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.TbxVCode)
        Me.PanelControl1.Controls.Add(Me.TbxVABV)
        Me.PanelControl1.Controls.Add(Me.LabelControl17)
        Me.PanelControl1.Controls.Add(Me.LabelControl14)
        Me.PanelControl1.Controls.Add(Me.TbxPO_NO)
        Me.PanelControl1.Controls.Add(Me.TbxIP_NO)
        Me.PanelControl1.Controls.Add(Me.LlkWH_Code)
        Me.PanelControl1.Controls.Add(Me.TbxRemark)
        Me.PanelControl1.Controls.Add(Me.LabelControl9)
        Me.PanelControl1.Controls.Add(Me.TbxDep_Name)
        Me.PanelControl1.Controls.Add(Me.LlkDep_code)
        Me.PanelControl1.Controls.Add(Me.LabelControl8)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.TbxDel_date)
        Me.PanelControl1.Controls.Add(Me.LabelControl5)
        Me.PanelControl1.Controls.Add(Me.LabelControl4)
        Me.PanelControl1.Controls.Add(Me.LabelControl13)
        Me.PanelControl1.Controls.Add(Me.TbxLastNo)
        Me.PanelControl1.Controls.Add(Me.TbxWH_Name)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Controls.Add(Me.TbxIP_Date)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Location = New System.Drawing.Point(2, 3)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(935, 172)
        Me.PanelControl1.TabIndex = 0
        Me.PanelControl1.Text = "PanelControl1"
        '
        'TbxVCode
        '
        Me.TbxVCode.Location = New System.Drawing.Point(134, 112)
        Me.TbxVCode.Name = "TbxVCode"
        Me.TbxVCode.Size = New System.Drawing.Size(116, 22)
        Me.TbxVCode.TabIndex = 18
        '
        'TbxVABV
        '
        Me.TbxVABV.EnterMoveNextControl = True
        Me.TbxVABV.Location = New System.Drawing.Point(261, 112)
        Me.TbxVABV.Name = "TbxVABV"
        Me.TbxVABV.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxVABV.Properties.Appearance.Options.UseFont = True
        Me.TbxVABV.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxVABV.Properties.ReadOnly = True
        Me.TbxVABV.Size = New System.Drawing.Size(564, 24)
        Me.TbxVABV.TabIndex = 19
        Me.TbxVABV.TabStop = False
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Appearance.Options.UseTextOptions = True
        Me.LabelControl17.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl17.Location = New System.Drawing.Point(80, 116)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(47, 16)
        Me.LabelControl17.TabIndex = 17
        Me.LabelControl17.Text = "สั่งร้าน :"
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Appearance.Options.UseTextOptions = True
        Me.LabelControl14.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl14.Location = New System.Drawing.Point(134, 62)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(295, 16)
        Me.LabelControl14.TabIndex = 13
        Me.LabelControl14.Text = "[กรณีเพิ่มใหม่ ไม่ต้องระบุเลขที่กรอก ระบบจะกำหนดให้]"
        '
        'TbxPO_NO
        '
        Me.TbxPO_NO.Location = New System.Drawing.Point(530, 37)
        Me.TbxPO_NO.Name = "TbxPO_NO"
        Me.TbxPO_NO.Size = New System.Drawing.Size(116, 22)
        Me.TbxPO_NO.TabIndex = 10
        Me.TbxPO_NO.Visible = False
        '
        'TbxIP_NO
        '
        Me.TbxIP_NO.Location = New System.Drawing.Point(134, 37)
        Me.TbxIP_NO.Name = "TbxIP_NO"
        Me.TbxIP_NO.Size = New System.Drawing.Size(116, 22)
        Me.TbxIP_NO.TabIndex = 6
        '
        'LlkWH_Code
        '
        Me.LlkWH_Code.EnterMoveNextControl = True
        Me.LlkWH_Code.Location = New System.Drawing.Point(345, 13)
        Me.LlkWH_Code.Name = "LlkWH_Code"
        Me.LlkWH_Code.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LlkWH_Code.Properties.Appearance.Options.UseFont = True
        Me.LlkWH_Code.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LlkWH_Code.Properties.NullText = ""
        Me.LlkWH_Code.Size = New System.Drawing.Size(95, 22)
        Me.LlkWH_Code.TabIndex = 3
        '
        'TbxRemark
        '
        Me.TbxRemark.EnterMoveNextControl = True
        Me.TbxRemark.Location = New System.Drawing.Point(133, 142)
        Me.TbxRemark.Name = "TbxRemark"
        Me.TbxRemark.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxRemark.Properties.Appearance.Options.UseFont = True
        Me.TbxRemark.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxRemark.Size = New System.Drawing.Size(691, 24)
        Me.TbxRemark.TabIndex = 21
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseTextOptions = True
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl9.Location = New System.Drawing.Point(47, 147)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(80, 16)
        Me.LabelControl9.TabIndex = 20
        Me.LabelControl9.Text = "วัตถุประสงค์ :"
        '
        'TbxDep_Name
        '
        Me.TbxDep_Name.EnterMoveNextControl = True
        Me.TbxDep_Name.Location = New System.Drawing.Point(261, 82)
        Me.TbxDep_Name.Name = "TbxDep_Name"
        Me.TbxDep_Name.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxDep_Name.Properties.Appearance.Options.UseFont = True
        Me.TbxDep_Name.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxDep_Name.Properties.ReadOnly = True
        Me.TbxDep_Name.Size = New System.Drawing.Size(564, 24)
        Me.TbxDep_Name.TabIndex = 16
        Me.TbxDep_Name.TabStop = False
        '
        'LlkDep_code
        '
        Me.LlkDep_code.EnterMoveNextControl = True
        Me.LlkDep_code.Location = New System.Drawing.Point(134, 84)
        Me.LlkDep_code.Name = "LlkDep_code"
        Me.LlkDep_code.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LlkDep_code.Properties.Appearance.Options.UseFont = True
        Me.LlkDep_code.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LlkDep_code.Properties.NullText = ""
        Me.LlkDep_code.Size = New System.Drawing.Size(116, 22)
        Me.LlkDep_code.TabIndex = 15
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseTextOptions = True
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl8.Location = New System.Drawing.Point(83, 88)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(44, 16)
        Me.LabelControl8.TabIndex = 14
        Me.LabelControl8.Text = "แผนก :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.Location = New System.Drawing.Point(456, 40)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(68, 16)
        Me.LabelControl2.TabIndex = 9
        Me.LabelControl2.Text = "เลขที่ P/O :"
        Me.LabelControl2.Visible = False
        '
        'TbxDel_date
        '
        Me.TbxDel_date.EnterMoveNextControl = True
        Me.TbxDel_date.Location = New System.Drawing.Point(730, 36)
        Me.TbxDel_date.Name = "TbxDel_date"
        Me.TbxDel_date.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxDel_date.Properties.Appearance.Options.UseFont = True
        Me.TbxDel_date.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxDel_date.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxDel_date.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxDel_date.Size = New System.Drawing.Size(95, 24)
        Me.TbxDel_date.TabIndex = 12
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseTextOptions = True
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl5.Location = New System.Drawing.Point(657, 39)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(67, 16)
        Me.LabelControl5.TabIndex = 11
        Me.LabelControl5.Text = "กำหนดส่ง :"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.Location = New System.Drawing.Point(53, 40)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(74, 16)
        Me.LabelControl4.TabIndex = 5
        Me.LabelControl4.Text = "เลขที่ขอซื้อ :"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseTextOptions = True
        Me.LabelControl13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl13.Location = New System.Drawing.Point(268, 40)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(71, 16)
        Me.LabelControl13.TabIndex = 7
        Me.LabelControl13.Text = "เลขหลังสุด :"
        '
        'TbxLastNo
        '
        Me.TbxLastNo.EnterMoveNextControl = True
        Me.TbxLastNo.Location = New System.Drawing.Point(345, 36)
        Me.TbxLastNo.Name = "TbxLastNo"
        Me.TbxLastNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxLastNo.Properties.Appearance.Options.UseFont = True
        Me.TbxLastNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxLastNo.Properties.ReadOnly = True
        Me.TbxLastNo.Size = New System.Drawing.Size(95, 24)
        Me.TbxLastNo.TabIndex = 8
        Me.TbxLastNo.TabStop = False
        '
        'TbxWH_Name
        '
        Me.TbxWH_Name.EnterMoveNextControl = True
        Me.TbxWH_Name.Location = New System.Drawing.Point(456, 11)
        Me.TbxWH_Name.Name = "TbxWH_Name"
        Me.TbxWH_Name.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxWH_Name.Properties.Appearance.Options.UseFont = True
        Me.TbxWH_Name.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxWH_Name.Properties.ReadOnly = True
        Me.TbxWH_Name.Size = New System.Drawing.Size(369, 24)
        Me.TbxWH_Name.TabIndex = 4
        Me.TbxWH_Name.TabStop = False
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.Location = New System.Drawing.Point(256, 14)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(83, 16)
        Me.LabelControl3.TabIndex = 2
        Me.LabelControl3.Text = "Warehouse :"
        '
        'TbxIP_Date
        '
        Me.TbxIP_Date.EnterMoveNextControl = True
        Me.TbxIP_Date.Location = New System.Drawing.Point(134, 10)
        Me.TbxIP_Date.Name = "TbxIP_Date"
        Me.TbxIP_Date.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxIP_Date.Properties.Appearance.Options.UseFont = True
        Me.TbxIP_Date.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxIP_Date.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxIP_Date.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxIP_Date.Size = New System.Drawing.Size(116, 24)
        Me.TbxIP_Date.TabIndex = 1
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.Location = New System.Drawing.Point(58, 14)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(69, 16)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "วันที่ขอซื้อ :"
        '
        'btnCLEAR
        '
        Me.btnCLEAR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCLEAR.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnCLEAR.Appearance.Options.UseFont = True
        Me.btnCLEAR.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnCLEAR.Image = Global.EVREREX.My.Resources.Resources.refresh_32
        Me.btnCLEAR.Location = New System.Drawing.Point(783, 592)
        Me.btnCLEAR.Name = "btnCLEAR"
        Me.btnCLEAR.Size = New System.Drawing.Size(86, 42)
        Me.btnCLEAR.TabIndex = 4
        Me.btnCLEAR.Text = "Clear"
        '
        'btnCANCEL
        '
        Me.btnCANCEL.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCANCEL.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnCANCEL.Appearance.Options.UseFont = True
        Me.btnCANCEL.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnCANCEL.Image = Global.EVREREX.My.Resources.Resources.Critical32
        Me.btnCANCEL.Location = New System.Drawing.Point(12, 592)
        Me.btnCANCEL.Name = "btnCANCEL"
        Me.btnCANCEL.Size = New System.Drawing.Size(89, 43)
        Me.btnCANCEL.TabIndex = 7
        Me.btnCANCEL.Text = "Cancel"
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.tbxUPDATE_DATE)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.tbxUSER_ID)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Location = New System.Drawing.Point(107, 592)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(448, 42)
        Me.GroupControl1.TabIndex = 2
        Me.GroupControl1.Text = "GroupControl1"
        '
        'tbxUPDATE_DATE
        '
        Me.tbxUPDATE_DATE.Enabled = False
        Me.tbxUPDATE_DATE.Location = New System.Drawing.Point(317, 10)
        Me.tbxUPDATE_DATE.Name = "tbxUPDATE_DATE"
        Me.tbxUPDATE_DATE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxUPDATE_DATE.Properties.Appearance.Options.UseFont = True
        Me.tbxUPDATE_DATE.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tbxUPDATE_DATE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxUPDATE_DATE.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbxUPDATE_DATE.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.tbxUPDATE_DATE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.tbxUPDATE_DATE.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.tbxUPDATE_DATE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.tbxUPDATE_DATE.Properties.ReadOnly = True
        Me.tbxUPDATE_DATE.Size = New System.Drawing.Size(107, 24)
        Me.tbxUPDATE_DATE.TabIndex = 3
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseTextOptions = True
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl7.Location = New System.Drawing.Point(230, 13)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(81, 16)
        Me.LabelControl7.TabIndex = 2
        Me.LabelControl7.Text = "Updated at :"
        '
        'tbxUSER_ID
        '
        Me.tbxUSER_ID.Enabled = False
        Me.tbxUSER_ID.Location = New System.Drawing.Point(80, 10)
        Me.tbxUSER_ID.Name = "tbxUSER_ID"
        Me.tbxUSER_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxUSER_ID.Properties.Appearance.Options.UseFont = True
        Me.tbxUSER_ID.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tbxUSER_ID.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxUSER_ID.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbxUSER_ID.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.tbxUSER_ID.Properties.AppearanceDisabled.Options.UseFont = True
        Me.tbxUSER_ID.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.tbxUSER_ID.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.tbxUSER_ID.Properties.ReadOnly = True
        Me.tbxUSER_ID.Size = New System.Drawing.Size(107, 24)
        Me.tbxUSER_ID.TabIndex = 1
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseTextOptions = True
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl6.Location = New System.Drawing.Point(18, 13)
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
        Me.btnSAVE.Image = Global.EVREREX.My.Resources.Resources.diskette_32_Green
        Me.btnSAVE.Location = New System.Drawing.Point(692, 592)
        Me.btnSAVE.Name = "btnSAVE"
        Me.btnSAVE.Size = New System.Drawing.Size(85, 43)
        Me.btnSAVE.TabIndex = 3
        Me.btnSAVE.Text = "Save"
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = Global.EVREREX.My.Resources.Resources.header_bg
        Me.Panel1.Controls.Add(Me.lblScreenName)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(971, 44)
        Me.Panel1.TabIndex = 0
        '
        'lblScreenName
        '
        Me.lblScreenName.Appearance.Font = New System.Drawing.Font("Browallia New", 24.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScreenName.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblScreenName.Appearance.Options.UseFont = True
        Me.lblScreenName.Appearance.Options.UseForeColor = True
        Me.lblScreenName.Location = New System.Drawing.Point(17, 3)
        Me.lblScreenName.Name = "lblScreenName"
        Me.lblScreenName.Size = New System.Drawing.Size(365, 41)
        Me.lblScreenName.TabIndex = 0
        Me.lblScreenName.Text = "STP16  กรอกใบขอซื้อ/แจ้งซ่อม สั่งทำ"
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = Global.EVREREX.My.Resources.Resources.header_logo
        Me.PictureBox1.Location = New System.Drawing.Point(901, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'BtnBookPONO
        '
        Me.BtnBookPONO.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnBookPONO.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BtnBookPONO.Appearance.Options.UseFont = True
        Me.BtnBookPONO.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.BtnBookPONO.Image = Global.EVREREX.My.Resources.Resources.add_16x16
        Me.BtnBookPONO.Location = New System.Drawing.Point(561, 592)
        Me.BtnBookPONO.Name = "BtnBookPONO"
        Me.BtnBookPONO.Size = New System.Drawing.Size(125, 43)
        Me.BtnBookPONO.TabIndex = 6
        Me.BtnBookPONO.Text = "Book P/O NO"
        '
        'GroupControl3
        '
        Me.GroupControl3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl3.Controls.Add(Me.GridControl1)
        Me.GroupControl3.Location = New System.Drawing.Point(0, 181)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(939, 321)
        Me.GroupControl3.TabIndex = 1
        Me.GroupControl3.Text = "รายละเอียดใบขอซื้อ"
        '
        'GridControl1
        '
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(2, 20)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ResInt, Me.ResDecimal2, Me.ResDate, Me.ResChecker, Me.ResPCODE})
        Me.GridControl1.Size = New System.Drawing.Size(935, 299)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.UseEmbeddedNavigator = True
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1, Me.DataTable2})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn19, Me.DataColumn20, Me.DataColumn21, Me.DataColumn22, Me.DataColumn23, Me.DataColumn24, Me.DataColumn25, Me.DataColumn32, Me.DataColumn34, Me.DataColumn35, Me.DataColumn38, Me.DataColumn39, Me.DataColumn40})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "PCODE"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "PNAME"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "PSIZE"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "STOCK_QTY"
        Me.DataColumn4.DataType = GetType(Decimal)
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "ORDER_QTY"
        Me.DataColumn5.DataType = GetType(Decimal)
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "REM"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "LPRC"
        Me.DataColumn7.DataType = GetType(Decimal)
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "LDATE"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "LVCODE"
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "ITEM"
        Me.DataColumn19.DataType = GetType(Integer)
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "RCV_QTY2"
        Me.DataColumn20.DataType = GetType(Decimal)
        '
        'DataColumn21
        '
        Me.DataColumn21.ColumnName = "VCODE"
        '
        'DataColumn22
        '
        Me.DataColumn22.ColumnName = "INV_NO"
        '
        'DataColumn23
        '
        Me.DataColumn23.ColumnName = "RCV_DATE"
        '
        'DataColumn24
        '
        Me.DataColumn24.ColumnName = "ORDER_FLAG"
        '
        'DataColumn25
        '
        Me.DataColumn25.ColumnName = "CANCEL_ORDER_FLAG"
        '
        'DataColumn32
        '
        Me.DataColumn32.ColumnName = "SUBITEM"
        '
        'DataColumn34
        '
        Me.DataColumn34.ColumnName = "OLD_ITEM"
        Me.DataColumn34.DataType = GetType(Integer)
        '
        'DataColumn35
        '
        Me.DataColumn35.ColumnName = "DB_FLAG"
        '
        'DataColumn38
        '
        Me.DataColumn38.ColumnName = "PUNIT"
        '
        'DataColumn39
        '
        Me.DataColumn39.Caption = "ORDER_UNIT"
        Me.DataColumn39.ColumnName = "ORDER_UNIT"
        '
        'DataColumn40
        '
        Me.DataColumn40.ColumnName = "ORDER_PACK_QTY"
        Me.DataColumn40.DataType = GetType(Decimal)
        '
        'DataTable2
        '
        Me.DataTable2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn26, Me.DataColumn27, Me.DataColumn28, Me.DataColumn29, Me.DataColumn30, Me.DataColumn31, Me.DataColumn33, Me.DataColumn36, Me.DataColumn37})
        Me.DataTable2.TableName = "Table2"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "PCODE"
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "PNAME"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "PSIZE"
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "STOCK_QTY"
        Me.DataColumn13.DataType = GetType(Decimal)
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "ORDER_QTY"
        Me.DataColumn14.DataType = GetType(Decimal)
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "REM"
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "LPRC"
        Me.DataColumn16.DataType = GetType(Decimal)
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "LDATE"
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "LVCODE"
        '
        'DataColumn26
        '
        Me.DataColumn26.ColumnName = "RCV_QTY2"
        Me.DataColumn26.DataType = GetType(Decimal)
        '
        'DataColumn27
        '
        Me.DataColumn27.ColumnName = "VCODE"
        '
        'DataColumn28
        '
        Me.DataColumn28.ColumnName = "INV_NO"
        '
        'DataColumn29
        '
        Me.DataColumn29.ColumnName = "RCV_DATE"
        '
        'DataColumn30
        '
        Me.DataColumn30.ColumnName = "ORDER_FLAG"
        '
        'DataColumn31
        '
        Me.DataColumn31.ColumnName = "CANCEL_ORDER_FLAG"
        '
        'DataColumn33
        '
        Me.DataColumn33.ColumnName = "SUBITEM"
        '
        'DataColumn36
        '
        Me.DataColumn36.ColumnName = "OLD_ITEM"
        Me.DataColumn36.DataType = GetType(Integer)
        '
        'DataColumn37
        '
        Me.DataColumn37.ColumnName = "DB_FLAG"
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colITEM, Me.colPCODE, Me.colPNAME, Me.colPSIZE, Me.colPUNIT, Me.colSTOCK_QTY, Me.colORDER_QTY, Me.colREM, Me.colRCV_QTY2, Me.colVCODE, Me.colINV_NO, Me.colRCV_DATE, Me.colORDER_FLAG, Me.colCANCEL_ORDER_FLAG, Me.colSUBITEM, Me.colORDER_UNIT, Me.colORDER_PACK_QTY})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsNavigation.AutoFocusNewRow = True
        Me.GridView1.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'colITEM
        '
        Me.colITEM.Caption = "ลำดับที่"
        Me.colITEM.FieldName = "ITEM"
        Me.colITEM.Name = "colITEM"
        Me.colITEM.OptionsColumn.AllowEdit = False
        Me.colITEM.OptionsColumn.AllowFocus = False
        Me.colITEM.Visible = True
        Me.colITEM.VisibleIndex = 0
        Me.colITEM.Width = 61
        '
        'colPCODE
        '
        Me.colPCODE.Caption = "รหัสสินค้า"
        Me.colPCODE.ColumnEdit = Me.ResPCODE
        Me.colPCODE.FieldName = "PCODE"
        Me.colPCODE.Name = "colPCODE"
        Me.colPCODE.Visible = True
        Me.colPCODE.VisibleIndex = 2
        Me.colPCODE.Width = 118
        '
        'ResPCODE
        '
        Me.ResPCODE.AutoHeight = False
        Me.ResPCODE.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ResPCODE.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("PCODE", "รหัสสินค้า", 60), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("PNAME", "ชื่อสินค้า", 70), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("PSIZE", "รุ่น/ขนาด", 70)})
        Me.ResPCODE.DisplayMember = "PCODE"
        Me.ResPCODE.Name = "ResPCODE"
        Me.ResPCODE.NullText = ""
        Me.ResPCODE.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.ResPCODE.ValueMember = "PCODE"
        '
        'colPNAME
        '
        Me.colPNAME.Caption = "ชื่อสินค้า"
        Me.colPNAME.FieldName = "PNAME"
        Me.colPNAME.Name = "colPNAME"
        Me.colPNAME.Visible = True
        Me.colPNAME.VisibleIndex = 3
        Me.colPNAME.Width = 157
        '
        'colPSIZE
        '
        Me.colPSIZE.Caption = "ขนาด, รุ่น"
        Me.colPSIZE.FieldName = "PSIZE"
        Me.colPSIZE.Name = "colPSIZE"
        Me.colPSIZE.Visible = True
        Me.colPSIZE.VisibleIndex = 4
        Me.colPSIZE.Width = 141
        '
        'colPUNIT
        '
        Me.colPUNIT.Caption = "หน่วย (ย่อย)"
        Me.colPUNIT.FieldName = "PUNIT"
        Me.colPUNIT.Name = "colPUNIT"
        Me.colPUNIT.Visible = True
        Me.colPUNIT.VisibleIndex = 7
        '
        'colSTOCK_QTY
        '
        Me.colSTOCK_QTY.Caption = "จำนวนเหลือ(หน่วยย่อย)"
        Me.colSTOCK_QTY.ColumnEdit = Me.ResDecimal2
        Me.colSTOCK_QTY.DisplayFormat.FormatString = "n2"
        Me.colSTOCK_QTY.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSTOCK_QTY.FieldName = "STOCK_QTY"
        Me.colSTOCK_QTY.Name = "colSTOCK_QTY"
        Me.colSTOCK_QTY.Visible = True
        Me.colSTOCK_QTY.VisibleIndex = 8
        Me.colSTOCK_QTY.Width = 130
        '
        'ResDecimal2
        '
        Me.ResDecimal2.AutoHeight = False
        Me.ResDecimal2.Mask.EditMask = "n"
        Me.ResDecimal2.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ResDecimal2.Name = "ResDecimal2"
        '
        'colORDER_QTY
        '
        Me.colORDER_QTY.Caption = "จำนวนสั่ง(หน่วยย่อย)"
        Me.colORDER_QTY.ColumnEdit = Me.ResDecimal2
        Me.colORDER_QTY.DisplayFormat.FormatString = "n2"
        Me.colORDER_QTY.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colORDER_QTY.FieldName = "ORDER_QTY"
        Me.colORDER_QTY.Name = "colORDER_QTY"
        Me.colORDER_QTY.Visible = True
        Me.colORDER_QTY.VisibleIndex = 9
        Me.colORDER_QTY.Width = 121
        '
        'colREM
        '
        Me.colREM.Caption = "ยี่ห้อ, หมายเหตุ"
        Me.colREM.FieldName = "REM"
        Me.colREM.Name = "colREM"
        Me.colREM.Visible = True
        Me.colREM.VisibleIndex = 10
        Me.colREM.Width = 193
        '
        'colRCV_QTY2
        '
        Me.colRCV_QTY2.Caption = "จำนวนรับ"
        Me.colRCV_QTY2.DisplayFormat.FormatString = "n2"
        Me.colRCV_QTY2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRCV_QTY2.FieldName = "RCV_QTY2"
        Me.colRCV_QTY2.Name = "colRCV_QTY2"
        Me.colRCV_QTY2.OptionsColumn.AllowEdit = False
        Me.colRCV_QTY2.OptionsColumn.AllowFocus = False
        Me.colRCV_QTY2.Visible = True
        Me.colRCV_QTY2.VisibleIndex = 11
        '
        'colVCODE
        '
        Me.colVCODE.Caption = "ชื่อร้าน"
        Me.colVCODE.FieldName = "VCODE"
        Me.colVCODE.Name = "colVCODE"
        Me.colVCODE.OptionsColumn.AllowEdit = False
        Me.colVCODE.OptionsColumn.AllowFocus = False
        Me.colVCODE.Visible = True
        Me.colVCODE.VisibleIndex = 12
        '
        'colINV_NO
        '
        Me.colINV_NO.Caption = "เลขที่ INV"
        Me.colINV_NO.FieldName = "INV_NO"
        Me.colINV_NO.Name = "colINV_NO"
        Me.colINV_NO.OptionsColumn.AllowEdit = False
        Me.colINV_NO.OptionsColumn.AllowFocus = False
        Me.colINV_NO.Visible = True
        Me.colINV_NO.VisibleIndex = 13
        '
        'colRCV_DATE
        '
        Me.colRCV_DATE.Caption = "วันที่รับ"
        Me.colRCV_DATE.ColumnEdit = Me.ResDate
        Me.colRCV_DATE.FieldName = "RCV_DATE"
        Me.colRCV_DATE.Name = "colRCV_DATE"
        Me.colRCV_DATE.OptionsColumn.AllowEdit = False
        Me.colRCV_DATE.OptionsColumn.AllowFocus = False
        Me.colRCV_DATE.Visible = True
        Me.colRCV_DATE.VisibleIndex = 14
        '
        'ResDate
        '
        Me.ResDate.AutoHeight = False
        Me.ResDate.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.ResDate.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.ResDate.Mask.ShowPlaceHolders = False
        Me.ResDate.Name = "ResDate"
        '
        'colORDER_FLAG
        '
        Me.colORDER_FLAG.Caption = "สั่งแล้ว"
        Me.colORDER_FLAG.ColumnEdit = Me.ResChecker
        Me.colORDER_FLAG.FieldName = "ORDER_FLAG"
        Me.colORDER_FLAG.Name = "colORDER_FLAG"
        Me.colORDER_FLAG.Visible = True
        Me.colORDER_FLAG.VisibleIndex = 15
        '
        'ResChecker
        '
        Me.ResChecker.AutoHeight = False
        Me.ResChecker.Name = "ResChecker"
        Me.ResChecker.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.ResChecker.ValueChecked = "*"
        Me.ResChecker.ValueUnchecked = Nothing
        '
        'colCANCEL_ORDER_FLAG
        '
        Me.colCANCEL_ORDER_FLAG.Caption = "ยกเลิก"
        Me.colCANCEL_ORDER_FLAG.ColumnEdit = Me.ResChecker
        Me.colCANCEL_ORDER_FLAG.FieldName = "CANCEL_ORDER_FLAG"
        Me.colCANCEL_ORDER_FLAG.Name = "colCANCEL_ORDER_FLAG"
        Me.colCANCEL_ORDER_FLAG.Visible = True
        Me.colCANCEL_ORDER_FLAG.VisibleIndex = 16
        '
        'colSUBITEM
        '
        Me.colSUBITEM.Caption = "ลำดับที่รับ"
        Me.colSUBITEM.FieldName = "SUBITEM"
        Me.colSUBITEM.Name = "colSUBITEM"
        Me.colSUBITEM.OptionsColumn.AllowEdit = False
        Me.colSUBITEM.OptionsColumn.AllowFocus = False
        Me.colSUBITEM.Visible = True
        Me.colSUBITEM.VisibleIndex = 1
        '
        'colORDER_UNIT
        '
        Me.colORDER_UNIT.Caption = "หน่วย (ใหญ่)"
        Me.colORDER_UNIT.FieldName = "ORDER_UNIT"
        Me.colORDER_UNIT.Name = "colORDER_UNIT"
        Me.colORDER_UNIT.Visible = True
        Me.colORDER_UNIT.VisibleIndex = 5
        '
        'colORDER_PACK_QTY
        '
        Me.colORDER_PACK_QTY.Caption = "จำนวนสั่ง (หน่วยใหญ่)"
        Me.colORDER_PACK_QTY.ColumnEdit = Me.ResDecimal2
        Me.colORDER_PACK_QTY.DisplayFormat.FormatString = "n2"
        Me.colORDER_PACK_QTY.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colORDER_PACK_QTY.FieldName = "ORDER_PACK_QTY"
        Me.colORDER_PACK_QTY.Name = "colORDER_PACK_QTY"
        Me.colORDER_PACK_QTY.Visible = True
        Me.colORDER_PACK_QTY.VisibleIndex = 6
        Me.colORDER_PACK_QTY.Width = 130
        '
        'ResInt
        '
        Me.ResInt.AutoHeight = False
        Me.ResInt.Mask.EditMask = "d"
        Me.ResInt.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ResInt.Name = "ResInt"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl1.Appearance.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.Header.Options.UseTextOptions = True
        Me.XtraTabControl1.AppearancePage.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabControl1.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl1.Location = New System.Drawing.Point(12, 50)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(948, 536)
        Me.XtraTabControl1.TabIndex = 1
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3})
        Me.XtraTabControl1.Text = "Data"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage1.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage1.Controls.Add(Me.PanelControl1)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl3)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(939, 502)
        Me.XtraTabPage1.Text = "Data"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage2.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage2.Controls.Add(Me.ReportViewerMini1)
        Me.XtraTabPage2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(939, 502)
        Me.XtraTabPage2.Text = "Report"
        '
        'ReportViewerMini1
        '
        Me.ReportViewerMini1.AutoScroll = True
        Me.ReportViewerMini1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewerMini1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewerMini1.Margin = New System.Windows.Forms.Padding(4)
        Me.ReportViewerMini1.Name = "ReportViewerMini1"
        Me.ReportViewerMini1.Size = New System.Drawing.Size(939, 502)
        Me.ReportViewerMini1.TabIndex = 0
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage3.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage3.Controls.Add(Me.GridControl2)
        Me.XtraTabPage3.Controls.Add(Me.PanelControl2)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(939, 502)
        Me.XtraTabPage3.Text = "Search"
        '
        'GridControl2
        '
        Me.GridControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl2.EmbeddedNavigator.Name = ""
        Me.GridControl2.Location = New System.Drawing.Point(231, 111)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(432, 361)
        Me.GridControl2.TabIndex = 1
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.OptionsView.ShowIndicator = False
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.BtnSearch)
        Me.PanelControl2.Controls.Add(Me.TbxSearchPSIZE)
        Me.PanelControl2.Controls.Add(Me.LabelControl11)
        Me.PanelControl2.Controls.Add(Me.TbxSearchPCODE)
        Me.PanelControl2.Controls.Add(Me.TbxSearchPNAME)
        Me.PanelControl2.Controls.Add(Me.LabelControl12)
        Me.PanelControl2.Controls.Add(Me.LabelControl10)
        Me.PanelControl2.Location = New System.Drawing.Point(231, 3)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(432, 102)
        Me.PanelControl2.TabIndex = 0
        Me.PanelControl2.Text = "PanelControl2"
        '
        'BtnSearch
        '
        Me.BtnSearch.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSearch.Appearance.Options.UseFont = True
        Me.BtnSearch.Image = Global.EVREREX.My.Resources.Resources.Magnifier2
        Me.BtnSearch.Location = New System.Drawing.Point(272, 27)
        Me.BtnSearch.Name = "BtnSearch"
        Me.BtnSearch.Size = New System.Drawing.Size(101, 35)
        Me.BtnSearch.TabIndex = 20
        Me.BtnSearch.Text = "ค้นหา"
        '
        'TbxSearchPSIZE
        '
        Me.TbxSearchPSIZE.EnterMoveNextControl = True
        Me.TbxSearchPSIZE.Location = New System.Drawing.Point(104, 68)
        Me.TbxSearchPSIZE.Name = "TbxSearchPSIZE"
        Me.TbxSearchPSIZE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxSearchPSIZE.Properties.Appearance.Options.UseFont = True
        Me.TbxSearchPSIZE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxSearchPSIZE.Size = New System.Drawing.Size(119, 24)
        Me.TbxSearchPSIZE.TabIndex = 19
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseTextOptions = True
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl11.Location = New System.Drawing.Point(55, 73)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(43, 16)
        Me.LabelControl11.TabIndex = 18
        Me.LabelControl11.Text = "ขนาด :"
        '
        'TbxSearchPCODE
        '
        Me.TbxSearchPCODE.EnterMoveNextControl = True
        Me.TbxSearchPCODE.Location = New System.Drawing.Point(104, 8)
        Me.TbxSearchPCODE.Name = "TbxSearchPCODE"
        Me.TbxSearchPCODE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxSearchPCODE.Properties.Appearance.Options.UseFont = True
        Me.TbxSearchPCODE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxSearchPCODE.Size = New System.Drawing.Size(119, 24)
        Me.TbxSearchPCODE.TabIndex = 19
        '
        'TbxSearchPNAME
        '
        Me.TbxSearchPNAME.EnterMoveNextControl = True
        Me.TbxSearchPNAME.Location = New System.Drawing.Point(104, 38)
        Me.TbxSearchPNAME.Name = "TbxSearchPNAME"
        Me.TbxSearchPNAME.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxSearchPNAME.Properties.Appearance.Options.UseFont = True
        Me.TbxSearchPNAME.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxSearchPNAME.Size = New System.Drawing.Size(119, 24)
        Me.TbxSearchPNAME.TabIndex = 19
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseTextOptions = True
        Me.LabelControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl12.Location = New System.Drawing.Point(32, 13)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(66, 16)
        Me.LabelControl12.TabIndex = 18
        Me.LabelControl12.Text = "รหัสสินค้า :"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseTextOptions = True
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl10.Location = New System.Drawing.Point(38, 43)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl10.TabIndex = 18
        Me.LabelControl10.Text = "ชื่อสินค้า :"
        '
        'BtnPrint
        '
        Me.BtnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnPrint.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BtnPrint.Appearance.Options.UseFont = True
        Me.BtnPrint.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.BtnPrint.Image = Global.EVREREX.My.Resources.Resources.iCandy_Junior_023_25
        Me.BtnPrint.Location = New System.Drawing.Point(875, 592)
        Me.BtnPrint.Name = "BtnPrint"
        Me.BtnPrint.Size = New System.Drawing.Size(85, 43)
        Me.BtnPrint.TabIndex = 5
        Me.BtnPrint.Text = "Print"
        '
        'STP16
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(971, 645)
        Me.Controls.Add(Me.BtnPrint)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.BtnBookPONO)
        Me.Controls.Add(Me.btnCLEAR)
        Me.Controls.Add(Me.btnCANCEL)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.btnSAVE)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "STP16"
        Me.Text = "STP16"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.TbxVABV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LlkWH_Code.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRemark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDep_Name.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LlkDep_code.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDel_date.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLastNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxWH_Name.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxIP_Date.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.tbxUPDATE_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxUSER_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResPCODE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResDecimal2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResChecker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResInt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.TbxSearchPSIZE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSearchPCODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSearchPNAME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
