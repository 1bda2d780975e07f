Partial Class APP05
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnCLEAR = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCANCEL = New DevExpress.XtraEditors.SimpleButton()
        Me.TbxBANK_AC = New DevExpress.XtraEditors.TextEdit()
        Me.TbxPAY_DATE = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxPAY_AMT = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxVABV = New DevExpress.XtraEditors.TextEdit()
        Me.TbxTAX_AMT = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxPAY_NO = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.btnSAVE = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.tbxUPDATE_DATE = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.tbxUSER_ID = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblScreenName = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl55 = New DevExpress.XtraEditors.LabelControl()
        Me.ChkGLFlag = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl54 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl53 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxGLTransNo = New DevExpress.XtraEditors.TextEdit()
        Me.TbxGLEVTransNo = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl52 = New DevExpress.XtraEditors.LabelControl()
        Me.ChkCurrent_FLAG = New DevExpress.XtraEditors.CheckEdit()
        Me.TbxVCODE = New DevExpress.XtraEditors.LookUpEdit()
        Me.CboBank = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl50 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxTaxID = New DevExpress.XtraEditors.TextEdit()
        Me.TbxVADR1 = New DevExpress.XtraEditors.TextEdit()
        Me.Rdo_PERSON_TYPE = New DevExpress.XtraEditors.RadioGroup()
        Me.LabelControl49 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxTotalItem = New DevExpress.XtraEditors.TextEdit()
        Me.TbxTotalAmount = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.DataSet1 = New System.Data.DataSet()
        Me.DataTable1 = New System.Data.DataTable()
        Me.DataColumn1 = New System.Data.DataColumn()
        Me.DataColumn3 = New System.Data.DataColumn()
        Me.DataColumn4 = New System.Data.DataColumn()
        Me.DataColumn2 = New System.Data.DataColumn()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPAY_ITEM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colACTYPE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPS_NO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ResPS_NO = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colAMOUNT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl35 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxTAX_AMT_10 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxTAX_AMT_2 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxTAX_AMT_15 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxTAX_AMT_1 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl39 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxTAX_AMT_5 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl43 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxTAX_AMT_3 = New DevExpress.XtraEditors.TextEdit()
        Me.CboBRANCH = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl51 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxWH_NO = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl48 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxPS_DATE = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl47 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxTAX10DESC = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl34 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl36 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl37 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxTOTAL_AMT_10 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl38 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxTAX2DESC = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxTOTAL_AMT_2 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxTAX15DESC = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxTAX5DESC = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxTAX3DESC = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxTAX1DESC = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxTOTAL_AMT_15 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxName = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxDesc = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxTOTAL_AMT_1 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl40 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl41 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxTOTAL_AMT_5 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl42 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl44 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl45 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxTOTAL_AMT_3 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl46 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.ReportViewerMini1 = New ReportViewerMini()
        Me.BtnPrint = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.TbxBANK_AC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPAY_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPAY_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVABV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTAX_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPAY_NO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.tbxUPDATE_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxUSER_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.ChkGLFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxGLTransNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxGLEVTransNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkCurrent_FLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVCODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboBank.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTaxID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVADR1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rdo_PERSON_TYPE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTotalItem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTotalAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResPS_NO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.TbxTAX_AMT_10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTAX_AMT_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTAX_AMT_15.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTAX_AMT_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTAX_AMT_5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTAX_AMT_3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboBRANCH.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxWH_NO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPS_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTAX10DESC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTOTAL_AMT_10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTAX2DESC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTOTAL_AMT_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTAX15DESC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTAX5DESC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTAX3DESC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTAX1DESC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTOTAL_AMT_15.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDesc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTOTAL_AMT_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTOTAL_AMT_5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTOTAL_AMT_3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCLEAR
        '
        Me.btnCLEAR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCLEAR.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnCLEAR.Appearance.Options.UseFont = True
        Me.btnCLEAR.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnCLEAR.Image = Global.EVREREX.My.Resources.Resources.refresh_32
        Me.btnCLEAR.Location = New System.Drawing.Point(1042, 518)
        Me.btnCLEAR.Name = "btnCLEAR"
        Me.btnCLEAR.Size = New System.Drawing.Size(110, 42)
        Me.btnCLEAR.TabIndex = 5
        Me.btnCLEAR.Text = "Clear"
        '
        'btnCANCEL
        '
        Me.btnCANCEL.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCANCEL.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnCANCEL.Appearance.Options.UseFont = True
        Me.btnCANCEL.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnCANCEL.Image = Global.EVREREX.My.Resources.Resources.Critical32
        Me.btnCANCEL.Location = New System.Drawing.Point(12, 518)
        Me.btnCANCEL.Name = "btnCANCEL"
        Me.btnCANCEL.Size = New System.Drawing.Size(89, 42)
        Me.btnCANCEL.TabIndex = 6
        Me.btnCANCEL.Text = "Cancel"
        '
        'TbxBANK_AC
        '
        Me.TbxBANK_AC.Location = New System.Drawing.Point(210, 67)
        Me.TbxBANK_AC.Name = "TbxBANK_AC"
        Me.TbxBANK_AC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxBANK_AC.Properties.Appearance.Options.UseFont = True
        Me.TbxBANK_AC.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxBANK_AC.Properties.ReadOnly = True
        Me.TbxBANK_AC.Size = New System.Drawing.Size(215, 24)
        Me.TbxBANK_AC.TabIndex = 11
        Me.TbxBANK_AC.TabStop = False
        '
        'TbxPAY_DATE
        '
        Me.TbxPAY_DATE.EnterMoveNextControl = True
        Me.TbxPAY_DATE.Location = New System.Drawing.Point(513, 8)
        Me.TbxPAY_DATE.Name = "TbxPAY_DATE"
        Me.TbxPAY_DATE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxPAY_DATE.Properties.Appearance.Options.UseFont = True
        Me.TbxPAY_DATE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxPAY_DATE.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxPAY_DATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxPAY_DATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxPAY_DATE.Properties.Mask.ShowPlaceHolders = False
        Me.TbxPAY_DATE.Properties.ReadOnly = True
        Me.TbxPAY_DATE.Size = New System.Drawing.Size(108, 24)
        Me.TbxPAY_DATE.TabIndex = 5
        Me.TbxPAY_DATE.TabStop = False
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.Location = New System.Drawing.Point(9, 103)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(76, 16)
        Me.LabelControl1.TabIndex = 16
        Me.LabelControl1.Text = "ชำระเจ้าหนี้ :"
        '
        'TbxPAY_AMT
        '
        Me.TbxPAY_AMT.EnterMoveNextControl = True
        Me.TbxPAY_AMT.Location = New System.Drawing.Point(97, 97)
        Me.TbxPAY_AMT.Name = "TbxPAY_AMT"
        Me.TbxPAY_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxPAY_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxPAY_AMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxPAY_AMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxPAY_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxPAY_AMT.Properties.EditFormat.FormatString = "n"
        Me.TbxPAY_AMT.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxPAY_AMT.Properties.Mask.EditMask = "n"
        Me.TbxPAY_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxPAY_AMT.Properties.Mask.ShowPlaceHolders = False
        Me.TbxPAY_AMT.Size = New System.Drawing.Size(107, 24)
        Me.TbxPAY_AMT.TabIndex = 17
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.Location = New System.Drawing.Point(210, 103)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(23, 16)
        Me.LabelControl2.TabIndex = 18
        Me.LabelControl2.Text = "บาท"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseTextOptions = True
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl11.Location = New System.Drawing.Point(17, 72)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(68, 16)
        Me.LabelControl11.TabIndex = 9
        Me.LabelControl11.Text = "จ่าย Bank :"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.Location = New System.Drawing.Point(627, 103)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(23, 16)
        Me.LabelControl3.TabIndex = 21
        Me.LabelControl3.Text = "บาท"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseTextOptions = True
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl5.Location = New System.Drawing.Point(35, 43)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(50, 16)
        Me.LabelControl5.TabIndex = 6
        Me.LabelControl5.Text = "ชื่อร้าน :"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.Location = New System.Drawing.Point(389, 102)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(118, 16)
        Me.LabelControl4.TabIndex = 19
        Me.LabelControl4.Text = "ชำระภาษี ณ ที่จ่าย :"
        '
        'TbxVABV
        '
        Me.TbxVABV.Location = New System.Drawing.Point(97, 37)
        Me.TbxVABV.Name = "TbxVABV"
        Me.TbxVABV.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxVABV.Properties.Appearance.Options.UseFont = True
        Me.TbxVABV.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxVABV.Properties.ReadOnly = True
        Me.TbxVABV.Size = New System.Drawing.Size(328, 24)
        Me.TbxVABV.TabIndex = 7
        Me.TbxVABV.TabStop = False
        '
        'TbxTAX_AMT
        '
        Me.TbxTAX_AMT.EnterMoveNextControl = True
        Me.TbxTAX_AMT.Location = New System.Drawing.Point(513, 98)
        Me.TbxTAX_AMT.Name = "TbxTAX_AMT"
        Me.TbxTAX_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxTAX_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxTAX_AMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxTAX_AMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxTAX_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxTAX_AMT.Properties.Mask.EditMask = "n"
        Me.TbxTAX_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxTAX_AMT.Size = New System.Drawing.Size(108, 24)
        Me.TbxTAX_AMT.TabIndex = 20
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseTextOptions = True
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl8.Location = New System.Drawing.Point(449, 13)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(58, 16)
        Me.LabelControl8.TabIndex = 4
        Me.LabelControl8.Text = "วันที่จ่าย :"
        '
        'TbxPAY_NO
        '
        Me.TbxPAY_NO.Location = New System.Drawing.Point(296, 10)
        Me.TbxPAY_NO.Name = "TbxPAY_NO"
        Me.TbxPAY_NO.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxPAY_NO.Properties.Appearance.Options.UseFont = True
        Me.TbxPAY_NO.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxPAY_NO.Properties.ReadOnly = True
        Me.TbxPAY_NO.Size = New System.Drawing.Size(129, 24)
        Me.TbxPAY_NO.TabIndex = 3
        Me.TbxPAY_NO.TabStop = False
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseTextOptions = True
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl9.Location = New System.Drawing.Point(227, 11)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(63, 16)
        Me.LabelControl9.TabIndex = 2
        Me.LabelControl9.Text = "เลขที่จ่าย :"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseTextOptions = True
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl10.Location = New System.Drawing.Point(42, 11)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(43, 16)
        Me.LabelControl10.TabIndex = 0
        Me.LabelControl10.Text = "ผู้ขาย :"
        '
        'btnSAVE
        '
        Me.btnSAVE.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSAVE.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnSAVE.Appearance.Options.UseFont = True
        Me.btnSAVE.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnSAVE.Image = Global.EVREREX.My.Resources.Resources.diskette_32_Green
        Me.btnSAVE.Location = New System.Drawing.Point(802, 518)
        Me.btnSAVE.Name = "btnSAVE"
        Me.btnSAVE.Size = New System.Drawing.Size(115, 42)
        Me.btnSAVE.TabIndex = 3
        Me.btnSAVE.Text = "Save"
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.tbxUPDATE_DATE)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.tbxUSER_ID)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Location = New System.Drawing.Point(110, 518)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(430, 42)
        Me.GroupControl1.TabIndex = 2
        Me.GroupControl1.Text = "GroupControl1"
        '
        'tbxUPDATE_DATE
        '
        Me.tbxUPDATE_DATE.Enabled = False
        Me.tbxUPDATE_DATE.Location = New System.Drawing.Point(285, 10)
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
        Me.tbxUPDATE_DATE.Size = New System.Drawing.Size(130, 24)
        Me.tbxUPDATE_DATE.TabIndex = 3
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseTextOptions = True
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl7.Location = New System.Drawing.Point(198, 13)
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
        Me.tbxUSER_ID.Size = New System.Drawing.Size(106, 24)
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
        'Panel1
        '
        Me.Panel1.BackgroundImage = Global.EVREREX.My.Resources.Resources.header_bg
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.lblScreenName)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1158, 54)
        Me.Panel1.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackgroundImage = Global.EVREREX.My.Resources.Resources.header_logo
        Me.PictureBox1.Location = New System.Drawing.Point(1087, 0)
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
        Me.lblScreenName.Size = New System.Drawing.Size(532, 41)
        Me.lblScreenName.TabIndex = 0
        Me.lblScreenName.Text = "APP05  โปรแกรมกรอกจ่ายเจ้าหนี้และหักภาษี ณ.ที่จ่าย"
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.LabelControl55)
        Me.PanelControl2.Controls.Add(Me.ChkGLFlag)
        Me.PanelControl2.Controls.Add(Me.LabelControl54)
        Me.PanelControl2.Controls.Add(Me.LabelControl53)
        Me.PanelControl2.Controls.Add(Me.TbxGLTransNo)
        Me.PanelControl2.Controls.Add(Me.TbxGLEVTransNo)
        Me.PanelControl2.Controls.Add(Me.LabelControl52)
        Me.PanelControl2.Controls.Add(Me.ChkCurrent_FLAG)
        Me.PanelControl2.Controls.Add(Me.TbxVCODE)
        Me.PanelControl2.Controls.Add(Me.CboBank)
        Me.PanelControl2.Controls.Add(Me.LabelControl50)
        Me.PanelControl2.Controls.Add(Me.TbxTaxID)
        Me.PanelControl2.Controls.Add(Me.TbxVADR1)
        Me.PanelControl2.Controls.Add(Me.Rdo_PERSON_TYPE)
        Me.PanelControl2.Controls.Add(Me.LabelControl49)
        Me.PanelControl2.Controls.Add(Me.TbxBANK_AC)
        Me.PanelControl2.Controls.Add(Me.LabelControl14)
        Me.PanelControl2.Controls.Add(Me.TbxTotalItem)
        Me.PanelControl2.Controls.Add(Me.TbxPAY_DATE)
        Me.PanelControl2.Controls.Add(Me.TbxTotalAmount)
        Me.PanelControl2.Controls.Add(Me.LabelControl10)
        Me.PanelControl2.Controls.Add(Me.LabelControl13)
        Me.PanelControl2.Controls.Add(Me.LabelControl15)
        Me.PanelControl2.Controls.Add(Me.LabelControl1)
        Me.PanelControl2.Controls.Add(Me.LabelControl9)
        Me.PanelControl2.Controls.Add(Me.TbxPAY_AMT)
        Me.PanelControl2.Controls.Add(Me.TbxPAY_NO)
        Me.PanelControl2.Controls.Add(Me.LabelControl8)
        Me.PanelControl2.Controls.Add(Me.LabelControl2)
        Me.PanelControl2.Controls.Add(Me.TbxTAX_AMT)
        Me.PanelControl2.Controls.Add(Me.LabelControl11)
        Me.PanelControl2.Controls.Add(Me.TbxVABV)
        Me.PanelControl2.Controls.Add(Me.LabelControl3)
        Me.PanelControl2.Controls.Add(Me.LabelControl4)
        Me.PanelControl2.Controls.Add(Me.LabelControl5)
        Me.PanelControl2.Location = New System.Drawing.Point(3, 3)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1139, 135)
        Me.PanelControl2.TabIndex = 0
        Me.PanelControl2.Text = "PanelControl2"
        '
        'LabelControl55
        '
        Me.LabelControl55.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl55.Appearance.Options.UseFont = True
        Me.LabelControl55.Appearance.Options.UseTextOptions = True
        Me.LabelControl55.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl55.Location = New System.Drawing.Point(978, 12)
        Me.LabelControl55.Name = "LabelControl55"
        Me.LabelControl55.Size = New System.Drawing.Size(79, 16)
        Me.LabelControl55.TabIndex = 147
        Me.LabelControl55.Text = "บันทึกลง GL :"
        '
        'ChkGLFlag
        '
        Me.ChkGLFlag.Location = New System.Drawing.Point(1063, 9)
        Me.ChkGLFlag.Name = "ChkGLFlag"
        Me.ChkGLFlag.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkGLFlag.Properties.Appearance.Options.UseFont = True
        Me.ChkGLFlag.Properties.Caption = "ใช่"
        Me.ChkGLFlag.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.ChkGLFlag.Size = New System.Drawing.Size(52, 21)
        Me.ChkGLFlag.TabIndex = 148
        '
        'LabelControl54
        '
        Me.LabelControl54.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl54.Appearance.Options.UseFont = True
        Me.LabelControl54.Appearance.Options.UseTextOptions = True
        Me.LabelControl54.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl54.Location = New System.Drawing.Point(978, 74)
        Me.LabelControl54.Name = "LabelControl54"
        Me.LabelControl54.Size = New System.Drawing.Size(16, 16)
        Me.LabelControl54.TabIndex = 146
        Me.LabelControl54.Text = "EV"
        '
        'LabelControl53
        '
        Me.LabelControl53.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl53.Appearance.Options.UseFont = True
        Me.LabelControl53.Appearance.Options.UseTextOptions = True
        Me.LabelControl53.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl53.Location = New System.Drawing.Point(978, 42)
        Me.LabelControl53.Name = "LabelControl53"
        Me.LabelControl53.Size = New System.Drawing.Size(30, 16)
        Me.LabelControl53.TabIndex = 145
        Me.LabelControl53.Text = "Main"
        '
        'TbxGLTransNo
        '
        Me.TbxGLTransNo.EnterMoveNextControl = True
        Me.TbxGLTransNo.Location = New System.Drawing.Point(1014, 40)
        Me.TbxGLTransNo.Name = "TbxGLTransNo"
        Me.TbxGLTransNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxGLTransNo.Properties.Appearance.Options.UseFont = True
        Me.TbxGLTransNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxGLTransNo.Properties.ReadOnly = True
        Me.TbxGLTransNo.Size = New System.Drawing.Size(120, 24)
        Me.TbxGLTransNo.TabIndex = 144
        '
        'TbxGLEVTransNo
        '
        Me.TbxGLEVTransNo.EnterMoveNextControl = True
        Me.TbxGLEVTransNo.Location = New System.Drawing.Point(1014, 70)
        Me.TbxGLEVTransNo.Name = "TbxGLEVTransNo"
        Me.TbxGLEVTransNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxGLEVTransNo.Properties.Appearance.Options.UseFont = True
        Me.TbxGLEVTransNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxGLEVTransNo.Properties.ReadOnly = True
        Me.TbxGLEVTransNo.Size = New System.Drawing.Size(120, 24)
        Me.TbxGLEVTransNo.TabIndex = 143
        '
        'LabelControl52
        '
        Me.LabelControl52.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl52.Appearance.Options.UseFont = True
        Me.LabelControl52.Appearance.Options.UseTextOptions = True
        Me.LabelControl52.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl52.Location = New System.Drawing.Point(978, 102)
        Me.LabelControl52.Name = "LabelControl52"
        Me.LabelControl52.Size = New System.Drawing.Size(95, 16)
        Me.LabelControl52.TabIndex = 141
        Me.LabelControl52.Text = "บัญชีเดินสะพัด :"
        '
        'ChkCurrent_FLAG
        '
        Me.ChkCurrent_FLAG.Location = New System.Drawing.Point(1079, 100)
        Me.ChkCurrent_FLAG.Name = "ChkCurrent_FLAG"
        Me.ChkCurrent_FLAG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkCurrent_FLAG.Properties.Appearance.Options.UseFont = True
        Me.ChkCurrent_FLAG.Properties.Caption = "ใช่"
        Me.ChkCurrent_FLAG.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.ChkCurrent_FLAG.Size = New System.Drawing.Size(52, 21)
        Me.ChkCurrent_FLAG.TabIndex = 142
        '
        'TbxVCODE
        '
        Me.TbxVCODE.EnterMoveNextControl = True
        Me.TbxVCODE.Location = New System.Drawing.Point(97, 9)
        Me.TbxVCODE.Name = "TbxVCODE"
        Me.TbxVCODE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxVCODE.Properties.Appearance.Options.UseFont = True
        Me.TbxVCODE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxVCODE.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TbxVCODE.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("VCODE", "VCODE", 40), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("VNAME", "", 100, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None)})
        Me.TbxVCODE.Properties.DisplayMember = "VCODE"
        Me.TbxVCODE.Properties.NullText = ""
        Me.TbxVCODE.Properties.ShowFooter = False
        Me.TbxVCODE.Properties.ShowHeader = False
        Me.TbxVCODE.Properties.ValueMember = "VCODE"
        Me.TbxVCODE.Size = New System.Drawing.Size(105, 24)
        Me.TbxVCODE.TabIndex = 1
        '
        'CboBank
        '
        Me.CboBank.EnterMoveNextControl = True
        Me.CboBank.Location = New System.Drawing.Point(97, 67)
        Me.CboBank.Name = "CboBank"
        Me.CboBank.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboBank.Properties.Appearance.Options.UseFont = True
        Me.CboBank.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboBank.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.CboBank.Size = New System.Drawing.Size(107, 22)
        Me.CboBank.TabIndex = 10
        '
        'LabelControl50
        '
        Me.LabelControl50.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl50.Appearance.Options.UseFont = True
        Me.LabelControl50.Appearance.Options.UseTextOptions = True
        Me.LabelControl50.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl50.Location = New System.Drawing.Point(454, 69)
        Me.LabelControl50.Name = "LabelControl50"
        Me.LabelControl50.Size = New System.Drawing.Size(53, 16)
        Me.LabelControl50.TabIndex = 12
        Me.LabelControl50.Text = "TAX ID :"
        '
        'TbxTaxID
        '
        Me.TbxTaxID.Location = New System.Drawing.Point(514, 65)
        Me.TbxTaxID.Name = "TbxTaxID"
        Me.TbxTaxID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxTaxID.Properties.Appearance.Options.UseFont = True
        Me.TbxTaxID.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxTaxID.Properties.MaxLength = 13
        Me.TbxTaxID.Size = New System.Drawing.Size(107, 24)
        Me.TbxTaxID.TabIndex = 13
        Me.TbxTaxID.TabStop = False
        '
        'TbxVADR1
        '
        Me.TbxVADR1.Location = New System.Drawing.Point(434, 37)
        Me.TbxVADR1.Name = "TbxVADR1"
        Me.TbxVADR1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxVADR1.Properties.Appearance.Options.UseFont = True
        Me.TbxVADR1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxVADR1.Properties.ReadOnly = True
        Me.TbxVADR1.Size = New System.Drawing.Size(516, 24)
        Me.TbxVADR1.TabIndex = 8
        Me.TbxVADR1.TabStop = False
        '
        'Rdo_PERSON_TYPE
        '
        Me.Rdo_PERSON_TYPE.EditValue = "JURISTIC"
        Me.Rdo_PERSON_TYPE.Location = New System.Drawing.Point(752, 2)
        Me.Rdo_PERSON_TYPE.Name = "Rdo_PERSON_TYPE"
        Me.Rdo_PERSON_TYPE.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("PERSON", "บุคคลธรรมดา"), New DevExpress.XtraEditors.Controls.RadioGroupItem("JURISTIC", "นิติบุคคล")})
        Me.Rdo_PERSON_TYPE.Size = New System.Drawing.Size(177, 32)
        Me.Rdo_PERSON_TYPE.TabIndex = 140
        '
        'LabelControl49
        '
        Me.LabelControl49.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl49.Appearance.Options.UseFont = True
        Me.LabelControl49.Appearance.Options.UseTextOptions = True
        Me.LabelControl49.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl49.Location = New System.Drawing.Point(658, 12)
        Me.LabelControl49.Name = "LabelControl49"
        Me.LabelControl49.Size = New System.Drawing.Size(88, 16)
        Me.LabelControl49.TabIndex = 139
        Me.LabelControl49.Text = "ประเภทบุคคล :"
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Appearance.Options.UseTextOptions = True
        Me.LabelControl14.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl14.Location = New System.Drawing.Point(865, 102)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(23, 16)
        Me.LabelControl14.TabIndex = 24
        Me.LabelControl14.Text = "บาท"
        '
        'TbxTotalItem
        '
        Me.TbxTotalItem.Location = New System.Drawing.Point(752, 65)
        Me.TbxTotalItem.Name = "TbxTotalItem"
        Me.TbxTotalItem.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxTotalItem.Properties.Appearance.Options.UseFont = True
        Me.TbxTotalItem.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxTotalItem.Properties.DisplayFormat.FormatString = "n"
        Me.TbxTotalItem.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxTotalItem.Properties.Mask.EditMask = "n"
        Me.TbxTotalItem.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxTotalItem.Properties.ReadOnly = True
        Me.TbxTotalItem.Size = New System.Drawing.Size(107, 24)
        Me.TbxTotalItem.TabIndex = 15
        Me.TbxTotalItem.TabStop = False
        '
        'TbxTotalAmount
        '
        Me.TbxTotalAmount.Location = New System.Drawing.Point(752, 98)
        Me.TbxTotalAmount.Name = "TbxTotalAmount"
        Me.TbxTotalAmount.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxTotalAmount.Properties.Appearance.Options.UseFont = True
        Me.TbxTotalAmount.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxTotalAmount.Properties.DisplayFormat.FormatString = "n"
        Me.TbxTotalAmount.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxTotalAmount.Properties.Mask.EditMask = "n"
        Me.TbxTotalAmount.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxTotalAmount.Properties.ReadOnly = True
        Me.TbxTotalAmount.Size = New System.Drawing.Size(107, 24)
        Me.TbxTotalAmount.TabIndex = 23
        Me.TbxTotalAmount.TabStop = False
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseTextOptions = True
        Me.LabelControl13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl13.Location = New System.Drawing.Point(652, 71)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(95, 16)
        Me.LabelControl13.TabIndex = 14
        Me.LabelControl13.Text = "จำนวนรายการ :"
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Appearance.Options.UseTextOptions = True
        Me.LabelControl15.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl15.Location = New System.Drawing.Point(662, 103)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(84, 16)
        Me.LabelControl15.TabIndex = 22
        Me.LabelControl15.Text = "รวมเงินในบิล :"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        '
        '
        '
        Me.GridControl1.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.First.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.Last.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.Next.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.NextPage.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.Prev.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.PrevPage.Visible = False
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(5, 5)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ResPS_NO})
        Me.GridControl1.Size = New System.Drawing.Size(314, 268)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.UseEmbeddedNavigator = True
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn3, Me.DataColumn4, Me.DataColumn2})
        Me.DataTable1.Constraints.AddRange(New System.Data.Constraint() {New System.Data.UniqueConstraint("Constraint1", New String() {"PS_NO"}, True)})
        Me.DataTable1.PrimaryKey = New System.Data.DataColumn() {Me.DataColumn4}
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "PAY_ITEM"
        Me.DataColumn1.DataType = GetType(Integer)
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "ACTYPE"
        '
        'DataColumn4
        '
        Me.DataColumn4.AllowDBNull = False
        Me.DataColumn4.ColumnName = "PS_NO"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "AMOUNT"
        Me.DataColumn2.DataType = GetType(Decimal)
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPAY_ITEM, Me.colACTYPE, Me.colPS_NO, Me.colAMOUNT})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowColumnMoving = False
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsCustomization.AllowSort = False
        Me.GridView1.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'colPAY_ITEM
        '
        Me.colPAY_ITEM.Caption = "ที่"
        Me.colPAY_ITEM.FieldName = "PAY_ITEM"
        Me.colPAY_ITEM.Name = "colPAY_ITEM"
        Me.colPAY_ITEM.OptionsColumn.AllowEdit = False
        Me.colPAY_ITEM.OptionsColumn.AllowFocus = False
        Me.colPAY_ITEM.Visible = True
        Me.colPAY_ITEM.VisibleIndex = 0
        Me.colPAY_ITEM.Width = 49
        '
        'colACTYPE
        '
        Me.colACTYPE.Caption = "ประเภท"
        Me.colACTYPE.FieldName = "ACTYPE"
        Me.colACTYPE.Name = "colACTYPE"
        Me.colACTYPE.OptionsColumn.AllowEdit = False
        Me.colACTYPE.OptionsColumn.AllowFocus = False
        Me.colACTYPE.Visible = True
        Me.colACTYPE.VisibleIndex = 1
        Me.colACTYPE.Width = 88
        '
        'colPS_NO
        '
        Me.colPS_NO.Caption = "เลขที่"
        Me.colPS_NO.ColumnEdit = Me.ResPS_NO
        Me.colPS_NO.FieldName = "PS_NO"
        Me.colPS_NO.Name = "colPS_NO"
        Me.colPS_NO.Visible = True
        Me.colPS_NO.VisibleIndex = 2
        Me.colPS_NO.Width = 148
        '
        'ResPS_NO
        '
        Me.ResPS_NO.AutoHeight = False
        Me.ResPS_NO.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ResPS_NO.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ACTYPE", "ประเภท", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("PS_NO", "เลขที่", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AMOUNT", "จำนวนเงิน", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None)})
        Me.ResPS_NO.DisplayMember = "PS_NO"
        Me.ResPS_NO.Name = "ResPS_NO"
        Me.ResPS_NO.NullText = ""
        Me.ResPS_NO.ValidateOnEnterKey = True
        Me.ResPS_NO.ValueMember = "PS_NO"
        '
        'colAMOUNT
        '
        Me.colAMOUNT.Caption = "จำนวนเงิน"
        Me.colAMOUNT.FieldName = "AMOUNT"
        Me.colAMOUNT.Name = "colAMOUNT"
        Me.colAMOUNT.OptionsColumn.AllowEdit = False
        Me.colAMOUNT.OptionsColumn.AllowFocus = False
        Me.colAMOUNT.Visible = True
        Me.colAMOUNT.VisibleIndex = 3
        Me.colAMOUNT.Width = 156
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.LabelControl35)
        Me.PanelControl1.Controls.Add(Me.TbxTAX_AMT_10)
        Me.PanelControl1.Controls.Add(Me.LabelControl29)
        Me.PanelControl1.Controls.Add(Me.TbxTAX_AMT_2)
        Me.PanelControl1.Controls.Add(Me.LabelControl23)
        Me.PanelControl1.Controls.Add(Me.TbxTAX_AMT_15)
        Me.PanelControl1.Controls.Add(Me.LabelControl12)
        Me.PanelControl1.Controls.Add(Me.TbxTAX_AMT_1)
        Me.PanelControl1.Controls.Add(Me.LabelControl39)
        Me.PanelControl1.Controls.Add(Me.TbxTAX_AMT_5)
        Me.PanelControl1.Controls.Add(Me.LabelControl43)
        Me.PanelControl1.Controls.Add(Me.TbxTAX_AMT_3)
        Me.PanelControl1.Controls.Add(Me.CboBRANCH)
        Me.PanelControl1.Controls.Add(Me.LabelControl51)
        Me.PanelControl1.Controls.Add(Me.TbxWH_NO)
        Me.PanelControl1.Controls.Add(Me.LabelControl48)
        Me.PanelControl1.Controls.Add(Me.TbxPS_DATE)
        Me.PanelControl1.Controls.Add(Me.LabelControl47)
        Me.PanelControl1.Controls.Add(Me.TbxTAX10DESC)
        Me.PanelControl1.Controls.Add(Me.LabelControl34)
        Me.PanelControl1.Controls.Add(Me.LabelControl36)
        Me.PanelControl1.Controls.Add(Me.LabelControl37)
        Me.PanelControl1.Controls.Add(Me.TbxTOTAL_AMT_10)
        Me.PanelControl1.Controls.Add(Me.LabelControl38)
        Me.PanelControl1.Controls.Add(Me.TbxTAX2DESC)
        Me.PanelControl1.Controls.Add(Me.LabelControl28)
        Me.PanelControl1.Controls.Add(Me.LabelControl30)
        Me.PanelControl1.Controls.Add(Me.LabelControl31)
        Me.PanelControl1.Controls.Add(Me.TbxTOTAL_AMT_2)
        Me.PanelControl1.Controls.Add(Me.LabelControl32)
        Me.PanelControl1.Controls.Add(Me.TbxTAX15DESC)
        Me.PanelControl1.Controls.Add(Me.LabelControl27)
        Me.PanelControl1.Controls.Add(Me.TbxTAX5DESC)
        Me.PanelControl1.Controls.Add(Me.LabelControl26)
        Me.PanelControl1.Controls.Add(Me.TbxTAX3DESC)
        Me.PanelControl1.Controls.Add(Me.LabelControl25)
        Me.PanelControl1.Controls.Add(Me.TbxTAX1DESC)
        Me.PanelControl1.Controls.Add(Me.LabelControl24)
        Me.PanelControl1.Controls.Add(Me.LabelControl20)
        Me.PanelControl1.Controls.Add(Me.LabelControl21)
        Me.PanelControl1.Controls.Add(Me.TbxTOTAL_AMT_15)
        Me.PanelControl1.Controls.Add(Me.LabelControl22)
        Me.PanelControl1.Controls.Add(Me.TbxName)
        Me.PanelControl1.Controls.Add(Me.LabelControl18)
        Me.PanelControl1.Controls.Add(Me.TbxDesc)
        Me.PanelControl1.Controls.Add(Me.LabelControl17)
        Me.PanelControl1.Controls.Add(Me.LabelControl16)
        Me.PanelControl1.Controls.Add(Me.LabelControl19)
        Me.PanelControl1.Controls.Add(Me.TbxTOTAL_AMT_1)
        Me.PanelControl1.Controls.Add(Me.LabelControl33)
        Me.PanelControl1.Controls.Add(Me.LabelControl40)
        Me.PanelControl1.Controls.Add(Me.LabelControl41)
        Me.PanelControl1.Controls.Add(Me.TbxTOTAL_AMT_5)
        Me.PanelControl1.Controls.Add(Me.LabelControl42)
        Me.PanelControl1.Controls.Add(Me.LabelControl44)
        Me.PanelControl1.Controls.Add(Me.LabelControl45)
        Me.PanelControl1.Controls.Add(Me.TbxTOTAL_AMT_3)
        Me.PanelControl1.Controls.Add(Me.LabelControl46)
        Me.PanelControl1.Controls.Add(Me.GridControl1)
        Me.PanelControl1.Location = New System.Drawing.Point(3, 145)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1139, 278)
        Me.PanelControl1.TabIndex = 1
        Me.PanelControl1.Text = "PanelControl1"
        '
        'LabelControl35
        '
        Me.LabelControl35.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl35.Appearance.Options.UseFont = True
        Me.LabelControl35.Appearance.Options.UseTextOptions = True
        Me.LabelControl35.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl35.Location = New System.Drawing.Point(1052, 191)
        Me.LabelControl35.Name = "LabelControl35"
        Me.LabelControl35.Size = New System.Drawing.Size(23, 16)
        Me.LabelControl35.TabIndex = 46
        Me.LabelControl35.Text = "บาท"
        '
        'TbxTAX_AMT_10
        '
        Me.TbxTAX_AMT_10.EnterMoveNextControl = True
        Me.TbxTAX_AMT_10.Location = New System.Drawing.Point(963, 187)
        Me.TbxTAX_AMT_10.Name = "TbxTAX_AMT_10"
        Me.TbxTAX_AMT_10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxTAX_AMT_10.Properties.Appearance.Options.UseFont = True
        Me.TbxTAX_AMT_10.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxTAX_AMT_10.Properties.DisplayFormat.FormatString = "n"
        Me.TbxTAX_AMT_10.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxTAX_AMT_10.Properties.Mask.EditMask = "n"
        Me.TbxTAX_AMT_10.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxTAX_AMT_10.Size = New System.Drawing.Size(83, 24)
        Me.TbxTAX_AMT_10.TabIndex = 45
        '
        'LabelControl29
        '
        Me.LabelControl29.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl29.Appearance.Options.UseFont = True
        Me.LabelControl29.Appearance.Options.UseTextOptions = True
        Me.LabelControl29.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl29.Location = New System.Drawing.Point(1052, 94)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(23, 16)
        Me.LabelControl29.TabIndex = 22
        Me.LabelControl29.Text = "บาท"
        '
        'TbxTAX_AMT_2
        '
        Me.TbxTAX_AMT_2.EnterMoveNextControl = True
        Me.TbxTAX_AMT_2.Location = New System.Drawing.Point(963, 91)
        Me.TbxTAX_AMT_2.Name = "TbxTAX_AMT_2"
        Me.TbxTAX_AMT_2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxTAX_AMT_2.Properties.Appearance.Options.UseFont = True
        Me.TbxTAX_AMT_2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxTAX_AMT_2.Properties.DisplayFormat.FormatString = "n"
        Me.TbxTAX_AMT_2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxTAX_AMT_2.Properties.Mask.EditMask = "n"
        Me.TbxTAX_AMT_2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxTAX_AMT_2.Size = New System.Drawing.Size(83, 24)
        Me.TbxTAX_AMT_2.TabIndex = 21
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.Appearance.Options.UseTextOptions = True
        Me.LabelControl23.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl23.Location = New System.Drawing.Point(1052, 224)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(23, 16)
        Me.LabelControl23.TabIndex = 54
        Me.LabelControl23.Text = "บาท"
        '
        'TbxTAX_AMT_15
        '
        Me.TbxTAX_AMT_15.EnterMoveNextControl = True
        Me.TbxTAX_AMT_15.Location = New System.Drawing.Point(963, 220)
        Me.TbxTAX_AMT_15.Name = "TbxTAX_AMT_15"
        Me.TbxTAX_AMT_15.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxTAX_AMT_15.Properties.Appearance.Options.UseFont = True
        Me.TbxTAX_AMT_15.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxTAX_AMT_15.Properties.DisplayFormat.FormatString = "n"
        Me.TbxTAX_AMT_15.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxTAX_AMT_15.Properties.Mask.EditMask = "n"
        Me.TbxTAX_AMT_15.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxTAX_AMT_15.Size = New System.Drawing.Size(83, 24)
        Me.TbxTAX_AMT_15.TabIndex = 53
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseTextOptions = True
        Me.LabelControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl12.Location = New System.Drawing.Point(1052, 64)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(23, 16)
        Me.LabelControl12.TabIndex = 14
        Me.LabelControl12.Text = "บาท"
        '
        'TbxTAX_AMT_1
        '
        Me.TbxTAX_AMT_1.EnterMoveNextControl = True
        Me.TbxTAX_AMT_1.Location = New System.Drawing.Point(963, 60)
        Me.TbxTAX_AMT_1.Name = "TbxTAX_AMT_1"
        Me.TbxTAX_AMT_1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxTAX_AMT_1.Properties.Appearance.Options.UseFont = True
        Me.TbxTAX_AMT_1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxTAX_AMT_1.Properties.DisplayFormat.FormatString = "n"
        Me.TbxTAX_AMT_1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxTAX_AMT_1.Properties.Mask.EditMask = "n"
        Me.TbxTAX_AMT_1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxTAX_AMT_1.Size = New System.Drawing.Size(83, 24)
        Me.TbxTAX_AMT_1.TabIndex = 13
        '
        'LabelControl39
        '
        Me.LabelControl39.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl39.Appearance.Options.UseFont = True
        Me.LabelControl39.Appearance.Options.UseTextOptions = True
        Me.LabelControl39.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl39.Location = New System.Drawing.Point(1052, 158)
        Me.LabelControl39.Name = "LabelControl39"
        Me.LabelControl39.Size = New System.Drawing.Size(23, 16)
        Me.LabelControl39.TabIndex = 38
        Me.LabelControl39.Text = "บาท"
        '
        'TbxTAX_AMT_5
        '
        Me.TbxTAX_AMT_5.EnterMoveNextControl = True
        Me.TbxTAX_AMT_5.Location = New System.Drawing.Point(963, 154)
        Me.TbxTAX_AMT_5.Name = "TbxTAX_AMT_5"
        Me.TbxTAX_AMT_5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxTAX_AMT_5.Properties.Appearance.Options.UseFont = True
        Me.TbxTAX_AMT_5.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxTAX_AMT_5.Properties.DisplayFormat.FormatString = "n"
        Me.TbxTAX_AMT_5.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxTAX_AMT_5.Properties.Mask.EditMask = "n"
        Me.TbxTAX_AMT_5.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxTAX_AMT_5.Size = New System.Drawing.Size(83, 24)
        Me.TbxTAX_AMT_5.TabIndex = 37
        '
        'LabelControl43
        '
        Me.LabelControl43.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl43.Appearance.Options.UseFont = True
        Me.LabelControl43.Appearance.Options.UseTextOptions = True
        Me.LabelControl43.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl43.Location = New System.Drawing.Point(1052, 126)
        Me.LabelControl43.Name = "LabelControl43"
        Me.LabelControl43.Size = New System.Drawing.Size(23, 16)
        Me.LabelControl43.TabIndex = 30
        Me.LabelControl43.Text = "บาท"
        '
        'TbxTAX_AMT_3
        '
        Me.TbxTAX_AMT_3.EnterMoveNextControl = True
        Me.TbxTAX_AMT_3.Location = New System.Drawing.Point(963, 123)
        Me.TbxTAX_AMT_3.Name = "TbxTAX_AMT_3"
        Me.TbxTAX_AMT_3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxTAX_AMT_3.Properties.Appearance.Options.UseFont = True
        Me.TbxTAX_AMT_3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxTAX_AMT_3.Properties.DisplayFormat.FormatString = "n"
        Me.TbxTAX_AMT_3.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxTAX_AMT_3.Properties.Mask.EditMask = "n"
        Me.TbxTAX_AMT_3.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxTAX_AMT_3.Size = New System.Drawing.Size(83, 24)
        Me.TbxTAX_AMT_3.TabIndex = 29
        '
        'CboBRANCH
        '
        Me.CboBRANCH.EnterMoveNextControl = True
        Me.CboBRANCH.Location = New System.Drawing.Point(470, 4)
        Me.CboBRANCH.Name = "CboBRANCH"
        Me.CboBRANCH.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboBRANCH.Properties.Appearance.Options.UseFont = True
        Me.CboBRANCH.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboBRANCH.Properties.Items.AddRange(New Object() {"WELLGROW", "NAVANAKORN", "SRIRACHA"})
        Me.CboBRANCH.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.CboBRANCH.Size = New System.Drawing.Size(132, 22)
        Me.CboBRANCH.TabIndex = 2
        Me.CboBRANCH.Visible = False
        '
        'LabelControl51
        '
        Me.LabelControl51.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl51.Appearance.Options.UseFont = True
        Me.LabelControl51.Appearance.Options.UseTextOptions = True
        Me.LabelControl51.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl51.Location = New System.Drawing.Point(427, 6)
        Me.LabelControl51.Name = "LabelControl51"
        Me.LabelControl51.Size = New System.Drawing.Size(40, 16)
        Me.LabelControl51.TabIndex = 1
        Me.LabelControl51.Text = "สาขา :"
        Me.LabelControl51.Visible = False
        '
        'TbxWH_NO
        '
        Me.TbxWH_NO.EnterMoveNextControl = True
        Me.TbxWH_NO.Location = New System.Drawing.Point(470, 32)
        Me.TbxWH_NO.Name = "TbxWH_NO"
        Me.TbxWH_NO.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxWH_NO.Properties.Appearance.Options.UseFont = True
        Me.TbxWH_NO.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxWH_NO.Size = New System.Drawing.Size(132, 24)
        Me.TbxWH_NO.TabIndex = 4
        '
        'LabelControl48
        '
        Me.LabelControl48.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl48.Appearance.Options.UseFont = True
        Me.LabelControl48.Appearance.Options.UseTextOptions = True
        Me.LabelControl48.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl48.Location = New System.Drawing.Point(438, 37)
        Me.LabelControl48.Name = "LabelControl48"
        Me.LabelControl48.Size = New System.Drawing.Size(29, 16)
        Me.LabelControl48.TabIndex = 3
        Me.LabelControl48.Text = "No. :"
        '
        'TbxPS_DATE
        '
        Me.TbxPS_DATE.EnterMoveNextControl = True
        Me.TbxPS_DATE.Location = New System.Drawing.Point(771, 32)
        Me.TbxPS_DATE.Name = "TbxPS_DATE"
        Me.TbxPS_DATE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxPS_DATE.Properties.Appearance.Options.UseFont = True
        Me.TbxPS_DATE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxPS_DATE.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxPS_DATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxPS_DATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxPS_DATE.Properties.Mask.ShowPlaceHolders = False
        Me.TbxPS_DATE.Size = New System.Drawing.Size(105, 24)
        Me.TbxPS_DATE.TabIndex = 6
        '
        'LabelControl47
        '
        Me.LabelControl47.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl47.Appearance.Options.UseFont = True
        Me.LabelControl47.Appearance.Options.UseTextOptions = True
        Me.LabelControl47.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl47.Location = New System.Drawing.Point(634, 36)
        Me.LabelControl47.Name = "LabelControl47"
        Me.LabelControl47.Size = New System.Drawing.Size(131, 16)
        Me.LabelControl47.TabIndex = 5
        Me.LabelControl47.Text = "วันที่หักภาษี ณ ที่จ่าย :"
        '
        'TbxTAX10DESC
        '
        Me.TbxTAX10DESC.EnterMoveNextControl = True
        Me.TbxTAX10DESC.Location = New System.Drawing.Point(470, 190)
        Me.TbxTAX10DESC.Name = "TbxTAX10DESC"
        Me.TbxTAX10DESC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxTAX10DESC.Properties.Appearance.Options.UseFont = True
        Me.TbxTAX10DESC.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxTAX10DESC.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxTAX10DESC.Properties.Mask.ShowPlaceHolders = False
        Me.TbxTAX10DESC.Size = New System.Drawing.Size(132, 24)
        Me.TbxTAX10DESC.TabIndex = 40
        '
        'LabelControl34
        '
        Me.LabelControl34.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl34.Appearance.Options.UseFont = True
        Me.LabelControl34.Appearance.Options.UseTextOptions = True
        Me.LabelControl34.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl34.Location = New System.Drawing.Point(352, 195)
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.Size = New System.Drawing.Size(115, 16)
        Me.LabelControl34.TabIndex = 39
        Me.LabelControl34.Text = "หัก ณ ที่จ่าย 10% :"
        '
        'LabelControl36
        '
        Me.LabelControl36.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl36.Appearance.Options.UseFont = True
        Me.LabelControl36.Appearance.Options.UseTextOptions = True
        Me.LabelControl36.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl36.Location = New System.Drawing.Point(836, 193)
        Me.LabelControl36.Name = "LabelControl36"
        Me.LabelControl36.Size = New System.Drawing.Size(23, 16)
        Me.LabelControl36.TabIndex = 43
        Me.LabelControl36.Text = "บาท"
        '
        'LabelControl37
        '
        Me.LabelControl37.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl37.Appearance.Options.UseFont = True
        Me.LabelControl37.Appearance.Options.UseTextOptions = True
        Me.LabelControl37.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl37.Location = New System.Drawing.Point(895, 193)
        Me.LabelControl37.Name = "LabelControl37"
        Me.LabelControl37.Size = New System.Drawing.Size(61, 16)
        Me.LabelControl37.TabIndex = 44
        Me.LabelControl37.Text = "หัก 10% :"
        '
        'TbxTOTAL_AMT_10
        '
        Me.TbxTOTAL_AMT_10.EnterMoveNextControl = True
        Me.TbxTOTAL_AMT_10.Location = New System.Drawing.Point(725, 188)
        Me.TbxTOTAL_AMT_10.Name = "TbxTOTAL_AMT_10"
        Me.TbxTOTAL_AMT_10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxTOTAL_AMT_10.Properties.Appearance.Options.UseFont = True
        Me.TbxTOTAL_AMT_10.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxTOTAL_AMT_10.Properties.DisplayFormat.FormatString = "n"
        Me.TbxTOTAL_AMT_10.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxTOTAL_AMT_10.Properties.Mask.EditMask = "n"
        Me.TbxTOTAL_AMT_10.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxTOTAL_AMT_10.Size = New System.Drawing.Size(105, 24)
        Me.TbxTOTAL_AMT_10.TabIndex = 42
        '
        'LabelControl38
        '
        Me.LabelControl38.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl38.Appearance.Options.UseFont = True
        Me.LabelControl38.Appearance.Options.UseTextOptions = True
        Me.LabelControl38.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl38.Location = New System.Drawing.Point(636, 193)
        Me.LabelControl38.Name = "LabelControl38"
        Me.LabelControl38.Size = New System.Drawing.Size(84, 16)
        Me.LabelControl38.TabIndex = 41
        Me.LabelControl38.Text = "จน.เงิน 10% :"
        '
        'TbxTAX2DESC
        '
        Me.TbxTAX2DESC.EnterMoveNextControl = True
        Me.TbxTAX2DESC.Location = New System.Drawing.Point(469, 94)
        Me.TbxTAX2DESC.Name = "TbxTAX2DESC"
        Me.TbxTAX2DESC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxTAX2DESC.Properties.Appearance.Options.UseFont = True
        Me.TbxTAX2DESC.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxTAX2DESC.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxTAX2DESC.Properties.Mask.ShowPlaceHolders = False
        Me.TbxTAX2DESC.Size = New System.Drawing.Size(132, 24)
        Me.TbxTAX2DESC.TabIndex = 16
        '
        'LabelControl28
        '
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl28.Appearance.Options.UseFont = True
        Me.LabelControl28.Appearance.Options.UseTextOptions = True
        Me.LabelControl28.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl28.Location = New System.Drawing.Point(360, 99)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(107, 16)
        Me.LabelControl28.TabIndex = 15
        Me.LabelControl28.Text = "หัก ณ ที่จ่าย 2% :"
        '
        'LabelControl30
        '
        Me.LabelControl30.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl30.Appearance.Options.UseFont = True
        Me.LabelControl30.Appearance.Options.UseTextOptions = True
        Me.LabelControl30.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl30.Location = New System.Drawing.Point(836, 98)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(23, 16)
        Me.LabelControl30.TabIndex = 19
        Me.LabelControl30.Text = "บาท"
        '
        'LabelControl31
        '
        Me.LabelControl31.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl31.Appearance.Options.UseFont = True
        Me.LabelControl31.Appearance.Options.UseTextOptions = True
        Me.LabelControl31.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl31.Location = New System.Drawing.Point(903, 96)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(53, 16)
        Me.LabelControl31.TabIndex = 20
        Me.LabelControl31.Text = "หัก 2% :"
        '
        'TbxTOTAL_AMT_2
        '
        Me.TbxTOTAL_AMT_2.EnterMoveNextControl = True
        Me.TbxTOTAL_AMT_2.Location = New System.Drawing.Point(725, 93)
        Me.TbxTOTAL_AMT_2.Name = "TbxTOTAL_AMT_2"
        Me.TbxTOTAL_AMT_2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxTOTAL_AMT_2.Properties.Appearance.Options.UseFont = True
        Me.TbxTOTAL_AMT_2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxTOTAL_AMT_2.Properties.DisplayFormat.FormatString = "n"
        Me.TbxTOTAL_AMT_2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxTOTAL_AMT_2.Properties.Mask.EditMask = "n"
        Me.TbxTOTAL_AMT_2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxTOTAL_AMT_2.Size = New System.Drawing.Size(105, 24)
        Me.TbxTOTAL_AMT_2.TabIndex = 18
        '
        'LabelControl32
        '
        Me.LabelControl32.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl32.Appearance.Options.UseFont = True
        Me.LabelControl32.Appearance.Options.UseTextOptions = True
        Me.LabelControl32.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl32.Location = New System.Drawing.Point(644, 97)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(76, 16)
        Me.LabelControl32.TabIndex = 17
        Me.LabelControl32.Text = "จน.เงิน 2% :"
        '
        'TbxTAX15DESC
        '
        Me.TbxTAX15DESC.EnterMoveNextControl = True
        Me.TbxTAX15DESC.Location = New System.Drawing.Point(470, 222)
        Me.TbxTAX15DESC.Name = "TbxTAX15DESC"
        Me.TbxTAX15DESC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxTAX15DESC.Properties.Appearance.Options.UseFont = True
        Me.TbxTAX15DESC.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxTAX15DESC.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxTAX15DESC.Properties.Mask.ShowPlaceHolders = False
        Me.TbxTAX15DESC.Size = New System.Drawing.Size(132, 24)
        Me.TbxTAX15DESC.TabIndex = 48
        '
        'LabelControl27
        '
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl27.Appearance.Options.UseFont = True
        Me.LabelControl27.Appearance.Options.UseTextOptions = True
        Me.LabelControl27.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl27.Location = New System.Drawing.Point(352, 225)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(115, 16)
        Me.LabelControl27.TabIndex = 47
        Me.LabelControl27.Text = "หัก ณ ที่จ่าย 15% :"
        '
        'TbxTAX5DESC
        '
        Me.TbxTAX5DESC.EnterMoveNextControl = True
        Me.TbxTAX5DESC.Location = New System.Drawing.Point(470, 157)
        Me.TbxTAX5DESC.Name = "TbxTAX5DESC"
        Me.TbxTAX5DESC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxTAX5DESC.Properties.Appearance.Options.UseFont = True
        Me.TbxTAX5DESC.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxTAX5DESC.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxTAX5DESC.Properties.Mask.ShowPlaceHolders = False
        Me.TbxTAX5DESC.Size = New System.Drawing.Size(132, 24)
        Me.TbxTAX5DESC.TabIndex = 32
        '
        'LabelControl26
        '
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl26.Appearance.Options.UseFont = True
        Me.LabelControl26.Appearance.Options.UseTextOptions = True
        Me.LabelControl26.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl26.Location = New System.Drawing.Point(360, 162)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(107, 16)
        Me.LabelControl26.TabIndex = 31
        Me.LabelControl26.Text = "หัก ณ ที่จ่าย 5% :"
        '
        'TbxTAX3DESC
        '
        Me.TbxTAX3DESC.EnterMoveNextControl = True
        Me.TbxTAX3DESC.Location = New System.Drawing.Point(469, 126)
        Me.TbxTAX3DESC.Name = "TbxTAX3DESC"
        Me.TbxTAX3DESC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxTAX3DESC.Properties.Appearance.Options.UseFont = True
        Me.TbxTAX3DESC.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxTAX3DESC.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxTAX3DESC.Properties.Mask.ShowPlaceHolders = False
        Me.TbxTAX3DESC.Size = New System.Drawing.Size(132, 24)
        Me.TbxTAX3DESC.TabIndex = 24
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl25.Appearance.Options.UseFont = True
        Me.LabelControl25.Appearance.Options.UseTextOptions = True
        Me.LabelControl25.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl25.Location = New System.Drawing.Point(360, 131)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(107, 16)
        Me.LabelControl25.TabIndex = 23
        Me.LabelControl25.Text = "หัก ณ ที่จ่าย 3% :"
        '
        'TbxTAX1DESC
        '
        Me.TbxTAX1DESC.EnterMoveNextControl = True
        Me.TbxTAX1DESC.Location = New System.Drawing.Point(470, 63)
        Me.TbxTAX1DESC.Name = "TbxTAX1DESC"
        Me.TbxTAX1DESC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxTAX1DESC.Properties.Appearance.Options.UseFont = True
        Me.TbxTAX1DESC.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxTAX1DESC.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxTAX1DESC.Properties.Mask.ShowPlaceHolders = False
        Me.TbxTAX1DESC.Size = New System.Drawing.Size(132, 24)
        Me.TbxTAX1DESC.TabIndex = 8
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl24.Appearance.Options.UseFont = True
        Me.LabelControl24.Appearance.Options.UseTextOptions = True
        Me.LabelControl24.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl24.Location = New System.Drawing.Point(360, 67)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(107, 16)
        Me.LabelControl24.TabIndex = 7
        Me.LabelControl24.Text = "หัก ณ ที่จ่าย 1% :"
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Appearance.Options.UseTextOptions = True
        Me.LabelControl20.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl20.Location = New System.Drawing.Point(836, 228)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(23, 16)
        Me.LabelControl20.TabIndex = 51
        Me.LabelControl20.Text = "บาท"
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Appearance.Options.UseTextOptions = True
        Me.LabelControl21.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl21.Location = New System.Drawing.Point(895, 227)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(61, 16)
        Me.LabelControl21.TabIndex = 52
        Me.LabelControl21.Text = "หัก 15% :"
        '
        'TbxTOTAL_AMT_15
        '
        Me.TbxTOTAL_AMT_15.EnterMoveNextControl = True
        Me.TbxTOTAL_AMT_15.Location = New System.Drawing.Point(725, 222)
        Me.TbxTOTAL_AMT_15.Name = "TbxTOTAL_AMT_15"
        Me.TbxTOTAL_AMT_15.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxTOTAL_AMT_15.Properties.Appearance.Options.UseFont = True
        Me.TbxTOTAL_AMT_15.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxTOTAL_AMT_15.Properties.DisplayFormat.FormatString = "n"
        Me.TbxTOTAL_AMT_15.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxTOTAL_AMT_15.Properties.Mask.EditMask = "n"
        Me.TbxTOTAL_AMT_15.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxTOTAL_AMT_15.Size = New System.Drawing.Size(105, 24)
        Me.TbxTOTAL_AMT_15.TabIndex = 50
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Appearance.Options.UseTextOptions = True
        Me.LabelControl22.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl22.Location = New System.Drawing.Point(636, 225)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(84, 16)
        Me.LabelControl22.TabIndex = 49
        Me.LabelControl22.Text = "จน.เงิน 15% :"
        '
        'TbxName
        '
        Me.TbxName.EnterMoveNextControl = True
        Me.TbxName.Location = New System.Drawing.Point(725, 252)
        Me.TbxName.Name = "TbxName"
        Me.TbxName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxName.Properties.Appearance.Options.UseFont = True
        Me.TbxName.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxName.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxName.Properties.Mask.ShowPlaceHolders = False
        Me.TbxName.Size = New System.Drawing.Size(184, 24)
        Me.TbxName.TabIndex = 58
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Appearance.Options.UseTextOptions = True
        Me.LabelControl18.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl18.Location = New System.Drawing.Point(677, 256)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(42, 16)
        Me.LabelControl18.TabIndex = 57
        Me.LabelControl18.Text = "ลงชื่อ :"
        '
        'TbxDesc
        '
        Me.TbxDesc.EnterMoveNextControl = True
        Me.TbxDesc.Location = New System.Drawing.Point(470, 254)
        Me.TbxDesc.Name = "TbxDesc"
        Me.TbxDesc.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxDesc.Properties.Appearance.Options.UseFont = True
        Me.TbxDesc.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxDesc.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxDesc.Properties.Mask.ShowPlaceHolders = False
        Me.TbxDesc.Size = New System.Drawing.Size(132, 24)
        Me.TbxDesc.TabIndex = 56
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Appearance.Options.UseTextOptions = True
        Me.LabelControl17.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl17.Location = New System.Drawing.Point(360, 259)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(107, 16)
        Me.LabelControl17.TabIndex = 55
        Me.LabelControl17.Text = "หัก ณ ที่จ่าย ระบุ :"
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Appearance.Options.UseTextOptions = True
        Me.LabelControl16.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl16.Location = New System.Drawing.Point(836, 67)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(23, 16)
        Me.LabelControl16.TabIndex = 11
        Me.LabelControl16.Text = "บาท"
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Appearance.Options.UseTextOptions = True
        Me.LabelControl19.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl19.Location = New System.Drawing.Point(903, 66)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(53, 16)
        Me.LabelControl19.TabIndex = 12
        Me.LabelControl19.Text = "หัก 1% :"
        '
        'TbxTOTAL_AMT_1
        '
        Me.TbxTOTAL_AMT_1.EnterMoveNextControl = True
        Me.TbxTOTAL_AMT_1.Location = New System.Drawing.Point(725, 62)
        Me.TbxTOTAL_AMT_1.Name = "TbxTOTAL_AMT_1"
        Me.TbxTOTAL_AMT_1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxTOTAL_AMT_1.Properties.Appearance.Options.UseFont = True
        Me.TbxTOTAL_AMT_1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxTOTAL_AMT_1.Properties.DisplayFormat.FormatString = "n"
        Me.TbxTOTAL_AMT_1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxTOTAL_AMT_1.Properties.Mask.EditMask = "n"
        Me.TbxTOTAL_AMT_1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxTOTAL_AMT_1.Size = New System.Drawing.Size(105, 24)
        Me.TbxTOTAL_AMT_1.TabIndex = 10
        '
        'LabelControl33
        '
        Me.LabelControl33.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl33.Appearance.Options.UseFont = True
        Me.LabelControl33.Appearance.Options.UseTextOptions = True
        Me.LabelControl33.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl33.Location = New System.Drawing.Point(644, 66)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Size = New System.Drawing.Size(76, 16)
        Me.LabelControl33.TabIndex = 9
        Me.LabelControl33.Text = "จน.เงิน 1% :"
        '
        'LabelControl40
        '
        Me.LabelControl40.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl40.Appearance.Options.UseFont = True
        Me.LabelControl40.Appearance.Options.UseTextOptions = True
        Me.LabelControl40.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl40.Location = New System.Drawing.Point(836, 160)
        Me.LabelControl40.Name = "LabelControl40"
        Me.LabelControl40.Size = New System.Drawing.Size(23, 16)
        Me.LabelControl40.TabIndex = 35
        Me.LabelControl40.Text = "บาท"
        '
        'LabelControl41
        '
        Me.LabelControl41.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl41.Appearance.Options.UseFont = True
        Me.LabelControl41.Appearance.Options.UseTextOptions = True
        Me.LabelControl41.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl41.Location = New System.Drawing.Point(903, 160)
        Me.LabelControl41.Name = "LabelControl41"
        Me.LabelControl41.Size = New System.Drawing.Size(53, 16)
        Me.LabelControl41.TabIndex = 36
        Me.LabelControl41.Text = "หัก 5% :"
        '
        'TbxTOTAL_AMT_5
        '
        Me.TbxTOTAL_AMT_5.EnterMoveNextControl = True
        Me.TbxTOTAL_AMT_5.Location = New System.Drawing.Point(725, 156)
        Me.TbxTOTAL_AMT_5.Name = "TbxTOTAL_AMT_5"
        Me.TbxTOTAL_AMT_5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxTOTAL_AMT_5.Properties.Appearance.Options.UseFont = True
        Me.TbxTOTAL_AMT_5.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxTOTAL_AMT_5.Properties.DisplayFormat.FormatString = "n"
        Me.TbxTOTAL_AMT_5.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxTOTAL_AMT_5.Properties.Mask.EditMask = "n"
        Me.TbxTOTAL_AMT_5.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxTOTAL_AMT_5.Size = New System.Drawing.Size(105, 24)
        Me.TbxTOTAL_AMT_5.TabIndex = 34
        '
        'LabelControl42
        '
        Me.LabelControl42.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl42.Appearance.Options.UseFont = True
        Me.LabelControl42.Appearance.Options.UseTextOptions = True
        Me.LabelControl42.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl42.Location = New System.Drawing.Point(644, 160)
        Me.LabelControl42.Name = "LabelControl42"
        Me.LabelControl42.Size = New System.Drawing.Size(76, 16)
        Me.LabelControl42.TabIndex = 33
        Me.LabelControl42.Text = "จน.เงิน 5% :"
        '
        'LabelControl44
        '
        Me.LabelControl44.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl44.Appearance.Options.UseFont = True
        Me.LabelControl44.Appearance.Options.UseTextOptions = True
        Me.LabelControl44.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl44.Location = New System.Drawing.Point(836, 128)
        Me.LabelControl44.Name = "LabelControl44"
        Me.LabelControl44.Size = New System.Drawing.Size(23, 16)
        Me.LabelControl44.TabIndex = 27
        Me.LabelControl44.Text = "บาท"
        '
        'LabelControl45
        '
        Me.LabelControl45.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl45.Appearance.Options.UseFont = True
        Me.LabelControl45.Appearance.Options.UseTextOptions = True
        Me.LabelControl45.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl45.Location = New System.Drawing.Point(903, 128)
        Me.LabelControl45.Name = "LabelControl45"
        Me.LabelControl45.Size = New System.Drawing.Size(53, 16)
        Me.LabelControl45.TabIndex = 28
        Me.LabelControl45.Text = "หัก 3% :"
        '
        'TbxTOTAL_AMT_3
        '
        Me.TbxTOTAL_AMT_3.EnterMoveNextControl = True
        Me.TbxTOTAL_AMT_3.Location = New System.Drawing.Point(725, 123)
        Me.TbxTOTAL_AMT_3.Name = "TbxTOTAL_AMT_3"
        Me.TbxTOTAL_AMT_3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxTOTAL_AMT_3.Properties.Appearance.Options.UseFont = True
        Me.TbxTOTAL_AMT_3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxTOTAL_AMT_3.Properties.DisplayFormat.FormatString = "n"
        Me.TbxTOTAL_AMT_3.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxTOTAL_AMT_3.Properties.Mask.EditMask = "n"
        Me.TbxTOTAL_AMT_3.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxTOTAL_AMT_3.Size = New System.Drawing.Size(105, 24)
        Me.TbxTOTAL_AMT_3.TabIndex = 26
        '
        'LabelControl46
        '
        Me.LabelControl46.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl46.Appearance.Options.UseFont = True
        Me.LabelControl46.Appearance.Options.UseTextOptions = True
        Me.LabelControl46.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl46.Location = New System.Drawing.Point(644, 126)
        Me.LabelControl46.Name = "LabelControl46"
        Me.LabelControl46.Size = New System.Drawing.Size(76, 16)
        Me.LabelControl46.TabIndex = 25
        Me.LabelControl46.Text = "จน.เงิน 3% :"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Appearance.Options.UseTextOptions = True
        Me.XtraTabControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabControl1.AppearancePage.Header.Options.UseTextOptions = True
        Me.XtraTabControl1.AppearancePage.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabControl1.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 55)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1158, 457)
        Me.XtraTabControl1.TabIndex = 1
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        Me.XtraTabControl1.Text = "Report"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.PanelControl3)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1149, 426)
        Me.XtraTabPage1.Text = "Data"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.PanelControl2)
        Me.PanelControl3.Controls.Add(Me.PanelControl1)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl3.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1149, 426)
        Me.PanelControl3.TabIndex = 0
        Me.PanelControl3.Text = "PanelControl3"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.ReportViewerMini1)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(1149, 426)
        Me.XtraTabPage2.Text = "Report"
        '
        'ReportViewerMini1
        '
        Me.ReportViewerMini1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewerMini1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewerMini1.Margin = New System.Windows.Forms.Padding(4)
        Me.ReportViewerMini1.Name = "ReportViewerMini1"
        Me.ReportViewerMini1.Size = New System.Drawing.Size(1149, 426)
        Me.ReportViewerMini1.TabIndex = 3
        '
        'BtnPrint
        '
        Me.BtnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnPrint.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BtnPrint.Appearance.Options.UseFont = True
        Me.BtnPrint.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.BtnPrint.Image = Global.EVREREX.My.Resources.Resources.iCandy_Junior_023_30
        Me.BtnPrint.Location = New System.Drawing.Point(923, 518)
        Me.BtnPrint.Name = "BtnPrint"
        Me.BtnPrint.Size = New System.Drawing.Size(113, 42)
        Me.BtnPrint.TabIndex = 4
        Me.BtnPrint.Text = "Print"
        '
        'APP05
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1158, 567)
        Me.Controls.Add(Me.BtnPrint)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.btnCLEAR)
        Me.Controls.Add(Me.btnCANCEL)
        Me.Controls.Add(Me.btnSAVE)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "APP05"
        Me.Text = "APP05"
        CType(Me.TbxBANK_AC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPAY_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPAY_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVABV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTAX_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPAY_NO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.tbxUPDATE_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxUSER_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.ChkGLFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxGLTransNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxGLEVTransNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkCurrent_FLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVCODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboBank.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTaxID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVADR1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rdo_PERSON_TYPE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTotalItem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTotalAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResPS_NO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.TbxTAX_AMT_10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTAX_AMT_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTAX_AMT_15.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTAX_AMT_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTAX_AMT_5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTAX_AMT_3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboBRANCH.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxWH_NO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPS_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTAX10DESC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTOTAL_AMT_10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTAX2DESC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTOTAL_AMT_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTAX15DESC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTAX5DESC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTAX3DESC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTAX1DESC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTOTAL_AMT_15.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDesc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTOTAL_AMT_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTOTAL_AMT_5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTOTAL_AMT_3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
