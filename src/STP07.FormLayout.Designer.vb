Partial Class STP07
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblScreenName = New DevExpress.XtraEditors.LabelControl
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl
        Me.btnClearPcode = New DevExpress.XtraEditors.SimpleButton
        Me.btnSearch = New DevExpress.XtraEditors.SimpleButton
        Me.TextEdit3 = New DevExpress.XtraEditors.TextEdit
        Me.TbxPcode = New DevExpress.XtraEditors.TextEdit
        Me.GridControl5 = New DevExpress.XtraGrid.GridControl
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
        Me.DataColumn12 = New System.Data.DataColumn
        Me.DataColumn13 = New System.Data.DataColumn
        Me.DataColumn14 = New System.Data.DataColumn
        Me.DataColumn57 = New System.Data.DataColumn
        Me.DataColumn65 = New System.Data.DataColumn
        Me.DataTable2 = New System.Data.DataTable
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
        Me.DataColumn58 = New System.Data.DataColumn
        Me.DataColumn63 = New System.Data.DataColumn
        Me.DataColumn66 = New System.Data.DataColumn
        Me.DataTable3 = New System.Data.DataTable
        Me.DataColumn29 = New System.Data.DataColumn
        Me.DataColumn30 = New System.Data.DataColumn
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
        Me.DataColumn41 = New System.Data.DataColumn
        Me.DataColumn42 = New System.Data.DataColumn
        Me.DataColumn59 = New System.Data.DataColumn
        Me.DataColumn67 = New System.Data.DataColumn
        Me.DataTable4 = New System.Data.DataTable
        Me.DataColumn43 = New System.Data.DataColumn
        Me.DataColumn44 = New System.Data.DataColumn
        Me.DataColumn45 = New System.Data.DataColumn
        Me.DataColumn46 = New System.Data.DataColumn
        Me.DataColumn47 = New System.Data.DataColumn
        Me.DataColumn48 = New System.Data.DataColumn
        Me.DataColumn49 = New System.Data.DataColumn
        Me.DataColumn50 = New System.Data.DataColumn
        Me.DataColumn51 = New System.Data.DataColumn
        Me.DataColumn52 = New System.Data.DataColumn
        Me.DataColumn53 = New System.Data.DataColumn
        Me.DataColumn54 = New System.Data.DataColumn
        Me.DataColumn55 = New System.Data.DataColumn
        Me.DataColumn56 = New System.Data.DataColumn
        Me.DataColumn60 = New System.Data.DataColumn
        Me.DataColumn64 = New System.Data.DataColumn
        Me.DataColumn68 = New System.Data.DataColumn
        Me.DataTable5 = New System.Data.DataTable
        Me.DataColumn61 = New System.Data.DataColumn
        Me.DataColumn62 = New System.Data.DataColumn
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colPCODE1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.PicEMP = New DevExpress.XtraEditors.PictureEdit
        Me.TbxLastRefNo = New DevExpress.XtraEditors.TextEdit
        Me.TbxLastReturnNo = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.TbxGCode = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.TbxGName = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.TbxEmpCode = New EVREREX.textboxSearchPFRF
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.TbxEmpName = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.TbxDate = New DevExpress.XtraEditors.TextEdit
        Me.btnCLEAR = New DevExpress.XtraEditors.SimpleButton
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.TbxUPDATE_DATE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.TbxUSER_ID = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colYEAR = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colREFNO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colOBJECT_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colWITHDRAW_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colREALDATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPCODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colOBJECT_NAME = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colOBJECT_SIZE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCURRENT_PRC = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colISSUE_ACODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colISSUE_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSERIAL_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colREMARK = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSEC_FLAG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResCheck = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.BtnEdit = New DevExpress.XtraEditors.SimpleButton
        Me.ChkLOSS_FLAG = New DevExpress.XtraEditors.CheckEdit
        Me.ChkDAMAGE_FLAG = New DevExpress.XtraEditors.CheckEdit
        Me.PicOBJECT = New DevExpress.XtraEditors.PictureEdit
        Me.BtnReturn = New DevExpress.XtraEditors.SimpleButton
        Me.BtnWithdraw = New DevExpress.XtraEditors.SimpleButton
        Me.BtnCancelWithdraw = New DevExpress.XtraEditors.SimpleButton
        Me.TextEdit15 = New DevExpress.XtraEditors.TextEdit
        Me.GTbxREALDATE = New DevExpress.XtraEditors.TextEdit
        Me.GTbxREMARK = New DevExpress.XtraEditors.TextEdit
        Me.GTbxLastReturnNo = New DevExpress.XtraEditors.TextEdit
        Me.GTbxREFNO = New DevExpress.XtraEditors.TextEdit
        Me.GTbxSERIAL_NO = New DevExpress.XtraEditors.TextEdit
        Me.GTbxISSUE_NO = New DevExpress.XtraEditors.TextEdit
        Me.GTbxOBJECT_NO = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit
        Me.GTbxPRC = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit9 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit12 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit13 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit8 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit6 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit7 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit5 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit4 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit14 = New DevExpress.XtraEditors.TextEdit
        Me.GTbxACODE = New DevExpress.XtraEditors.TextEdit
        Me.GTbxOBJECT_SIZE = New DevExpress.XtraEditors.TextEdit
        Me.GTbxOBJECT_NAME = New DevExpress.XtraEditors.TextEdit
        Me.GTbxPCODE = New DevExpress.XtraEditors.TextEdit
        Me.ChkSEC_FLAG = New DevExpress.XtraEditors.CheckEdit
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.BtnReturnLoss = New DevExpress.XtraEditors.SimpleButton
        Me.BtnReturnDamage = New DevExpress.XtraEditors.SimpleButton
        Me.BtnReturnNormal = New DevExpress.XtraEditors.SimpleButton
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colYEAR1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colREALDATE1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSTATUS = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRETURN_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRETURN_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.GridControl4 = New DevExpress.XtraGrid.GridControl
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colYEAR3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colREALDATE3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRETURN_NO1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn32 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn33 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn34 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn35 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn36 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn37 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn38 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn39 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn40 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemCheckEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.BtnPrintReturn = New DevExpress.XtraEditors.SimpleButton
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colYEAR2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colREALDATE2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.BtnPrintWithdraw = New DevExpress.XtraEditors.SimpleButton
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage
        Me.ReportViewerMini1 = New EVREREX.ReportViewerMini
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage
        Me.ReportViewerMini2 = New EVREREX.ReportViewerMini
        Me.BtnPrintHistory = New DevExpress.XtraEditors.SimpleButton
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPcode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEMP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLastRefNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLastReturnNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxGCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxGName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxEmpName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.TbxUPDATE_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUSER_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResCheck, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.ChkLOSS_FLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkDAMAGE_FLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicOBJECT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit15.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxREALDATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxREMARK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxLastReturnNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxREFNO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxSERIAL_NO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxISSUE_NO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxOBJECT_NO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxPRC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit14.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxACODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxOBJECT_SIZE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxOBJECT_NAME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxPCODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkSEC_FLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage4.SuspendLayout()
        Me.XtraTabPage5.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = Global.EVREREX.My.Resources.Resources.header_bg
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.lblScreenName)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(992, 37)
        Me.Panel1.TabIndex = 0
        '
        'lblScreenName
        '
        Me.lblScreenName.Appearance.Font = New System.Drawing.Font("Browallia New", 24.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScreenName.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblScreenName.Appearance.Options.UseFont = True
        Me.lblScreenName.Appearance.Options.UseForeColor = True
        Me.lblScreenName.Location = New System.Drawing.Point(20, 0)
        Me.lblScreenName.Name = "lblScreenName"
        Me.lblScreenName.Size = New System.Drawing.Size(470, 41)
        Me.lblScreenName.TabIndex = 0
        Me.lblScreenName.Text = "STP07 รายการเบิก/คืนของใช้ส่วนตัวใน STORE "
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = Global.EVREREX.My.Resources.Resources.header_logo
        Me.PictureBox1.Location = New System.Drawing.Point(951, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(41, 37)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.GroupControl4)
        Me.PanelControl1.Controls.Add(Me.PicEMP)
        Me.PanelControl1.Controls.Add(Me.TbxLastRefNo)
        Me.PanelControl1.Controls.Add(Me.TbxLastReturnNo)
        Me.PanelControl1.Controls.Add(Me.LabelControl4)
        Me.PanelControl1.Controls.Add(Me.TbxGCode)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.TbxGName)
        Me.PanelControl1.Controls.Add(Me.LabelControl8)
        Me.PanelControl1.Controls.Add(Me.TbxEmpCode)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Controls.Add(Me.TbxEmpName)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.TbxDate)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 40)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(968, 155)
        Me.PanelControl1.TabIndex = 1
        Me.PanelControl1.Text = "PanelControl1"
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.btnClearPcode)
        Me.GroupControl4.Controls.Add(Me.btnSearch)
        Me.GroupControl4.Controls.Add(Me.TextEdit3)
        Me.GroupControl4.Controls.Add(Me.TbxPcode)
        Me.GroupControl4.Controls.Add(Me.GridControl5)
        Me.GroupControl4.Location = New System.Drawing.Point(600, 4)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(363, 146)
        Me.GroupControl4.TabIndex = 18
        Me.GroupControl4.Text = "กรอกหาเลขที่วัสดุ"
        '
        'btnClearPcode
        '
        Me.btnClearPcode.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClearPcode.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnClearPcode.Appearance.Options.UseFont = True
        Me.btnClearPcode.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnClearPcode.Location = New System.Drawing.Point(310, 22)
        Me.btnClearPcode.Name = "btnClearPcode"
        Me.btnClearPcode.Size = New System.Drawing.Size(48, 21)
        Me.btnClearPcode.TabIndex = 3
        Me.btnClearPcode.Text = "Clear"
        '
        'btnSearch
        '
        Me.btnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnSearch.Appearance.Options.UseFont = True
        Me.btnSearch.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnSearch.Image = Global.EVREREX.My.Resources.Resources.Magnifier2
        Me.btnSearch.Location = New System.Drawing.Point(232, 22)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(72, 21)
        Me.btnSearch.TabIndex = 2
        Me.btnSearch.Text = "Search"
        '
        'TextEdit3
        '
        Me.TextEdit3.EditValue = "รหัสสินค้าแยกประเภท"
        Me.TextEdit3.Enabled = False
        Me.TextEdit3.Location = New System.Drawing.Point(6, 23)
        Me.TextEdit3.Name = "TextEdit3"
        Me.TextEdit3.Properties.Appearance.BackColor = System.Drawing.Color.Silver
        Me.TextEdit3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit3.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit3.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit3.Properties.Appearance.Options.UseFont = True
        Me.TextEdit3.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit3.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit3.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit3.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit3.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit3.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit3.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit3.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit3.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit3.Size = New System.Drawing.Size(116, 20)
        Me.TextEdit3.TabIndex = 0
        '
        'TbxPcode
        '
        Me.TbxPcode.EnterMoveNextControl = True
        Me.TbxPcode.Location = New System.Drawing.Point(122, 23)
        Me.TbxPcode.Name = "TbxPcode"
        Me.TbxPcode.Size = New System.Drawing.Size(104, 20)
        Me.TbxPcode.TabIndex = 1
        '
        'GridControl5
        '
        Me.GridControl5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl5.DataMember = "Table5"
        Me.GridControl5.DataSource = Me.DataSet1
        '
        'GridControl5.EmbeddedNavigator
        '
        Me.GridControl5.EmbeddedNavigator.Name = ""
        Me.GridControl5.Location = New System.Drawing.Point(5, 47)
        Me.GridControl5.MainView = Me.GridView5
        Me.GridControl5.Name = "GridControl5"
        Me.GridControl5.Size = New System.Drawing.Size(353, 94)
        Me.GridControl5.TabIndex = 4
        Me.GridControl5.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView5})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1, Me.DataTable2, Me.DataTable3, Me.DataTable4, Me.DataTable5})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn57, Me.DataColumn65})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "EMP_CODE"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "REFNO"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "WITHDRAW_DATE"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "PCODE"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "OBJECT_NO"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "ISSUE_ACODE"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "SEC_FLAG"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "OBJECT_NAME"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "OBJECT_SIZE"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "CURRENT_PRC"
        Me.DataColumn10.DataType = GetType(Decimal)
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "SERIAL_NO"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "REMARK"
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "PHOTO"
        Me.DataColumn13.DataType = GetType(Byte())
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "ISSUE_NO"
        '
        'DataColumn57
        '
        Me.DataColumn57.ColumnName = "YEAR"
        '
        'DataColumn65
        '
        Me.DataColumn65.ColumnName = "REALDATE"
        '
        'DataTable2
        '
        Me.DataTable2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn20, Me.DataColumn21, Me.DataColumn22, Me.DataColumn23, Me.DataColumn24, Me.DataColumn25, Me.DataColumn26, Me.DataColumn27, Me.DataColumn28, Me.DataColumn58, Me.DataColumn63, Me.DataColumn66})
        Me.DataTable2.TableName = "Table2"
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "REFNO"
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "STATUS"
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "WITHDRAW_DATE"
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "RETURN_DATE"
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "PCODE"
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "OBJECT_NO"
        '
        'DataColumn21
        '
        Me.DataColumn21.ColumnName = "ISSUE_NO"
        '
        'DataColumn22
        '
        Me.DataColumn22.ColumnName = "ISSUE_ACODE"
        '
        'DataColumn23
        '
        Me.DataColumn23.ColumnName = "SEC_FLAG"
        '
        'DataColumn24
        '
        Me.DataColumn24.ColumnName = "CURRENT_PRC"
        Me.DataColumn24.DataType = GetType(Decimal)
        '
        'DataColumn25
        '
        Me.DataColumn25.ColumnName = "OBJECT_NAME"
        '
        'DataColumn26
        '
        Me.DataColumn26.ColumnName = "OBJECT_SIZE"
        '
        'DataColumn27
        '
        Me.DataColumn27.ColumnName = "SERIAL_NO"
        '
        'DataColumn28
        '
        Me.DataColumn28.ColumnName = "REMARK"
        '
        'DataColumn58
        '
        Me.DataColumn58.ColumnName = "YEAR"
        '
        'DataColumn63
        '
        Me.DataColumn63.ColumnName = "RETURN_NO"
        '
        'DataColumn66
        '
        Me.DataColumn66.ColumnName = "REALDATE"
        '
        'DataTable3
        '
        Me.DataTable3.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn29, Me.DataColumn30, Me.DataColumn31, Me.DataColumn32, Me.DataColumn33, Me.DataColumn34, Me.DataColumn35, Me.DataColumn36, Me.DataColumn37, Me.DataColumn38, Me.DataColumn39, Me.DataColumn40, Me.DataColumn41, Me.DataColumn42, Me.DataColumn59, Me.DataColumn67})
        Me.DataTable3.TableName = "Table3"
        '
        'DataColumn29
        '
        Me.DataColumn29.ColumnName = "REFNO"
        '
        'DataColumn30
        '
        Me.DataColumn30.ColumnName = "STATUS"
        '
        'DataColumn31
        '
        Me.DataColumn31.ColumnName = "WITHDRAW_DATE"
        '
        'DataColumn32
        '
        Me.DataColumn32.ColumnName = "RETURN_DATE"
        '
        'DataColumn33
        '
        Me.DataColumn33.ColumnName = "PCODE"
        '
        'DataColumn34
        '
        Me.DataColumn34.ColumnName = "OBJECT_NO"
        '
        'DataColumn35
        '
        Me.DataColumn35.ColumnName = "ISSUE_NO"
        '
        'DataColumn36
        '
        Me.DataColumn36.ColumnName = "ISSUE_ACODE"
        '
        'DataColumn37
        '
        Me.DataColumn37.ColumnName = "SEC_FLAG"
        '
        'DataColumn38
        '
        Me.DataColumn38.ColumnName = "CURRENT_PRC"
        Me.DataColumn38.DataType = GetType(Decimal)
        '
        'DataColumn39
        '
        Me.DataColumn39.ColumnName = "OBJECT_NAME"
        '
        'DataColumn40
        '
        Me.DataColumn40.ColumnName = "OBJECT_SIZE"
        '
        'DataColumn41
        '
        Me.DataColumn41.ColumnName = "SERIAL_NO"
        '
        'DataColumn42
        '
        Me.DataColumn42.ColumnName = "REMARK"
        '
        'DataColumn59
        '
        Me.DataColumn59.ColumnName = "YEAR"
        '
        'DataColumn67
        '
        Me.DataColumn67.ColumnName = "REALDATE"
        '
        'DataTable4
        '
        Me.DataTable4.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn43, Me.DataColumn44, Me.DataColumn45, Me.DataColumn46, Me.DataColumn47, Me.DataColumn48, Me.DataColumn49, Me.DataColumn50, Me.DataColumn51, Me.DataColumn52, Me.DataColumn53, Me.DataColumn54, Me.DataColumn55, Me.DataColumn56, Me.DataColumn60, Me.DataColumn64, Me.DataColumn68})
        Me.DataTable4.TableName = "Table4"
        '
        'DataColumn43
        '
        Me.DataColumn43.ColumnName = "REFNO"
        '
        'DataColumn44
        '
        Me.DataColumn44.ColumnName = "STATUS"
        '
        'DataColumn45
        '
        Me.DataColumn45.ColumnName = "WITHDRAW_DATE"
        '
        'DataColumn46
        '
        Me.DataColumn46.ColumnName = "RETURN_DATE"
        '
        'DataColumn47
        '
        Me.DataColumn47.ColumnName = "PCODE"
        '
        'DataColumn48
        '
        Me.DataColumn48.ColumnName = "OBJECT_NO"
        '
        'DataColumn49
        '
        Me.DataColumn49.ColumnName = "ISSUE_NO"
        '
        'DataColumn50
        '
        Me.DataColumn50.ColumnName = "ISSUE_ACODE"
        '
        'DataColumn51
        '
        Me.DataColumn51.ColumnName = "SEC_FLAG"
        '
        'DataColumn52
        '
        Me.DataColumn52.ColumnName = "CURRENT_PRC"
        Me.DataColumn52.DataType = GetType(Decimal)
        '
        'DataColumn53
        '
        Me.DataColumn53.ColumnName = "OBJECT_NAME"
        '
        'DataColumn54
        '
        Me.DataColumn54.ColumnName = "OBJECT_SIZE"
        '
        'DataColumn55
        '
        Me.DataColumn55.ColumnName = "SERIAL_NO"
        '
        'DataColumn56
        '
        Me.DataColumn56.ColumnName = "REMARK"
        '
        'DataColumn60
        '
        Me.DataColumn60.ColumnName = "YEAR"
        '
        'DataColumn64
        '
        Me.DataColumn64.ColumnName = "RETURN_NO"
        '
        'DataColumn68
        '
        Me.DataColumn68.ColumnName = "REALDATE"
        '
        'DataTable5
        '
        Me.DataTable5.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn61, Me.DataColumn62})
        Me.DataTable5.TableName = "Table5"
        '
        'DataColumn61
        '
        Me.DataColumn61.ColumnName = "PCODE"
        '
        'DataColumn62
        '
        Me.DataColumn62.ColumnName = "OBJECT_NO"
        '
        'GridView5
        '
        Me.GridView5.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView5.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView5.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView5.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPCODE1, Me.GridColumn15})
        Me.GridView5.GridControl = Me.GridControl5
        Me.GridView5.Name = "GridView5"
        Me.GridView5.OptionsView.ShowGroupPanel = False
        Me.GridView5.OptionsView.ShowIndicator = False
        '
        'colPCODE1
        '
        Me.colPCODE1.Caption = "รหัสสินค้าแยกประเภท"
        Me.colPCODE1.FieldName = "PCODE"
        Me.colPCODE1.Name = "colPCODE1"
        Me.colPCODE1.Visible = True
        Me.colPCODE1.VisibleIndex = 0
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "เลขที่วัสดุ"
        Me.GridColumn15.FieldName = "OBJECT_NO"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 1
        '
        'PicEMP
        '
        Me.PicEMP.Location = New System.Drawing.Point(420, 3)
        Me.PicEMP.Name = "PicEMP"
        Me.PicEMP.Properties.ShowMenu = False
        Me.PicEMP.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PicEMP.Size = New System.Drawing.Size(170, 147)
        Me.PicEMP.TabIndex = 8
        Me.PicEMP.Visible = False
        '
        'TbxLastRefNo
        '
        Me.TbxLastRefNo.Location = New System.Drawing.Point(296, 12)
        Me.TbxLastRefNo.Name = "TbxLastRefNo"
        Me.TbxLastRefNo.Properties.Appearance.BackColor = System.Drawing.Color.OldLace
        Me.TbxLastRefNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxLastRefNo.Properties.Appearance.Options.UseBackColor = True
        Me.TbxLastRefNo.Properties.Appearance.Options.UseFont = True
        Me.TbxLastRefNo.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxLastRefNo.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TbxLastRefNo.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TbxLastRefNo.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TbxLastRefNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxLastRefNo.Properties.ReadOnly = True
        Me.TbxLastRefNo.Size = New System.Drawing.Size(115, 24)
        Me.TbxLastRefNo.TabIndex = 6
        Me.TbxLastRefNo.TabStop = False
        '
        'TbxLastReturnNo
        '
        Me.TbxLastReturnNo.Location = New System.Drawing.Point(296, 41)
        Me.TbxLastReturnNo.Name = "TbxLastReturnNo"
        Me.TbxLastReturnNo.Properties.Appearance.BackColor = System.Drawing.Color.OldLace
        Me.TbxLastReturnNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxLastReturnNo.Properties.Appearance.Options.UseBackColor = True
        Me.TbxLastReturnNo.Properties.Appearance.Options.UseFont = True
        Me.TbxLastReturnNo.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxLastReturnNo.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TbxLastReturnNo.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TbxLastReturnNo.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TbxLastReturnNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxLastReturnNo.Properties.ReadOnly = True
        Me.TbxLastReturnNo.Size = New System.Drawing.Size(115, 24)
        Me.TbxLastReturnNo.TabIndex = 6
        Me.TbxLastReturnNo.TabStop = False
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.Location = New System.Drawing.Point(201, 17)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(89, 16)
        Me.LabelControl4.TabIndex = 5
        Me.LabelControl4.Text = "เลขที่ยืมล่าสุด :"
        '
        'TbxGCode
        '
        Me.TbxGCode.Location = New System.Drawing.Point(92, 99)
        Me.TbxGCode.Name = "TbxGCode"
        Me.TbxGCode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxGCode.Properties.Appearance.Options.UseFont = True
        Me.TbxGCode.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxGCode.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TbxGCode.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TbxGCode.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TbxGCode.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxGCode.Properties.ReadOnly = True
        Me.TbxGCode.Size = New System.Drawing.Size(95, 24)
        Me.TbxGCode.TabIndex = 6
        Me.TbxGCode.TabStop = False
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.Location = New System.Drawing.Point(201, 46)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(89, 16)
        Me.LabelControl2.TabIndex = 5
        Me.LabelControl2.Text = "เลขที่คืนล่าสุด :"
        '
        'TbxGName
        '
        Me.TbxGName.Location = New System.Drawing.Point(193, 99)
        Me.TbxGName.Name = "TbxGName"
        Me.TbxGName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxGName.Properties.Appearance.Options.UseFont = True
        Me.TbxGName.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxGName.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TbxGName.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TbxGName.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TbxGName.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxGName.Properties.ReadOnly = True
        Me.TbxGName.Size = New System.Drawing.Size(218, 24)
        Me.TbxGName.TabIndex = 7
        Me.TbxGName.TabStop = False
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseTextOptions = True
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl8.Location = New System.Drawing.Point(20, 104)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(66, 16)
        Me.LabelControl8.TabIndex = 5
        Me.LabelControl8.Text = "หน่วยงาน :"
        '
        'TbxEmpCode
        '
        Me.TbxEmpCode.Location = New System.Drawing.Point(92, 71)
        Me.TbxEmpCode.Name = "TbxEmpCode"
        Me.TbxEmpCode.Size = New System.Drawing.Size(95, 23)
        Me.TbxEmpCode.TabIndex = 3
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.Location = New System.Drawing.Point(22, 75)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(64, 16)
        Me.LabelControl3.TabIndex = 2
        Me.LabelControl3.Text = "รหัสผู้เบิก :"
        '
        'TbxEmpName
        '
        Me.TbxEmpName.Location = New System.Drawing.Point(193, 70)
        Me.TbxEmpName.Name = "TbxEmpName"
        Me.TbxEmpName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxEmpName.Properties.Appearance.Options.UseFont = True
        Me.TbxEmpName.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxEmpName.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TbxEmpName.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TbxEmpName.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TbxEmpName.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxEmpName.Properties.ReadOnly = True
        Me.TbxEmpName.Size = New System.Drawing.Size(218, 24)
        Me.TbxEmpName.TabIndex = 4
        Me.TbxEmpName.TabStop = False
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.Location = New System.Drawing.Point(15, 46)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(71, 16)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "ประจำวันที่ :"
        '
        'TbxDate
        '
        Me.TbxDate.EnterMoveNextControl = True
        Me.TbxDate.Location = New System.Drawing.Point(92, 41)
        Me.TbxDate.Name = "TbxDate"
        Me.TbxDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxDate.Properties.Appearance.Options.UseFont = True
        Me.TbxDate.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxDate.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Strong
        Me.TbxDate.Properties.Mask.EditMask = "([012]?[1-9]|[123]0|31)/(0?[1-9]|1[012])/([123][0-9])?[0-9][0-9]"
        Me.TbxDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxDate.Size = New System.Drawing.Size(95, 24)
        Me.TbxDate.TabIndex = 1
        '
        'btnCLEAR
        '
        Me.btnCLEAR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCLEAR.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnCLEAR.Appearance.Options.UseFont = True
        Me.btnCLEAR.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnCLEAR.Image = Global.EVREREX.My.Resources.Resources.refresh_32
        Me.btnCLEAR.Location = New System.Drawing.Point(868, 638)
        Me.btnCLEAR.Name = "btnCLEAR"
        Me.btnCLEAR.Size = New System.Drawing.Size(103, 42)
        Me.btnCLEAR.TabIndex = 4
        Me.btnCLEAR.Text = "Clear"
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.TbxUPDATE_DATE)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.TbxUSER_ID)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 638)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(590, 42)
        Me.GroupControl1.TabIndex = 3
        Me.GroupControl1.Text = "GroupControl1"
        '
        'TbxUPDATE_DATE
        '
        Me.TbxUPDATE_DATE.Location = New System.Drawing.Point(317, 10)
        Me.TbxUPDATE_DATE.Name = "TbxUPDATE_DATE"
        Me.TbxUPDATE_DATE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxUPDATE_DATE.Properties.Appearance.Options.UseFont = True
        Me.TbxUPDATE_DATE.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TbxUPDATE_DATE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxUPDATE_DATE.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TbxUPDATE_DATE.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TbxUPDATE_DATE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TbxUPDATE_DATE.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TbxUPDATE_DATE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxUPDATE_DATE.Properties.ReadOnly = True
        Me.TbxUPDATE_DATE.Size = New System.Drawing.Size(255, 24)
        Me.TbxUPDATE_DATE.TabIndex = 3
        Me.TbxUPDATE_DATE.TabStop = False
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
        'TbxUSER_ID
        '
        Me.TbxUSER_ID.Location = New System.Drawing.Point(80, 10)
        Me.TbxUSER_ID.Name = "TbxUSER_ID"
        Me.TbxUSER_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxUSER_ID.Properties.Appearance.Options.UseFont = True
        Me.TbxUSER_ID.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TbxUSER_ID.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxUSER_ID.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TbxUSER_ID.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TbxUSER_ID.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TbxUSER_ID.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TbxUSER_ID.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxUSER_ID.Properties.ReadOnly = True
        Me.TbxUSER_ID.Size = New System.Drawing.Size(107, 24)
        Me.TbxUSER_ID.TabIndex = 1
        Me.TbxUSER_ID.TabStop = False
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
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        '
        'GridControl1.EmbeddedNavigator
        '
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(3, 87)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ResCheck})
        Me.GridControl1.Size = New System.Drawing.Size(953, 311)
        Me.GridControl1.TabIndex = 25
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colYEAR, Me.colREFNO, Me.colOBJECT_NO, Me.colWITHDRAW_DATE, Me.colREALDATE, Me.colPCODE, Me.colOBJECT_NAME, Me.colOBJECT_SIZE, Me.colCURRENT_PRC, Me.colISSUE_ACODE, Me.colISSUE_NO, Me.colSERIAL_NO, Me.colREMARK, Me.colSEC_FLAG})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsCustomization.AllowColumnMoving = False
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'colYEAR
        '
        Me.colYEAR.Caption = "ปี"
        Me.colYEAR.FieldName = "YEAR"
        Me.colYEAR.Name = "colYEAR"
        Me.colYEAR.Visible = True
        Me.colYEAR.VisibleIndex = 0
        Me.colYEAR.Width = 36
        '
        'colREFNO
        '
        Me.colREFNO.Caption = "เลขที่ใบเบิก"
        Me.colREFNO.FieldName = "REFNO"
        Me.colREFNO.Name = "colREFNO"
        Me.colREFNO.Visible = True
        Me.colREFNO.VisibleIndex = 1
        Me.colREFNO.Width = 83
        '
        'colOBJECT_NO
        '
        Me.colOBJECT_NO.Caption = "เลขที่วัสดุ"
        Me.colOBJECT_NO.FieldName = "OBJECT_NO"
        Me.colOBJECT_NO.Name = "colOBJECT_NO"
        Me.colOBJECT_NO.Visible = True
        Me.colOBJECT_NO.VisibleIndex = 2
        Me.colOBJECT_NO.Width = 85
        '
        'colWITHDRAW_DATE
        '
        Me.colWITHDRAW_DATE.Caption = "วันที่เบิก"
        Me.colWITHDRAW_DATE.FieldName = "WITHDRAW_DATE"
        Me.colWITHDRAW_DATE.Name = "colWITHDRAW_DATE"
        Me.colWITHDRAW_DATE.Visible = True
        Me.colWITHDRAW_DATE.VisibleIndex = 3
        Me.colWITHDRAW_DATE.Width = 68
        '
        'colREALDATE
        '
        Me.colREALDATE.Caption = "วันที่เบิกจริง"
        Me.colREALDATE.FieldName = "REALDATE"
        Me.colREALDATE.Name = "colREALDATE"
        Me.colREALDATE.Visible = True
        Me.colREALDATE.VisibleIndex = 4
        Me.colREALDATE.Width = 80
        '
        'colPCODE
        '
        Me.colPCODE.Caption = "รหัสสินค้า"
        Me.colPCODE.FieldName = "PCODE"
        Me.colPCODE.Name = "colPCODE"
        Me.colPCODE.Visible = True
        Me.colPCODE.VisibleIndex = 5
        Me.colPCODE.Width = 68
        '
        'colOBJECT_NAME
        '
        Me.colOBJECT_NAME.Caption = "รายการสินค้า"
        Me.colOBJECT_NAME.FieldName = "OBJECT_NAME"
        Me.colOBJECT_NAME.Name = "colOBJECT_NAME"
        Me.colOBJECT_NAME.Visible = True
        Me.colOBJECT_NAME.VisibleIndex = 6
        Me.colOBJECT_NAME.Width = 87
        '
        'colOBJECT_SIZE
        '
        Me.colOBJECT_SIZE.Caption = "ขนาด/ยี่ห้อ"
        Me.colOBJECT_SIZE.FieldName = "OBJECT_SIZE"
        Me.colOBJECT_SIZE.Name = "colOBJECT_SIZE"
        Me.colOBJECT_SIZE.Visible = True
        Me.colOBJECT_SIZE.VisibleIndex = 7
        Me.colOBJECT_SIZE.Width = 67
        '
        'colCURRENT_PRC
        '
        Me.colCURRENT_PRC.Caption = "ราคา"
        Me.colCURRENT_PRC.FieldName = "CURRENT_PRC"
        Me.colCURRENT_PRC.Name = "colCURRENT_PRC"
        Me.colCURRENT_PRC.Visible = True
        Me.colCURRENT_PRC.VisibleIndex = 8
        Me.colCURRENT_PRC.Width = 63
        '
        'colISSUE_ACODE
        '
        Me.colISSUE_ACODE.Caption = "รหัสบัญชี"
        Me.colISSUE_ACODE.FieldName = "ISSUE_ACODE"
        Me.colISSUE_ACODE.Name = "colISSUE_ACODE"
        Me.colISSUE_ACODE.Visible = True
        Me.colISSUE_ACODE.VisibleIndex = 12
        Me.colISSUE_ACODE.Width = 77
        '
        'colISSUE_NO
        '
        Me.colISSUE_NO.Caption = "อ้างอิงเล่มที่/เลขที่"
        Me.colISSUE_NO.FieldName = "ISSUE_NO"
        Me.colISSUE_NO.Name = "colISSUE_NO"
        Me.colISSUE_NO.Visible = True
        Me.colISSUE_NO.VisibleIndex = 9
        Me.colISSUE_NO.Width = 98
        '
        'colSERIAL_NO
        '
        Me.colSERIAL_NO.Caption = "Serial No."
        Me.colSERIAL_NO.FieldName = "SERIAL_NO"
        Me.colSERIAL_NO.Name = "colSERIAL_NO"
        Me.colSERIAL_NO.Visible = True
        Me.colSERIAL_NO.VisibleIndex = 10
        Me.colSERIAL_NO.Width = 58
        '
        'colREMARK
        '
        Me.colREMARK.Caption = "หมายเหตุ"
        Me.colREMARK.FieldName = "REMARK"
        Me.colREMARK.Name = "colREMARK"
        Me.colREMARK.Visible = True
        Me.colREMARK.VisibleIndex = 11
        Me.colREMARK.Width = 69
        '
        'colSEC_FLAG
        '
        Me.colSEC_FLAG.Caption = "เบิกเข้าแผนก"
        Me.colSEC_FLAG.ColumnEdit = Me.ResCheck
        Me.colSEC_FLAG.FieldName = "SEC_FLAG"
        Me.colSEC_FLAG.Name = "colSEC_FLAG"
        Me.colSEC_FLAG.Visible = True
        Me.colSEC_FLAG.VisibleIndex = 13
        Me.colSEC_FLAG.Width = 81
        '
        'ResCheck
        '
        Me.ResCheck.AutoHeight = False
        Me.ResCheck.Name = "ResCheck"
        Me.ResCheck.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.ResCheck.ValueChecked = "*"
        Me.ResCheck.ValueUnchecked = Nothing
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.Header.Options.UseTextOptions = True
        Me.XtraTabControl1.AppearancePage.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabControl1.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl1.Location = New System.Drawing.Point(12, 201)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(968, 435)
        Me.XtraTabControl1.TabIndex = 2
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage4, Me.XtraTabPage5})
        Me.XtraTabControl1.Text = "XtraTabControl1"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.BtnEdit)
        Me.XtraTabPage1.Controls.Add(Me.ChkLOSS_FLAG)
        Me.XtraTabPage1.Controls.Add(Me.ChkDAMAGE_FLAG)
        Me.XtraTabPage1.Controls.Add(Me.PicOBJECT)
        Me.XtraTabPage1.Controls.Add(Me.BtnReturn)
        Me.XtraTabPage1.Controls.Add(Me.BtnWithdraw)
        Me.XtraTabPage1.Controls.Add(Me.BtnCancelWithdraw)
        Me.XtraTabPage1.Controls.Add(Me.TextEdit15)
        Me.XtraTabPage1.Controls.Add(Me.GTbxREALDATE)
        Me.XtraTabPage1.Controls.Add(Me.GTbxREMARK)
        Me.XtraTabPage1.Controls.Add(Me.GTbxLastReturnNo)
        Me.XtraTabPage1.Controls.Add(Me.GTbxREFNO)
        Me.XtraTabPage1.Controls.Add(Me.GTbxSERIAL_NO)
        Me.XtraTabPage1.Controls.Add(Me.GTbxISSUE_NO)
        Me.XtraTabPage1.Controls.Add(Me.GTbxOBJECT_NO)
        Me.XtraTabPage1.Controls.Add(Me.TextEdit1)
        Me.XtraTabPage1.Controls.Add(Me.GTbxPRC)
        Me.XtraTabPage1.Controls.Add(Me.TextEdit2)
        Me.XtraTabPage1.Controls.Add(Me.TextEdit9)
        Me.XtraTabPage1.Controls.Add(Me.TextEdit12)
        Me.XtraTabPage1.Controls.Add(Me.TextEdit13)
        Me.XtraTabPage1.Controls.Add(Me.TextEdit8)
        Me.XtraTabPage1.Controls.Add(Me.TextEdit6)
        Me.XtraTabPage1.Controls.Add(Me.TextEdit7)
        Me.XtraTabPage1.Controls.Add(Me.TextEdit5)
        Me.XtraTabPage1.Controls.Add(Me.TextEdit4)
        Me.XtraTabPage1.Controls.Add(Me.TextEdit14)
        Me.XtraTabPage1.Controls.Add(Me.GTbxACODE)
        Me.XtraTabPage1.Controls.Add(Me.GTbxOBJECT_SIZE)
        Me.XtraTabPage1.Controls.Add(Me.GTbxOBJECT_NAME)
        Me.XtraTabPage1.Controls.Add(Me.GTbxPCODE)
        Me.XtraTabPage1.Controls.Add(Me.GridControl1)
        Me.XtraTabPage1.Controls.Add(Me.ChkSEC_FLAG)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(959, 401)
        Me.XtraTabPage1.Text = "เบิก / คืน"
        '
        'BtnEdit
        '
        Me.BtnEdit.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEdit.Appearance.Options.UseFont = True
        Me.BtnEdit.Enabled = False
        Me.BtnEdit.Location = New System.Drawing.Point(309, 48)
        Me.BtnEdit.Name = "BtnEdit"
        Me.BtnEdit.Size = New System.Drawing.Size(102, 30)
        Me.BtnEdit.TabIndex = 26
        Me.BtnEdit.Text = "บันทึกแก้ไขใบเบิก"
        '
        'ChkLOSS_FLAG
        '
        Me.ChkLOSS_FLAG.Location = New System.Drawing.Point(862, 65)
        Me.ChkLOSS_FLAG.Name = "ChkLOSS_FLAG"
        Me.ChkLOSS_FLAG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkLOSS_FLAG.Properties.Appearance.Options.UseFont = True
        Me.ChkLOSS_FLAG.Properties.Caption = "สูญหาย"
        Me.ChkLOSS_FLAG.Size = New System.Drawing.Size(63, 19)
        Me.ChkLOSS_FLAG.TabIndex = 16
        '
        'ChkDAMAGE_FLAG
        '
        Me.ChkDAMAGE_FLAG.Location = New System.Drawing.Point(862, 49)
        Me.ChkDAMAGE_FLAG.Name = "ChkDAMAGE_FLAG"
        Me.ChkDAMAGE_FLAG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkDAMAGE_FLAG.Properties.Appearance.Options.UseFont = True
        Me.ChkDAMAGE_FLAG.Properties.Caption = "ชำรุด"
        Me.ChkDAMAGE_FLAG.Size = New System.Drawing.Size(52, 19)
        Me.ChkDAMAGE_FLAG.TabIndex = 15
        '
        'PicOBJECT
        '
        Me.PicOBJECT.Location = New System.Drawing.Point(643, 3)
        Me.PicOBJECT.Name = "PicOBJECT"
        Me.PicOBJECT.Properties.ShowMenu = False
        Me.PicOBJECT.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PicOBJECT.Size = New System.Drawing.Size(111, 78)
        Me.PicOBJECT.TabIndex = 21
        Me.PicOBJECT.Visible = False
        '
        'BtnReturn
        '
        Me.BtnReturn.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnReturn.Appearance.Options.UseFont = True
        Me.BtnReturn.Image = Global.EVREREX.My.Resources.Resources._1downarrow20
        Me.BtnReturn.Location = New System.Drawing.Point(761, 53)
        Me.BtnReturn.Name = "BtnReturn"
        Me.BtnReturn.Size = New System.Drawing.Size(95, 28)
        Me.BtnReturn.TabIndex = 23
        Me.BtnReturn.Text = "คืน"
        '
        'BtnWithdraw
        '
        Me.BtnWithdraw.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnWithdraw.Appearance.Options.UseFont = True
        Me.BtnWithdraw.Image = Global.EVREREX.My.Resources.Resources.edit_add20
        Me.BtnWithdraw.Location = New System.Drawing.Point(761, 3)
        Me.BtnWithdraw.Name = "BtnWithdraw"
        Me.BtnWithdraw.Size = New System.Drawing.Size(95, 28)
        Me.BtnWithdraw.TabIndex = 22
        Me.BtnWithdraw.Text = "เบิก"
        '
        'BtnCancelWithdraw
        '
        Me.BtnCancelWithdraw.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancelWithdraw.Appearance.Options.UseFont = True
        Me.BtnCancelWithdraw.Image = Global.EVREREX.My.Resources.Resources.button_cancel20
        Me.BtnCancelWithdraw.Location = New System.Drawing.Point(862, 3)
        Me.BtnCancelWithdraw.Name = "BtnCancelWithdraw"
        Me.BtnCancelWithdraw.Size = New System.Drawing.Size(95, 28)
        Me.BtnCancelWithdraw.TabIndex = 24
        Me.BtnCancelWithdraw.Text = "ยกเลิกเบิก"
        '
        'TextEdit15
        '
        Me.TextEdit15.EditValue = "รหัสสินค้า"
        Me.TextEdit15.Enabled = False
        Me.TextEdit15.Location = New System.Drawing.Point(110, 3)
        Me.TextEdit15.Name = "TextEdit15"
        Me.TextEdit15.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextEdit15.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit15.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit15.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit15.Properties.Appearance.Options.UseFont = True
        Me.TextEdit15.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit15.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit15.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit15.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit15.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit15.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit15.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit15.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit15.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit15.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit15.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit15.Size = New System.Drawing.Size(80, 20)
        Me.TextEdit15.TabIndex = 1
        '
        'GTbxREALDATE
        '
        Me.GTbxREALDATE.EnterMoveNextControl = True
        Me.GTbxREALDATE.Location = New System.Drawing.Point(233, 61)
        Me.GTbxREALDATE.Name = "GTbxREALDATE"
        Me.GTbxREALDATE.Properties.Mask.EditMask = "([012]?[1-9]|[123]0|31)/(0?[1-9]|1[012])/([123][0-9])?[0-9][0-9]"
        Me.GTbxREALDATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.GTbxREALDATE.Properties.Mask.ShowPlaceHolders = False
        Me.GTbxREALDATE.Size = New System.Drawing.Size(70, 20)
        Me.GTbxREALDATE.TabIndex = 20
        '
        'GTbxREMARK
        '
        Me.GTbxREMARK.EnterMoveNextControl = True
        Me.GTbxREMARK.Location = New System.Drawing.Point(110, 61)
        Me.GTbxREMARK.Name = "GTbxREMARK"
        Me.GTbxREMARK.Size = New System.Drawing.Size(124, 20)
        Me.GTbxREMARK.TabIndex = 20
        '
        'GTbxLastReturnNo
        '
        Me.GTbxLastReturnNo.EnterMoveNextControl = True
        Me.GTbxLastReturnNo.Location = New System.Drawing.Point(505, 61)
        Me.GTbxLastReturnNo.Name = "GTbxLastReturnNo"
        Me.GTbxLastReturnNo.Properties.Appearance.BackColor = System.Drawing.Color.OldLace
        Me.GTbxLastReturnNo.Properties.Appearance.Options.UseBackColor = True
        Me.GTbxLastReturnNo.Properties.ReadOnly = True
        Me.GTbxLastReturnNo.Size = New System.Drawing.Size(132, 20)
        Me.GTbxLastReturnNo.TabIndex = 19
        '
        'GTbxREFNO
        '
        Me.GTbxREFNO.EnterMoveNextControl = True
        Me.GTbxREFNO.Location = New System.Drawing.Point(417, 61)
        Me.GTbxREFNO.Name = "GTbxREFNO"
        Me.GTbxREFNO.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.GTbxREFNO.Properties.Appearance.Options.UseBackColor = True
        Me.GTbxREFNO.Properties.ReadOnly = True
        Me.GTbxREFNO.Size = New System.Drawing.Size(89, 20)
        Me.GTbxREFNO.TabIndex = 19
        '
        'GTbxSERIAL_NO
        '
        Me.GTbxSERIAL_NO.EnterMoveNextControl = True
        Me.GTbxSERIAL_NO.Location = New System.Drawing.Point(3, 61)
        Me.GTbxSERIAL_NO.Name = "GTbxSERIAL_NO"
        Me.GTbxSERIAL_NO.Size = New System.Drawing.Size(108, 20)
        Me.GTbxSERIAL_NO.TabIndex = 19
        '
        'GTbxISSUE_NO
        '
        Me.GTbxISSUE_NO.EnterMoveNextControl = True
        Me.GTbxISSUE_NO.Location = New System.Drawing.Point(514, 22)
        Me.GTbxISSUE_NO.Name = "GTbxISSUE_NO"
        Me.GTbxISSUE_NO.Size = New System.Drawing.Size(123, 20)
        Me.GTbxISSUE_NO.TabIndex = 13
        '
        'GTbxOBJECT_NO
        '
        Me.GTbxOBJECT_NO.Location = New System.Drawing.Point(3, 22)
        Me.GTbxOBJECT_NO.Name = "GTbxOBJECT_NO"
        Me.GTbxOBJECT_NO.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.GTbxOBJECT_NO.Properties.Appearance.Options.UseBackColor = True
        Me.GTbxOBJECT_NO.Properties.Mask.EditMask = "\d{9}-[A-Z0-9]{5}"
        Me.GTbxOBJECT_NO.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.GTbxOBJECT_NO.Size = New System.Drawing.Size(108, 20)
        Me.GTbxOBJECT_NO.TabIndex = 7
        '
        'TextEdit1
        '
        Me.TextEdit1.EditValue = "ราคา"
        Me.TextEdit1.Enabled = False
        Me.TextEdit1.Location = New System.Drawing.Point(379, 3)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit1.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit1.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit1.Size = New System.Drawing.Size(63, 20)
        Me.TextEdit1.TabIndex = 4
        '
        'GTbxPRC
        '
        Me.GTbxPRC.EnterMoveNextControl = True
        Me.GTbxPRC.Location = New System.Drawing.Point(379, 22)
        Me.GTbxPRC.Name = "GTbxPRC"
        Me.GTbxPRC.Properties.Mask.EditMask = "n"
        Me.GTbxPRC.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.GTbxPRC.Size = New System.Drawing.Size(63, 20)
        Me.GTbxPRC.TabIndex = 11
        '
        'TextEdit2
        '
        Me.TextEdit2.EditValue = "อ้างถึงเล่มที่/เลขที่"
        Me.TextEdit2.Enabled = False
        Me.TextEdit2.Location = New System.Drawing.Point(514, 3)
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit2.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit2.Properties.Appearance.Options.UseFont = True
        Me.TextEdit2.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit2.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit2.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit2.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit2.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit2.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit2.Size = New System.Drawing.Size(123, 20)
        Me.TextEdit2.TabIndex = 6
        '
        'TextEdit9
        '
        Me.TextEdit9.EditValue = "รหัสบัญชี"
        Me.TextEdit9.Enabled = False
        Me.TextEdit9.Location = New System.Drawing.Point(441, 3)
        Me.TextEdit9.Name = "TextEdit9"
        Me.TextEdit9.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextEdit9.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit9.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit9.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit9.Properties.Appearance.Options.UseFont = True
        Me.TextEdit9.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit9.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit9.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit9.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit9.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit9.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit9.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit9.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit9.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit9.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit9.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit9.Size = New System.Drawing.Size(74, 20)
        Me.TextEdit9.TabIndex = 5
        '
        'TextEdit12
        '
        Me.TextEdit12.EditValue = "ขนาด, ยี่ห้อ"
        Me.TextEdit12.Enabled = False
        Me.TextEdit12.Location = New System.Drawing.Point(287, 3)
        Me.TextEdit12.Name = "TextEdit12"
        Me.TextEdit12.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextEdit12.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit12.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit12.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit12.Properties.Appearance.Options.UseFont = True
        Me.TextEdit12.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit12.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit12.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit12.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit12.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit12.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit12.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit12.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit12.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit12.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit12.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit12.Size = New System.Drawing.Size(93, 20)
        Me.TextEdit12.TabIndex = 3
        '
        'TextEdit13
        '
        Me.TextEdit13.EditValue = "รายการสินค้า"
        Me.TextEdit13.Enabled = False
        Me.TextEdit13.Location = New System.Drawing.Point(189, 3)
        Me.TextEdit13.Name = "TextEdit13"
        Me.TextEdit13.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextEdit13.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit13.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit13.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit13.Properties.Appearance.Options.UseFont = True
        Me.TextEdit13.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit13.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit13.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit13.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit13.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit13.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit13.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit13.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit13.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit13.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit13.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit13.Size = New System.Drawing.Size(99, 20)
        Me.TextEdit13.TabIndex = 2
        '
        'TextEdit8
        '
        Me.TextEdit8.EditValue = "วันที่เบิกจริง"
        Me.TextEdit8.Enabled = False
        Me.TextEdit8.Location = New System.Drawing.Point(233, 42)
        Me.TextEdit8.Name = "TextEdit8"
        Me.TextEdit8.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextEdit8.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit8.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit8.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit8.Properties.Appearance.Options.UseFont = True
        Me.TextEdit8.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit8.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit8.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit8.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit8.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit8.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit8.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit8.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit8.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit8.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit8.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit8.Size = New System.Drawing.Size(70, 20)
        Me.TextEdit8.TabIndex = 18
        '
        'TextEdit6
        '
        Me.TextEdit6.EditValue = "หมายเหตุ"
        Me.TextEdit6.Enabled = False
        Me.TextEdit6.Location = New System.Drawing.Point(110, 42)
        Me.TextEdit6.Name = "TextEdit6"
        Me.TextEdit6.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextEdit6.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit6.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit6.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit6.Properties.Appearance.Options.UseFont = True
        Me.TextEdit6.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit6.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit6.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit6.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit6.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit6.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit6.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit6.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit6.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit6.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit6.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit6.Size = New System.Drawing.Size(124, 20)
        Me.TextEdit6.TabIndex = 18
        '
        'TextEdit7
        '
        Me.TextEdit7.EditValue = "เลขที่คืนล่าสุด ตามผู้เบิก"
        Me.TextEdit7.Enabled = False
        Me.TextEdit7.Location = New System.Drawing.Point(505, 42)
        Me.TextEdit7.Name = "TextEdit7"
        Me.TextEdit7.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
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
        Me.TextEdit7.Size = New System.Drawing.Size(132, 20)
        Me.TextEdit7.TabIndex = 17
        '
        'TextEdit5
        '
        Me.TextEdit5.EditValue = "เลขที่เบิก"
        Me.TextEdit5.Enabled = False
        Me.TextEdit5.Location = New System.Drawing.Point(417, 42)
        Me.TextEdit5.Name = "TextEdit5"
        Me.TextEdit5.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextEdit5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit5.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit5.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit5.Properties.Appearance.Options.UseFont = True
        Me.TextEdit5.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit5.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit5.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit5.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit5.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit5.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit5.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit5.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit5.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit5.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit5.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit5.Size = New System.Drawing.Size(89, 20)
        Me.TextEdit5.TabIndex = 17
        '
        'TextEdit4
        '
        Me.TextEdit4.EditValue = "Serial No."
        Me.TextEdit4.Enabled = False
        Me.TextEdit4.Location = New System.Drawing.Point(3, 42)
        Me.TextEdit4.Name = "TextEdit4"
        Me.TextEdit4.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextEdit4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit4.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit4.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit4.Properties.Appearance.Options.UseFont = True
        Me.TextEdit4.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit4.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit4.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit4.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit4.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit4.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit4.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit4.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit4.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit4.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit4.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit4.Size = New System.Drawing.Size(108, 20)
        Me.TextEdit4.TabIndex = 17
        '
        'TextEdit14
        '
        Me.TextEdit14.EditValue = "เลขที่วัสดุ"
        Me.TextEdit14.Enabled = False
        Me.TextEdit14.Location = New System.Drawing.Point(3, 3)
        Me.TextEdit14.Name = "TextEdit14"
        Me.TextEdit14.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextEdit14.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit14.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit14.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit14.Properties.Appearance.Options.UseFont = True
        Me.TextEdit14.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit14.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit14.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit14.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit14.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit14.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit14.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit14.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit14.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit14.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit14.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit14.Size = New System.Drawing.Size(108, 20)
        Me.TextEdit14.TabIndex = 0
        '
        'GTbxACODE
        '
        Me.GTbxACODE.EnterMoveNextControl = True
        Me.GTbxACODE.Location = New System.Drawing.Point(441, 22)
        Me.GTbxACODE.Name = "GTbxACODE"
        Me.GTbxACODE.Properties.ReadOnly = True
        Me.GTbxACODE.Size = New System.Drawing.Size(74, 20)
        Me.GTbxACODE.TabIndex = 12
        Me.GTbxACODE.TabStop = False
        '
        'GTbxOBJECT_SIZE
        '
        Me.GTbxOBJECT_SIZE.EnterMoveNextControl = True
        Me.GTbxOBJECT_SIZE.Location = New System.Drawing.Point(287, 22)
        Me.GTbxOBJECT_SIZE.Name = "GTbxOBJECT_SIZE"
        Me.GTbxOBJECT_SIZE.Properties.ReadOnly = True
        Me.GTbxOBJECT_SIZE.Size = New System.Drawing.Size(93, 20)
        Me.GTbxOBJECT_SIZE.TabIndex = 10
        Me.GTbxOBJECT_SIZE.TabStop = False
        '
        'GTbxOBJECT_NAME
        '
        Me.GTbxOBJECT_NAME.EnterMoveNextControl = True
        Me.GTbxOBJECT_NAME.Location = New System.Drawing.Point(189, 22)
        Me.GTbxOBJECT_NAME.Name = "GTbxOBJECT_NAME"
        Me.GTbxOBJECT_NAME.Properties.ReadOnly = True
        Me.GTbxOBJECT_NAME.Size = New System.Drawing.Size(99, 20)
        Me.GTbxOBJECT_NAME.TabIndex = 9
        Me.GTbxOBJECT_NAME.TabStop = False
        '
        'GTbxPCODE
        '
        Me.GTbxPCODE.EnterMoveNextControl = True
        Me.GTbxPCODE.Location = New System.Drawing.Point(110, 22)
        Me.GTbxPCODE.Name = "GTbxPCODE"
        Me.GTbxPCODE.Properties.ReadOnly = True
        Me.GTbxPCODE.Size = New System.Drawing.Size(80, 20)
        Me.GTbxPCODE.TabIndex = 8
        Me.GTbxPCODE.TabStop = False
        '
        'ChkSEC_FLAG
        '
        Me.ChkSEC_FLAG.Location = New System.Drawing.Point(760, 29)
        Me.ChkSEC_FLAG.Name = "ChkSEC_FLAG"
        Me.ChkSEC_FLAG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkSEC_FLAG.Properties.Appearance.Options.UseFont = True
        Me.ChkSEC_FLAG.Properties.Caption = "เบิกเข้าแผนกหรือหน่วยงาน"
        Me.ChkSEC_FLAG.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.ChkSEC_FLAG.Size = New System.Drawing.Size(195, 19)
        Me.ChkSEC_FLAG.TabIndex = 14
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.BtnReturnLoss)
        Me.XtraTabPage2.Controls.Add(Me.BtnReturnDamage)
        Me.XtraTabPage2.Controls.Add(Me.BtnReturnNormal)
        Me.XtraTabPage2.Controls.Add(Me.GridControl2)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl5)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(959, 401)
        Me.XtraTabPage2.Text = "ประวัติการเบิก"
        '
        'BtnReturnLoss
        '
        Me.BtnReturnLoss.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnReturnLoss.Appearance.Options.UseFont = True
        Me.BtnReturnLoss.Location = New System.Drawing.Point(324, 6)
        Me.BtnReturnLoss.Name = "BtnReturnLoss"
        Me.BtnReturnLoss.Size = New System.Drawing.Size(85, 23)
        Me.BtnReturnLoss.TabIndex = 2
        Me.BtnReturnLoss.Text = "สูญหาย"
        '
        'BtnReturnDamage
        '
        Me.BtnReturnDamage.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnReturnDamage.Appearance.Options.UseFont = True
        Me.BtnReturnDamage.Location = New System.Drawing.Point(233, 6)
        Me.BtnReturnDamage.Name = "BtnReturnDamage"
        Me.BtnReturnDamage.Size = New System.Drawing.Size(85, 23)
        Me.BtnReturnDamage.TabIndex = 1
        Me.BtnReturnDamage.Text = "เสียหาย"
        '
        'BtnReturnNormal
        '
        Me.BtnReturnNormal.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnReturnNormal.Appearance.Options.UseFont = True
        Me.BtnReturnNormal.Location = New System.Drawing.Point(142, 6)
        Me.BtnReturnNormal.Name = "BtnReturnNormal"
        Me.BtnReturnNormal.Size = New System.Drawing.Size(85, 23)
        Me.BtnReturnNormal.TabIndex = 0
        Me.BtnReturnNormal.Text = "สมบูรณ์"
        '
        'GridControl2
        '
        Me.GridControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl2.DataMember = "Table2"
        Me.GridControl2.DataSource = Me.DataSet1
        '
        'GridControl2.EmbeddedNavigator
        '
        Me.GridControl2.EmbeddedNavigator.Name = ""
        Me.GridControl2.Location = New System.Drawing.Point(0, 34)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.GridControl2.Size = New System.Drawing.Size(959, 367)
        Me.GridControl2.TabIndex = 3
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView2.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView2.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView2.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colYEAR1, Me.GridColumn1, Me.GridColumn3, Me.colREALDATE1, Me.GridColumn2, Me.colSTATUS, Me.colRETURN_DATE, Me.colRETURN_NO, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsBehavior.Editable = False
        Me.GridView2.OptionsCustomization.AllowGroup = False
        Me.GridView2.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView2.OptionsView.ColumnAutoWidth = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.OptionsView.ShowIndicator = False
        '
        'colYEAR1
        '
        Me.colYEAR1.Caption = "ปี"
        Me.colYEAR1.FieldName = "YEAR"
        Me.colYEAR1.Name = "colYEAR1"
        Me.colYEAR1.Visible = True
        Me.colYEAR1.VisibleIndex = 0
        Me.colYEAR1.Width = 34
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "เลขที่ใบเบิก"
        Me.GridColumn1.FieldName = "REFNO"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 1
        Me.GridColumn1.Width = 81
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "วันที่เบิก"
        Me.GridColumn3.FieldName = "WITHDRAW_DATE"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn3.Width = 66
        '
        'colREALDATE1
        '
        Me.colREALDATE1.Caption = "วันที่เบิกจริง"
        Me.colREALDATE1.FieldName = "REALDATE"
        Me.colREALDATE1.Name = "colREALDATE1"
        Me.colREALDATE1.Visible = True
        Me.colREALDATE1.VisibleIndex = 3
        Me.colREALDATE1.Width = 80
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "เลขที่วัสดุ"
        Me.GridColumn2.FieldName = "OBJECT_NO"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 6
        Me.GridColumn2.Width = 77
        '
        'colSTATUS
        '
        Me.colSTATUS.Caption = "สถานะการคืน"
        Me.colSTATUS.FieldName = "STATUS"
        Me.colSTATUS.Name = "colSTATUS"
        Me.colSTATUS.Visible = True
        Me.colSTATUS.VisibleIndex = 7
        Me.colSTATUS.Width = 95
        '
        'colRETURN_DATE
        '
        Me.colRETURN_DATE.Caption = "วันที่คืน"
        Me.colRETURN_DATE.FieldName = "RETURN_DATE"
        Me.colRETURN_DATE.Name = "colRETURN_DATE"
        Me.colRETURN_DATE.Visible = True
        Me.colRETURN_DATE.VisibleIndex = 5
        Me.colRETURN_DATE.Width = 76
        '
        'colRETURN_NO
        '
        Me.colRETURN_NO.Caption = "เลขที่คืน"
        Me.colRETURN_NO.FieldName = "RETURN_NO"
        Me.colRETURN_NO.Name = "colRETURN_NO"
        Me.colRETURN_NO.Visible = True
        Me.colRETURN_NO.VisibleIndex = 4
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "รหัสสินค้า"
        Me.GridColumn4.FieldName = "PCODE"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 9
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "รายการสินค้า"
        Me.GridColumn5.FieldName = "OBJECT_NAME"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 10
        Me.GridColumn5.Width = 119
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "ขนาด/ยี่ห้อ"
        Me.GridColumn6.FieldName = "OBJECT_SIZE"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 11
        Me.GridColumn6.Width = 105
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "ราคา"
        Me.GridColumn7.FieldName = "CURRENT_PRC"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 12
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "รหัสบัญชี"
        Me.GridColumn8.FieldName = "ISSUE_ACODE"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 15
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "อ้างอิงเล่มที่/เลขที่"
        Me.GridColumn9.FieldName = "ISSUE_NO"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 8
        Me.GridColumn9.Width = 80
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Serial No."
        Me.GridColumn10.FieldName = "SERIAL_NO"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 13
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "หมายเหตุ"
        Me.GridColumn11.FieldName = "REMARK"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 14
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "เบิกเข้าแผนก"
        Me.GridColumn12.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.GridColumn12.FieldName = "SEC_FLAG"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 16
        Me.GridColumn12.Width = 96
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.RepositoryItemCheckEdit1.ValueChecked = "*"
        Me.RepositoryItemCheckEdit1.ValueUnchecked = Nothing
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseTextOptions = True
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl5.Location = New System.Drawing.Point(8, 8)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(128, 16)
        Me.LabelControl5.TabIndex = 5
        Me.LabelControl5.Text = "เปลี่ยนสถานะการคืน :"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.GroupControl3)
        Me.XtraTabPage3.Controls.Add(Me.GroupControl2)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(959, 401)
        Me.XtraTabPage3.Text = "พิมพ์รายงานตามรายการเบิก/คืน ที่ทำ"
        '
        'GroupControl3
        '
        Me.GroupControl3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.Controls.Add(Me.GridControl4)
        Me.GroupControl3.Controls.Add(Me.BtnPrintReturn)
        Me.GroupControl3.Location = New System.Drawing.Point(3, 181)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(956, 244)
        Me.GroupControl3.TabIndex = 27
        Me.GroupControl3.Text = "รายการคืน"
        '
        'GridControl4
        '
        Me.GridControl4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl4.DataMember = "Table4"
        Me.GridControl4.DataSource = Me.DataSet1
        '
        'GridControl4.EmbeddedNavigator
        '
        Me.GridControl4.EmbeddedNavigator.Name = ""
        Me.GridControl4.Location = New System.Drawing.Point(2, 22)
        Me.GridControl4.MainView = Me.GridView4
        Me.GridControl4.Name = "GridControl4"
        Me.GridControl4.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit3})
        Me.GridControl4.Size = New System.Drawing.Size(869, 198)
        Me.GridControl4.TabIndex = 29
        Me.GridControl4.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'GridView4
        '
        Me.GridView4.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView4.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView4.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView4.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colYEAR3, Me.GridColumn27, Me.GridColumn28, Me.GridColumn29, Me.GridColumn30, Me.colREALDATE3, Me.GridColumn31, Me.colRETURN_NO1, Me.GridColumn32, Me.GridColumn33, Me.GridColumn34, Me.GridColumn35, Me.GridColumn36, Me.GridColumn37, Me.GridColumn38, Me.GridColumn39, Me.GridColumn40})
        Me.GridView4.GridControl = Me.GridControl4
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsBehavior.Editable = False
        Me.GridView4.OptionsCustomization.AllowColumnMoving = False
        Me.GridView4.OptionsCustomization.AllowFilter = False
        Me.GridView4.OptionsCustomization.AllowGroup = False
        Me.GridView4.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView4.OptionsView.ShowGroupPanel = False
        Me.GridView4.OptionsView.ShowIndicator = False
        '
        'colYEAR3
        '
        Me.colYEAR3.Caption = "ปี"
        Me.colYEAR3.FieldName = "YEAR"
        Me.colYEAR3.Name = "colYEAR3"
        Me.colYEAR3.Visible = True
        Me.colYEAR3.VisibleIndex = 0
        Me.colYEAR3.Width = 34
        '
        'GridColumn27
        '
        Me.GridColumn27.Caption = "เลขที่ใบเบิก"
        Me.GridColumn27.FieldName = "REFNO"
        Me.GridColumn27.Name = "GridColumn27"
        Me.GridColumn27.Visible = True
        Me.GridColumn27.VisibleIndex = 1
        '
        'GridColumn28
        '
        Me.GridColumn28.Caption = "เลขที่วัสดุ"
        Me.GridColumn28.FieldName = "OBJECT_NO"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.Visible = True
        Me.GridColumn28.VisibleIndex = 2
        '
        'GridColumn29
        '
        Me.GridColumn29.Caption = "สถานะการคืน"
        Me.GridColumn29.FieldName = "STATUS"
        Me.GridColumn29.Name = "GridColumn29"
        Me.GridColumn29.Visible = True
        Me.GridColumn29.VisibleIndex = 3
        Me.GridColumn29.Width = 65
        '
        'GridColumn30
        '
        Me.GridColumn30.Caption = "วันที่เบิก"
        Me.GridColumn30.FieldName = "WITHDRAW_DATE"
        Me.GridColumn30.Name = "GridColumn30"
        Me.GridColumn30.Visible = True
        Me.GridColumn30.VisibleIndex = 4
        '
        'colREALDATE3
        '
        Me.colREALDATE3.Caption = "วันที่เบิกจริง"
        Me.colREALDATE3.FieldName = "REALDATE"
        Me.colREALDATE3.Name = "colREALDATE3"
        Me.colREALDATE3.Visible = True
        Me.colREALDATE3.VisibleIndex = 5
        Me.colREALDATE3.Width = 80
        '
        'GridColumn31
        '
        Me.GridColumn31.Caption = "วันที่คืน"
        Me.GridColumn31.FieldName = "RETURN_DATE"
        Me.GridColumn31.Name = "GridColumn31"
        Me.GridColumn31.Visible = True
        Me.GridColumn31.VisibleIndex = 6
        Me.GridColumn31.Width = 65
        '
        'colRETURN_NO1
        '
        Me.colRETURN_NO1.Caption = "เลขที่คืน"
        Me.colRETURN_NO1.FieldName = "RETURN_NO"
        Me.colRETURN_NO1.Name = "colRETURN_NO1"
        Me.colRETURN_NO1.Visible = True
        Me.colRETURN_NO1.VisibleIndex = 7
        '
        'GridColumn32
        '
        Me.GridColumn32.Caption = "รหัสสินค้า"
        Me.GridColumn32.FieldName = "PCODE"
        Me.GridColumn32.Name = "GridColumn32"
        Me.GridColumn32.Visible = True
        Me.GridColumn32.VisibleIndex = 8
        '
        'GridColumn33
        '
        Me.GridColumn33.Caption = "รายการสินค้า"
        Me.GridColumn33.FieldName = "OBJECT_NAME"
        Me.GridColumn33.Name = "GridColumn33"
        Me.GridColumn33.Visible = True
        Me.GridColumn33.VisibleIndex = 9
        '
        'GridColumn34
        '
        Me.GridColumn34.Caption = "ขนาด/ยี่ห้อ"
        Me.GridColumn34.FieldName = "OBJECT_SIZE"
        Me.GridColumn34.Name = "GridColumn34"
        Me.GridColumn34.Visible = True
        Me.GridColumn34.VisibleIndex = 10
        '
        'GridColumn35
        '
        Me.GridColumn35.Caption = "ราคา"
        Me.GridColumn35.FieldName = "CURRENT_PRC"
        Me.GridColumn35.Name = "GridColumn35"
        Me.GridColumn35.Visible = True
        Me.GridColumn35.VisibleIndex = 11
        '
        'GridColumn36
        '
        Me.GridColumn36.Caption = "รหัสบัญชี"
        Me.GridColumn36.FieldName = "ISSUE_ACODE"
        Me.GridColumn36.Name = "GridColumn36"
        Me.GridColumn36.Visible = True
        Me.GridColumn36.VisibleIndex = 12
        '
        'GridColumn37
        '
        Me.GridColumn37.Caption = "อ้างอิงเล่มที่/เลขที่"
        Me.GridColumn37.FieldName = "ISSUE_NO"
        Me.GridColumn37.Name = "GridColumn37"
        Me.GridColumn37.Visible = True
        Me.GridColumn37.VisibleIndex = 13
        Me.GridColumn37.Width = 97
        '
        'GridColumn38
        '
        Me.GridColumn38.Caption = "Serial No."
        Me.GridColumn38.FieldName = "SERIAL_NO"
        Me.GridColumn38.Name = "GridColumn38"
        Me.GridColumn38.Visible = True
        Me.GridColumn38.VisibleIndex = 14
        '
        'GridColumn39
        '
        Me.GridColumn39.Caption = "หมายเหตุ"
        Me.GridColumn39.FieldName = "REMARK"
        Me.GridColumn39.Name = "GridColumn39"
        Me.GridColumn39.Visible = True
        Me.GridColumn39.VisibleIndex = 15
        '
        'GridColumn40
        '
        Me.GridColumn40.Caption = "เบิกเข้าแผนก"
        Me.GridColumn40.ColumnEdit = Me.RepositoryItemCheckEdit3
        Me.GridColumn40.FieldName = "SEC_FLAG"
        Me.GridColumn40.Name = "GridColumn40"
        Me.GridColumn40.Visible = True
        Me.GridColumn40.VisibleIndex = 16
        Me.GridColumn40.Width = 64
        '
        'RepositoryItemCheckEdit3
        '
        Me.RepositoryItemCheckEdit3.AutoHeight = False
        Me.RepositoryItemCheckEdit3.Name = "RepositoryItemCheckEdit3"
        Me.RepositoryItemCheckEdit3.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.RepositoryItemCheckEdit3.ValueChecked = "*"
        Me.RepositoryItemCheckEdit3.ValueUnchecked = Nothing
        '
        'BtnPrintReturn
        '
        Me.BtnPrintReturn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnPrintReturn.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BtnPrintReturn.Appearance.Options.UseFont = True
        Me.BtnPrintReturn.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.BtnPrintReturn.Image = Global.EVREREX.My.Resources.Resources.iCandy_Junior_023_25
        Me.BtnPrintReturn.Location = New System.Drawing.Point(873, 25)
        Me.BtnPrintReturn.Name = "BtnPrintReturn"
        Me.BtnPrintReturn.Size = New System.Drawing.Size(78, 37)
        Me.BtnPrintReturn.TabIndex = 27
        Me.BtnPrintReturn.Text = "Print"
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.Controls.Add(Me.GridControl3)
        Me.GroupControl2.Controls.Add(Me.BtnPrintWithdraw)
        Me.GroupControl2.Location = New System.Drawing.Point(3, 0)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(956, 178)
        Me.GroupControl2.TabIndex = 27
        Me.GroupControl2.Text = "รายการเบิก"
        '
        'GridControl3
        '
        Me.GridControl3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl3.DataMember = "Table3"
        Me.GridControl3.DataSource = Me.DataSet1
        '
        'GridControl3.EmbeddedNavigator
        '
        Me.GridControl3.EmbeddedNavigator.Name = ""
        Me.GridControl3.Location = New System.Drawing.Point(2, 22)
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit2})
        Me.GridControl3.Size = New System.Drawing.Size(869, 151)
        Me.GridControl3.TabIndex = 28
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'GridView3
        '
        Me.GridView3.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView3.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView3.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView3.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colYEAR2, Me.GridColumn13, Me.GridColumn14, Me.GridColumn16, Me.colREALDATE2, Me.GridColumn18, Me.GridColumn19, Me.GridColumn20, Me.GridColumn21, Me.GridColumn22, Me.GridColumn23, Me.GridColumn24, Me.GridColumn25, Me.GridColumn26})
        Me.GridView3.GridControl = Me.GridControl3
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsBehavior.Editable = False
        Me.GridView3.OptionsCustomization.AllowColumnMoving = False
        Me.GridView3.OptionsCustomization.AllowFilter = False
        Me.GridView3.OptionsCustomization.AllowGroup = False
        Me.GridView3.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView3.OptionsView.ShowGroupPanel = False
        Me.GridView3.OptionsView.ShowIndicator = False
        '
        'colYEAR2
        '
        Me.colYEAR2.Caption = "ปี"
        Me.colYEAR2.FieldName = "YEAR"
        Me.colYEAR2.Name = "colYEAR2"
        Me.colYEAR2.Visible = True
        Me.colYEAR2.VisibleIndex = 0
        Me.colYEAR2.Width = 33
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "เลขที่ใบเบิก"
        Me.GridColumn13.FieldName = "REFNO"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 1
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "เลขที่วัสดุ"
        Me.GridColumn14.FieldName = "OBJECT_NO"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 2
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "วันที่เบิก"
        Me.GridColumn16.FieldName = "WITHDRAW_DATE"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 3
        '
        'colREALDATE2
        '
        Me.colREALDATE2.Caption = "วันที่เบิกจริง"
        Me.colREALDATE2.FieldName = "REALDATE"
        Me.colREALDATE2.Name = "colREALDATE2"
        Me.colREALDATE2.Visible = True
        Me.colREALDATE2.VisibleIndex = 4
        Me.colREALDATE2.Width = 80
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "รหัสสินค้า"
        Me.GridColumn18.FieldName = "PCODE"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 5
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "รายการสินค้า"
        Me.GridColumn19.FieldName = "OBJECT_NAME"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 6
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "ขนาด/ยี่ห้อ"
        Me.GridColumn20.FieldName = "OBJECT_SIZE"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 7
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "ราคา"
        Me.GridColumn21.FieldName = "CURRENT_PRC"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 8
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "รหัสบัญชี"
        Me.GridColumn22.FieldName = "ISSUE_ACODE"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 9
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "อ้างอิงเล่มที่/เลขที่"
        Me.GridColumn23.FieldName = "ISSUE_NO"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 10
        Me.GridColumn23.Width = 97
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "Serial No."
        Me.GridColumn24.FieldName = "SERIAL_NO"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 11
        '
        'GridColumn25
        '
        Me.GridColumn25.Caption = "หมายเหตุ"
        Me.GridColumn25.FieldName = "REMARK"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.Visible = True
        Me.GridColumn25.VisibleIndex = 12
        '
        'GridColumn26
        '
        Me.GridColumn26.Caption = "เบิกเข้าแผนก"
        Me.GridColumn26.ColumnEdit = Me.RepositoryItemCheckEdit2
        Me.GridColumn26.FieldName = "SEC_FLAG"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.Visible = True
        Me.GridColumn26.VisibleIndex = 13
        '
        'RepositoryItemCheckEdit2
        '
        Me.RepositoryItemCheckEdit2.AutoHeight = False
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        Me.RepositoryItemCheckEdit2.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.RepositoryItemCheckEdit2.ValueChecked = "*"
        Me.RepositoryItemCheckEdit2.ValueUnchecked = Nothing
        '
        'BtnPrintWithdraw
        '
        Me.BtnPrintWithdraw.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnPrintWithdraw.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BtnPrintWithdraw.Appearance.Options.UseFont = True
        Me.BtnPrintWithdraw.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.BtnPrintWithdraw.Image = Global.EVREREX.My.Resources.Resources.iCandy_Junior_023_25
        Me.BtnPrintWithdraw.Location = New System.Drawing.Point(873, 25)
        Me.BtnPrintWithdraw.Name = "BtnPrintWithdraw"
        Me.BtnPrintWithdraw.Size = New System.Drawing.Size(78, 37)
        Me.BtnPrintWithdraw.TabIndex = 27
        Me.BtnPrintWithdraw.Text = "Print"
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.ReportViewerMini1)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(959, 401)
        Me.XtraTabPage4.Text = "รายงานการเบิก"
        '
        'ReportViewerMini1
        '
        Me.ReportViewerMini1.AutoScroll = True
        Me.ReportViewerMini1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewerMini1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewerMini1.Margin = New System.Windows.Forms.Padding(4)
        Me.ReportViewerMini1.Name = "ReportViewerMini1"
        Me.ReportViewerMini1.Size = New System.Drawing.Size(959, 401)
        Me.ReportViewerMini1.TabIndex = 1
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.Controls.Add(Me.ReportViewerMini2)
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Size = New System.Drawing.Size(959, 401)
        Me.XtraTabPage5.Text = "รายงานการคืน"
        '
        'ReportViewerMini2
        '
        Me.ReportViewerMini2.AutoScroll = True
        Me.ReportViewerMini2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewerMini2.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewerMini2.Margin = New System.Windows.Forms.Padding(4)
        Me.ReportViewerMini2.Name = "ReportViewerMini2"
        Me.ReportViewerMini2.Size = New System.Drawing.Size(959, 401)
        Me.ReportViewerMini2.TabIndex = 1
        '
        'BtnPrintHistory
        '
        Me.BtnPrintHistory.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnPrintHistory.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BtnPrintHistory.Appearance.Options.UseFont = True
        Me.BtnPrintHistory.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.BtnPrintHistory.Image = Global.EVREREX.My.Resources.Resources.iCandy_Junior_023_25
        Me.BtnPrintHistory.Location = New System.Drawing.Point(758, 638)
        Me.BtnPrintHistory.Name = "BtnPrintHistory"
        Me.BtnPrintHistory.Size = New System.Drawing.Size(104, 42)
        Me.BtnPrintHistory.TabIndex = 28
        Me.BtnPrintHistory.Text = "Print"
        '
        'STP07
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(992, 686)
        Me.Controls.Add(Me.BtnPrintHistory)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.btnCLEAR)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "STP07"
        Me.Text = "STP07"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPcode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEMP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLastRefNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLastReturnNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxGCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxGName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxEmpName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.TbxUPDATE_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUSER_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResCheck, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.ChkLOSS_FLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkDAMAGE_FLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicOBJECT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit15.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxREALDATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxREMARK.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxLastReturnNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxREFNO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxSERIAL_NO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxISSUE_NO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxOBJECT_NO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxPRC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit13.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit14.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxACODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxOBJECT_SIZE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxOBJECT_NAME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxPCODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkSEC_FLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage2.PerformLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage4.ResumeLayout(False)
        Me.XtraTabPage5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
