Partial Class APD05
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lblScreenName = New DevExpress.XtraEditors.LabelControl
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.CboBRANCH = New DevExpress.XtraEditors.ComboBoxEdit
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl
        Me.TbxWH_NO = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.TbxPayNo = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl39 = New DevExpress.XtraEditors.LabelControl
        Me.TbxTAX10DESC = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl34 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl35 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl36 = New DevExpress.XtraEditors.LabelControl
        Me.TbxTAX_AMT_10 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl37 = New DevExpress.XtraEditors.LabelControl
        Me.TbxTOTAL_AMT_10 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl38 = New DevExpress.XtraEditors.LabelControl
        Me.Rdo_PERSON_TYPE = New DevExpress.XtraEditors.RadioGroup
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl
        Me.TbxTAX2DESC = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl
        Me.TbxTAX_AMT_2 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl
        Me.TbxTOTAL_AMT_2 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl
        Me.TbxTAX15DESC = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl
        Me.TbxTAX5DESC = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl
        Me.TbxTAX3DESC = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl
        Me.TbxTAX1DESC = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl
        Me.TbxTAX_AMT_15 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl
        Me.TbxTOTAL_AMT_15 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl
        Me.TbxTaxID = New DevExpress.XtraEditors.TextEdit
        Me.TbxName = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl
        Me.TbxDesc = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl
        Me.TbxTAX_AMT_1 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl
        Me.TbxTOTAL_AMT_1 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.TbxTAX_AMT_5 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.TbxTOTAL_AMT_5 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.TbxTAX_AMT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.TbxTOTAL_AMT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.TbxPS_DATE = New DevExpress.XtraEditors.TextEdit
        Me.LueVCODE = New DevExpress.XtraEditors.LookUpEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.TbxVADR1 = New DevExpress.XtraEditors.TextEdit
        Me.TbxVNAME = New DevExpress.XtraEditors.TextEdit
        Me.btnCANCEL = New DevExpress.XtraEditors.SimpleButton
        Me.BtnPrint = New DevExpress.XtraEditors.SimpleButton
        Me.btnCLEAR = New DevExpress.XtraEditors.SimpleButton
        Me.btnSAVE = New DevExpress.XtraEditors.SimpleButton
        Me.ReportViewerMini1 = New EVREREX.ReportViewerMini
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.CboBRANCH.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxWH_NO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.TbxPayNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTAX10DESC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTAX_AMT_10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTOTAL_AMT_10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rdo_PERSON_TYPE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTAX2DESC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTAX_AMT_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTOTAL_AMT_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTAX15DESC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTAX5DESC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTAX3DESC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTAX1DESC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTAX_AMT_15.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTOTAL_AMT_15.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTaxID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDesc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTAX_AMT_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTOTAL_AMT_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTAX_AMT_5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTOTAL_AMT_5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTAX_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTOTAL_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPS_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LueVCODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVADR1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVNAME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.header_bg
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.lblScreenName)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1005, 45)
        Me.Panel1.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = My.Resources.Resources.header_logo
        Me.PictureBox1.Location = New System.Drawing.Point(935, 0)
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
        Me.lblScreenName.Location = New System.Drawing.Point(23, 3)
        Me.lblScreenName.Name = "lblScreenName"
        Me.lblScreenName.Size = New System.Drawing.Size(405, 41)
        Me.lblScreenName.TabIndex = 0
        Me.lblScreenName.Text = "APD05  แฟ้มเก็บรายการภาษีหัก ณ ที่จ่าย"
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.CboBRANCH)
        Me.GroupControl2.Controls.Add(Me.LabelControl16)
        Me.GroupControl2.Controls.Add(Me.TbxWH_NO)
        Me.GroupControl2.Controls.Add(Me.LabelControl1)
        Me.GroupControl2.Location = New System.Drawing.Point(12, 46)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.ShowCaption = False
        Me.GroupControl2.Size = New System.Drawing.Size(981, 34)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "GroupControl2"
        '
        'CboBRANCH
        '
        Me.CboBRANCH.EnterMoveNextControl = True
        Me.CboBRANCH.Location = New System.Drawing.Point(442, 6)
        Me.CboBRANCH.Name = "CboBRANCH"
        Me.CboBRANCH.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboBRANCH.Properties.Appearance.Options.UseFont = True
        Me.CboBRANCH.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboBRANCH.Properties.Items.AddRange(New Object() {"LORROZA", "EV"})
        Me.CboBRANCH.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.CboBRANCH.Size = New System.Drawing.Size(137, 22)
        Me.CboBRANCH.TabIndex = 3
        Me.CboBRANCH.Visible = False
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Appearance.Options.UseTextOptions = True
        Me.LabelControl16.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl16.Location = New System.Drawing.Point(391, 9)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(40, 16)
        Me.LabelControl16.TabIndex = 2
        Me.LabelControl16.Text = "สาขา :"
        Me.LabelControl16.Visible = False
        '
        'TbxWH_NO
        '
        Me.TbxWH_NO.EnterMoveNextControl = True
        Me.TbxWH_NO.Location = New System.Drawing.Point(166, 5)
        Me.TbxWH_NO.Name = "TbxWH_NO"
        Me.TbxWH_NO.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxWH_NO.Properties.Appearance.Options.UseFont = True
        Me.TbxWH_NO.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxWH_NO.Size = New System.Drawing.Size(150, 24)
        Me.TbxWH_NO.TabIndex = 1
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.Location = New System.Drawing.Point(131, 10)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(29, 16)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "No. :"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.TbxPayNo)
        Me.PanelControl1.Controls.Add(Me.LabelControl39)
        Me.PanelControl1.Controls.Add(Me.TbxTAX10DESC)
        Me.PanelControl1.Controls.Add(Me.LabelControl34)
        Me.PanelControl1.Controls.Add(Me.LabelControl35)
        Me.PanelControl1.Controls.Add(Me.LabelControl36)
        Me.PanelControl1.Controls.Add(Me.TbxTAX_AMT_10)
        Me.PanelControl1.Controls.Add(Me.LabelControl37)
        Me.PanelControl1.Controls.Add(Me.TbxTOTAL_AMT_10)
        Me.PanelControl1.Controls.Add(Me.LabelControl38)
        Me.PanelControl1.Controls.Add(Me.Rdo_PERSON_TYPE)
        Me.PanelControl1.Controls.Add(Me.LabelControl33)
        Me.PanelControl1.Controls.Add(Me.TbxTAX2DESC)
        Me.PanelControl1.Controls.Add(Me.LabelControl28)
        Me.PanelControl1.Controls.Add(Me.LabelControl29)
        Me.PanelControl1.Controls.Add(Me.LabelControl30)
        Me.PanelControl1.Controls.Add(Me.TbxTAX_AMT_2)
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
        Me.PanelControl1.Controls.Add(Me.LabelControl23)
        Me.PanelControl1.Controls.Add(Me.LabelControl20)
        Me.PanelControl1.Controls.Add(Me.TbxTAX_AMT_15)
        Me.PanelControl1.Controls.Add(Me.LabelControl21)
        Me.PanelControl1.Controls.Add(Me.TbxTOTAL_AMT_15)
        Me.PanelControl1.Controls.Add(Me.LabelControl22)
        Me.PanelControl1.Controls.Add(Me.LabelControl19)
        Me.PanelControl1.Controls.Add(Me.TbxTaxID)
        Me.PanelControl1.Controls.Add(Me.TbxName)
        Me.PanelControl1.Controls.Add(Me.LabelControl18)
        Me.PanelControl1.Controls.Add(Me.TbxDesc)
        Me.PanelControl1.Controls.Add(Me.LabelControl17)
        Me.PanelControl1.Controls.Add(Me.LabelControl12)
        Me.PanelControl1.Controls.Add(Me.LabelControl13)
        Me.PanelControl1.Controls.Add(Me.TbxTAX_AMT_1)
        Me.PanelControl1.Controls.Add(Me.LabelControl14)
        Me.PanelControl1.Controls.Add(Me.TbxTOTAL_AMT_1)
        Me.PanelControl1.Controls.Add(Me.LabelControl15)
        Me.PanelControl1.Controls.Add(Me.LabelControl7)
        Me.PanelControl1.Controls.Add(Me.LabelControl8)
        Me.PanelControl1.Controls.Add(Me.TbxTAX_AMT_5)
        Me.PanelControl1.Controls.Add(Me.LabelControl10)
        Me.PanelControl1.Controls.Add(Me.TbxTOTAL_AMT_5)
        Me.PanelControl1.Controls.Add(Me.LabelControl11)
        Me.PanelControl1.Controls.Add(Me.LabelControl5)
        Me.PanelControl1.Controls.Add(Me.LabelControl9)
        Me.PanelControl1.Controls.Add(Me.TbxTAX_AMT)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Controls.Add(Me.TbxTOTAL_AMT)
        Me.PanelControl1.Controls.Add(Me.LabelControl6)
        Me.PanelControl1.Controls.Add(Me.TbxPS_DATE)
        Me.PanelControl1.Controls.Add(Me.LueVCODE)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.LabelControl4)
        Me.PanelControl1.Controls.Add(Me.TbxVADR1)
        Me.PanelControl1.Controls.Add(Me.TbxVNAME)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(996, 400)
        Me.PanelControl1.TabIndex = 0
        Me.PanelControl1.Text = "PanelControl1"
        '
        'TbxPayNo
        '
        Me.TbxPayNo.EnterMoveNextControl = True
        Me.TbxPayNo.Location = New System.Drawing.Point(151, 324)
        Me.TbxPayNo.Name = "TbxPayNo"
        Me.TbxPayNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxPayNo.Properties.Appearance.Options.UseFont = True
        Me.TbxPayNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxPayNo.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxPayNo.Properties.Mask.ShowPlaceHolders = False
        Me.TbxPayNo.Properties.ReadOnly = True
        Me.TbxPayNo.Size = New System.Drawing.Size(274, 24)
        Me.TbxPayNo.TabIndex = 65
        '
        'LabelControl39
        '
        Me.LabelControl39.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl39.Appearance.Options.UseFont = True
        Me.LabelControl39.Appearance.Options.UseTextOptions = True
        Me.LabelControl39.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl39.Location = New System.Drawing.Point(86, 329)
        Me.LabelControl39.Name = "LabelControl39"
        Me.LabelControl39.Size = New System.Drawing.Size(63, 16)
        Me.LabelControl39.TabIndex = 64
        Me.LabelControl39.Text = "เลขที่จ่าย :"
        '
        'TbxTAX10DESC
        '
        Me.TbxTAX10DESC.EnterMoveNextControl = True
        Me.TbxTAX10DESC.Location = New System.Drawing.Point(151, 230)
        Me.TbxTAX10DESC.Name = "TbxTAX10DESC"
        Me.TbxTAX10DESC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxTAX10DESC.Properties.Appearance.Options.UseFont = True
        Me.TbxTAX10DESC.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxTAX10DESC.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxTAX10DESC.Properties.Mask.ShowPlaceHolders = False
        Me.TbxTAX10DESC.Size = New System.Drawing.Size(274, 24)
        Me.TbxTAX10DESC.TabIndex = 41
        '
        'LabelControl34
        '
        Me.LabelControl34.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl34.Appearance.Options.UseFont = True
        Me.LabelControl34.Appearance.Options.UseTextOptions = True
        Me.LabelControl34.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl34.Location = New System.Drawing.Point(34, 234)
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.Size = New System.Drawing.Size(115, 16)
        Me.LabelControl34.TabIndex = 40
        Me.LabelControl34.Text = "หัก ณ ที่จ่าย 10% :"
        '
        'LabelControl35
        '
        Me.LabelControl35.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl35.Appearance.Options.UseFont = True
        Me.LabelControl35.Appearance.Options.UseTextOptions = True
        Me.LabelControl35.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl35.Location = New System.Drawing.Point(955, 234)
        Me.LabelControl35.Name = "LabelControl35"
        Me.LabelControl35.Size = New System.Drawing.Size(23, 16)
        Me.LabelControl35.TabIndex = 47
        Me.LabelControl35.Text = "บาท"
        '
        'LabelControl36
        '
        Me.LabelControl36.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl36.Appearance.Options.UseFont = True
        Me.LabelControl36.Appearance.Options.UseTextOptions = True
        Me.LabelControl36.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl36.Location = New System.Drawing.Point(672, 234)
        Me.LabelControl36.Name = "LabelControl36"
        Me.LabelControl36.Size = New System.Drawing.Size(23, 16)
        Me.LabelControl36.TabIndex = 44
        Me.LabelControl36.Text = "บาท"
        '
        'TbxTAX_AMT_10
        '
        Me.TbxTAX_AMT_10.EnterMoveNextControl = True
        Me.TbxTAX_AMT_10.Location = New System.Drawing.Point(871, 230)
        Me.TbxTAX_AMT_10.Name = "TbxTAX_AMT_10"
        Me.TbxTAX_AMT_10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxTAX_AMT_10.Properties.Appearance.Options.UseFont = True
        Me.TbxTAX_AMT_10.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxTAX_AMT_10.Properties.DisplayFormat.FormatString = "n"
        Me.TbxTAX_AMT_10.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxTAX_AMT_10.Properties.Mask.EditMask = "n"
        Me.TbxTAX_AMT_10.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxTAX_AMT_10.Size = New System.Drawing.Size(77, 24)
        Me.TbxTAX_AMT_10.TabIndex = 46
        '
        'LabelControl37
        '
        Me.LabelControl37.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl37.Appearance.Options.UseFont = True
        Me.LabelControl37.Appearance.Options.UseTextOptions = True
        Me.LabelControl37.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl37.Location = New System.Drawing.Point(725, 234)
        Me.LabelControl37.Name = "LabelControl37"
        Me.LabelControl37.Size = New System.Drawing.Size(140, 16)
        Me.LabelControl37.TabIndex = 45
        Me.LabelControl37.Text = "หักภาษี ณ ที่จ่าย 10% :"
        '
        'TbxTOTAL_AMT_10
        '
        Me.TbxTOTAL_AMT_10.EnterMoveNextControl = True
        Me.TbxTOTAL_AMT_10.Location = New System.Drawing.Point(564, 230)
        Me.TbxTOTAL_AMT_10.Name = "TbxTOTAL_AMT_10"
        Me.TbxTOTAL_AMT_10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxTOTAL_AMT_10.Properties.Appearance.Options.UseFont = True
        Me.TbxTOTAL_AMT_10.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxTOTAL_AMT_10.Properties.DisplayFormat.FormatString = "n"
        Me.TbxTOTAL_AMT_10.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxTOTAL_AMT_10.Properties.Mask.EditMask = "n"
        Me.TbxTOTAL_AMT_10.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxTOTAL_AMT_10.Size = New System.Drawing.Size(101, 24)
        Me.TbxTOTAL_AMT_10.TabIndex = 43
        '
        'LabelControl38
        '
        Me.LabelControl38.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl38.Appearance.Options.UseFont = True
        Me.LabelControl38.Appearance.Options.UseTextOptions = True
        Me.LabelControl38.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl38.Location = New System.Drawing.Point(458, 234)
        Me.LabelControl38.Name = "LabelControl38"
        Me.LabelControl38.Size = New System.Drawing.Size(103, 16)
        Me.LabelControl38.TabIndex = 42
        Me.LabelControl38.Text = "จำนวนเงิน 10% :"
        '
        'Rdo_PERSON_TYPE
        '
        Me.Rdo_PERSON_TYPE.EditValue = "JURISTIC"
        Me.Rdo_PERSON_TYPE.Location = New System.Drawing.Point(790, 65)
        Me.Rdo_PERSON_TYPE.Name = "Rdo_PERSON_TYPE"
        Me.Rdo_PERSON_TYPE.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("PERSON", "บุคคลธรรมดา"), New DevExpress.XtraEditors.Controls.RadioGroupItem("JURISTIC", "นิติบุคคล")})
        Me.Rdo_PERSON_TYPE.Size = New System.Drawing.Size(177, 32)
        Me.Rdo_PERSON_TYPE.TabIndex = 61
        '
        'LabelControl33
        '
        Me.LabelControl33.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl33.Appearance.Options.UseFont = True
        Me.LabelControl33.Appearance.Options.UseTextOptions = True
        Me.LabelControl33.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl33.Location = New System.Drawing.Point(696, 76)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Size = New System.Drawing.Size(88, 16)
        Me.LabelControl33.TabIndex = 60
        Me.LabelControl33.Text = "ประเภทบุคคล :"
        '
        'TbxTAX2DESC
        '
        Me.TbxTAX2DESC.EnterMoveNextControl = True
        Me.TbxTAX2DESC.Location = New System.Drawing.Point(151, 134)
        Me.TbxTAX2DESC.Name = "TbxTAX2DESC"
        Me.TbxTAX2DESC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxTAX2DESC.Properties.Appearance.Options.UseFont = True
        Me.TbxTAX2DESC.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxTAX2DESC.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxTAX2DESC.Properties.Mask.ShowPlaceHolders = False
        Me.TbxTAX2DESC.Size = New System.Drawing.Size(274, 24)
        Me.TbxTAX2DESC.TabIndex = 17
        '
        'LabelControl28
        '
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl28.Appearance.Options.UseFont = True
        Me.LabelControl28.Appearance.Options.UseTextOptions = True
        Me.LabelControl28.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl28.Location = New System.Drawing.Point(42, 138)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(107, 16)
        Me.LabelControl28.TabIndex = 16
        Me.LabelControl28.Text = "หัก ณ ที่จ่าย 2% :"
        '
        'LabelControl29
        '
        Me.LabelControl29.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl29.Appearance.Options.UseFont = True
        Me.LabelControl29.Appearance.Options.UseTextOptions = True
        Me.LabelControl29.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl29.Location = New System.Drawing.Point(955, 137)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(23, 16)
        Me.LabelControl29.TabIndex = 23
        Me.LabelControl29.Text = "บาท"
        '
        'LabelControl30
        '
        Me.LabelControl30.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl30.Appearance.Options.UseFont = True
        Me.LabelControl30.Appearance.Options.UseTextOptions = True
        Me.LabelControl30.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl30.Location = New System.Drawing.Point(672, 139)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(23, 16)
        Me.LabelControl30.TabIndex = 20
        Me.LabelControl30.Text = "บาท"
        '
        'TbxTAX_AMT_2
        '
        Me.TbxTAX_AMT_2.EnterMoveNextControl = True
        Me.TbxTAX_AMT_2.Location = New System.Drawing.Point(871, 134)
        Me.TbxTAX_AMT_2.Name = "TbxTAX_AMT_2"
        Me.TbxTAX_AMT_2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxTAX_AMT_2.Properties.Appearance.Options.UseFont = True
        Me.TbxTAX_AMT_2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxTAX_AMT_2.Properties.DisplayFormat.FormatString = "n"
        Me.TbxTAX_AMT_2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxTAX_AMT_2.Properties.Mask.EditMask = "n"
        Me.TbxTAX_AMT_2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxTAX_AMT_2.Size = New System.Drawing.Size(77, 24)
        Me.TbxTAX_AMT_2.TabIndex = 22
        '
        'LabelControl31
        '
        Me.LabelControl31.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl31.Appearance.Options.UseFont = True
        Me.LabelControl31.Appearance.Options.UseTextOptions = True
        Me.LabelControl31.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl31.Location = New System.Drawing.Point(733, 137)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(132, 16)
        Me.LabelControl31.TabIndex = 21
        Me.LabelControl31.Text = "หักภาษี ณ ที่จ่าย 2% :"
        '
        'TbxTOTAL_AMT_2
        '
        Me.TbxTOTAL_AMT_2.EnterMoveNextControl = True
        Me.TbxTOTAL_AMT_2.Location = New System.Drawing.Point(564, 134)
        Me.TbxTOTAL_AMT_2.Name = "TbxTOTAL_AMT_2"
        Me.TbxTOTAL_AMT_2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxTOTAL_AMT_2.Properties.Appearance.Options.UseFont = True
        Me.TbxTOTAL_AMT_2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxTOTAL_AMT_2.Properties.DisplayFormat.FormatString = "n"
        Me.TbxTOTAL_AMT_2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxTOTAL_AMT_2.Properties.Mask.EditMask = "n"
        Me.TbxTOTAL_AMT_2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxTOTAL_AMT_2.Size = New System.Drawing.Size(101, 24)
        Me.TbxTOTAL_AMT_2.TabIndex = 19
        '
        'LabelControl32
        '
        Me.LabelControl32.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl32.Appearance.Options.UseFont = True
        Me.LabelControl32.Appearance.Options.UseTextOptions = True
        Me.LabelControl32.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl32.Location = New System.Drawing.Point(466, 138)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(95, 16)
        Me.LabelControl32.TabIndex = 18
        Me.LabelControl32.Text = "จำนวนเงิน 2% :"
        '
        'TbxTAX15DESC
        '
        Me.TbxTAX15DESC.EnterMoveNextControl = True
        Me.TbxTAX15DESC.Location = New System.Drawing.Point(151, 262)
        Me.TbxTAX15DESC.Name = "TbxTAX15DESC"
        Me.TbxTAX15DESC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxTAX15DESC.Properties.Appearance.Options.UseFont = True
        Me.TbxTAX15DESC.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxTAX15DESC.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxTAX15DESC.Properties.Mask.ShowPlaceHolders = False
        Me.TbxTAX15DESC.Size = New System.Drawing.Size(274, 24)
        Me.TbxTAX15DESC.TabIndex = 49
        '
        'LabelControl27
        '
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl27.Appearance.Options.UseFont = True
        Me.LabelControl27.Appearance.Options.UseTextOptions = True
        Me.LabelControl27.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl27.Location = New System.Drawing.Point(34, 266)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(115, 16)
        Me.LabelControl27.TabIndex = 48
        Me.LabelControl27.Text = "หัก ณ ที่จ่าย 15% :"
        '
        'TbxTAX5DESC
        '
        Me.TbxTAX5DESC.EnterMoveNextControl = True
        Me.TbxTAX5DESC.Location = New System.Drawing.Point(151, 197)
        Me.TbxTAX5DESC.Name = "TbxTAX5DESC"
        Me.TbxTAX5DESC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxTAX5DESC.Properties.Appearance.Options.UseFont = True
        Me.TbxTAX5DESC.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxTAX5DESC.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxTAX5DESC.Properties.Mask.ShowPlaceHolders = False
        Me.TbxTAX5DESC.Size = New System.Drawing.Size(274, 24)
        Me.TbxTAX5DESC.TabIndex = 33
        '
        'LabelControl26
        '
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl26.Appearance.Options.UseFont = True
        Me.LabelControl26.Appearance.Options.UseTextOptions = True
        Me.LabelControl26.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl26.Location = New System.Drawing.Point(42, 201)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(107, 16)
        Me.LabelControl26.TabIndex = 32
        Me.LabelControl26.Text = "หัก ณ ที่จ่าย 5% :"
        '
        'TbxTAX3DESC
        '
        Me.TbxTAX3DESC.EnterMoveNextControl = True
        Me.TbxTAX3DESC.Location = New System.Drawing.Point(151, 166)
        Me.TbxTAX3DESC.Name = "TbxTAX3DESC"
        Me.TbxTAX3DESC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxTAX3DESC.Properties.Appearance.Options.UseFont = True
        Me.TbxTAX3DESC.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxTAX3DESC.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxTAX3DESC.Properties.Mask.ShowPlaceHolders = False
        Me.TbxTAX3DESC.Size = New System.Drawing.Size(274, 24)
        Me.TbxTAX3DESC.TabIndex = 25
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl25.Appearance.Options.UseFont = True
        Me.LabelControl25.Appearance.Options.UseTextOptions = True
        Me.LabelControl25.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl25.Location = New System.Drawing.Point(42, 169)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(107, 16)
        Me.LabelControl25.TabIndex = 24
        Me.LabelControl25.Text = "หัก ณ ที่จ่าย 3% :"
        '
        'TbxTAX1DESC
        '
        Me.TbxTAX1DESC.EnterMoveNextControl = True
        Me.TbxTAX1DESC.Location = New System.Drawing.Point(151, 103)
        Me.TbxTAX1DESC.Name = "TbxTAX1DESC"
        Me.TbxTAX1DESC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxTAX1DESC.Properties.Appearance.Options.UseFont = True
        Me.TbxTAX1DESC.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxTAX1DESC.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxTAX1DESC.Properties.Mask.ShowPlaceHolders = False
        Me.TbxTAX1DESC.Size = New System.Drawing.Size(274, 24)
        Me.TbxTAX1DESC.TabIndex = 9
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl24.Appearance.Options.UseFont = True
        Me.LabelControl24.Appearance.Options.UseTextOptions = True
        Me.LabelControl24.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl24.Location = New System.Drawing.Point(42, 107)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(107, 16)
        Me.LabelControl24.TabIndex = 8
        Me.LabelControl24.Text = "หัก ณ ที่จ่าย 1% :"
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.Appearance.Options.UseTextOptions = True
        Me.LabelControl23.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl23.Location = New System.Drawing.Point(955, 267)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(23, 16)
        Me.LabelControl23.TabIndex = 55
        Me.LabelControl23.Text = "บาท"
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Appearance.Options.UseTextOptions = True
        Me.LabelControl20.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl20.Location = New System.Drawing.Point(672, 266)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(23, 16)
        Me.LabelControl20.TabIndex = 52
        Me.LabelControl20.Text = "บาท"
        '
        'TbxTAX_AMT_15
        '
        Me.TbxTAX_AMT_15.EnterMoveNextControl = True
        Me.TbxTAX_AMT_15.Location = New System.Drawing.Point(871, 263)
        Me.TbxTAX_AMT_15.Name = "TbxTAX_AMT_15"
        Me.TbxTAX_AMT_15.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxTAX_AMT_15.Properties.Appearance.Options.UseFont = True
        Me.TbxTAX_AMT_15.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxTAX_AMT_15.Properties.DisplayFormat.FormatString = "n"
        Me.TbxTAX_AMT_15.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxTAX_AMT_15.Properties.Mask.EditMask = "n"
        Me.TbxTAX_AMT_15.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxTAX_AMT_15.Size = New System.Drawing.Size(77, 24)
        Me.TbxTAX_AMT_15.TabIndex = 54
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Appearance.Options.UseTextOptions = True
        Me.LabelControl21.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl21.Location = New System.Drawing.Point(725, 267)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(140, 16)
        Me.LabelControl21.TabIndex = 53
        Me.LabelControl21.Text = "หักภาษี ณ ที่จ่าย 15% :"
        '
        'TbxTOTAL_AMT_15
        '
        Me.TbxTOTAL_AMT_15.EnterMoveNextControl = True
        Me.TbxTOTAL_AMT_15.Location = New System.Drawing.Point(564, 263)
        Me.TbxTOTAL_AMT_15.Name = "TbxTOTAL_AMT_15"
        Me.TbxTOTAL_AMT_15.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxTOTAL_AMT_15.Properties.Appearance.Options.UseFont = True
        Me.TbxTOTAL_AMT_15.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxTOTAL_AMT_15.Properties.DisplayFormat.FormatString = "n"
        Me.TbxTOTAL_AMT_15.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxTOTAL_AMT_15.Properties.Mask.EditMask = "n"
        Me.TbxTOTAL_AMT_15.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxTOTAL_AMT_15.Size = New System.Drawing.Size(101, 24)
        Me.TbxTOTAL_AMT_15.TabIndex = 51
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Appearance.Options.UseTextOptions = True
        Me.LabelControl22.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl22.Location = New System.Drawing.Point(458, 266)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(103, 16)
        Me.LabelControl22.TabIndex = 50
        Me.LabelControl22.Text = "จำนวนเงิน 15% :"
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Appearance.Options.UseTextOptions = True
        Me.LabelControl19.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl19.Location = New System.Drawing.Point(282, 76)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(53, 16)
        Me.LabelControl19.TabIndex = 6
        Me.LabelControl19.Text = "TAX ID :"
        '
        'TbxTaxID
        '
        Me.TbxTaxID.Location = New System.Drawing.Point(341, 73)
        Me.TbxTaxID.Name = "TbxTaxID"
        Me.TbxTaxID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxTaxID.Properties.Appearance.Options.UseFont = True
        Me.TbxTaxID.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxTaxID.Properties.MaxLength = 13
        Me.TbxTaxID.Size = New System.Drawing.Size(341, 24)
        Me.TbxTaxID.TabIndex = 7
        Me.TbxTaxID.TabStop = False
        '
        'TbxName
        '
        Me.TbxName.EnterMoveNextControl = True
        Me.TbxName.Location = New System.Drawing.Point(564, 294)
        Me.TbxName.Name = "TbxName"
        Me.TbxName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxName.Properties.Appearance.Options.UseFont = True
        Me.TbxName.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxName.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxName.Properties.Mask.ShowPlaceHolders = False
        Me.TbxName.Size = New System.Drawing.Size(184, 24)
        Me.TbxName.TabIndex = 59
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Appearance.Options.UseTextOptions = True
        Me.LabelControl18.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl18.Location = New System.Drawing.Point(519, 298)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(42, 16)
        Me.LabelControl18.TabIndex = 58
        Me.LabelControl18.Text = "ลงชื่อ :"
        '
        'TbxDesc
        '
        Me.TbxDesc.EnterMoveNextControl = True
        Me.TbxDesc.Location = New System.Drawing.Point(151, 294)
        Me.TbxDesc.Name = "TbxDesc"
        Me.TbxDesc.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxDesc.Properties.Appearance.Options.UseFont = True
        Me.TbxDesc.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxDesc.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxDesc.Properties.Mask.ShowPlaceHolders = False
        Me.TbxDesc.Size = New System.Drawing.Size(274, 24)
        Me.TbxDesc.TabIndex = 57
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Appearance.Options.UseTextOptions = True
        Me.LabelControl17.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl17.Location = New System.Drawing.Point(42, 299)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(107, 16)
        Me.LabelControl17.TabIndex = 56
        Me.LabelControl17.Text = "หัก ณ ที่จ่าย ระบุ :"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseTextOptions = True
        Me.LabelControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl12.Location = New System.Drawing.Point(955, 107)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(23, 16)
        Me.LabelControl12.TabIndex = 15
        Me.LabelControl12.Text = "บาท"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseTextOptions = True
        Me.LabelControl13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl13.Location = New System.Drawing.Point(672, 108)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(23, 16)
        Me.LabelControl13.TabIndex = 12
        Me.LabelControl13.Text = "บาท"
        '
        'TbxTAX_AMT_1
        '
        Me.TbxTAX_AMT_1.EnterMoveNextControl = True
        Me.TbxTAX_AMT_1.Location = New System.Drawing.Point(871, 103)
        Me.TbxTAX_AMT_1.Name = "TbxTAX_AMT_1"
        Me.TbxTAX_AMT_1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxTAX_AMT_1.Properties.Appearance.Options.UseFont = True
        Me.TbxTAX_AMT_1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxTAX_AMT_1.Properties.DisplayFormat.FormatString = "n"
        Me.TbxTAX_AMT_1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxTAX_AMT_1.Properties.Mask.EditMask = "n"
        Me.TbxTAX_AMT_1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxTAX_AMT_1.Size = New System.Drawing.Size(77, 24)
        Me.TbxTAX_AMT_1.TabIndex = 14
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Appearance.Options.UseTextOptions = True
        Me.LabelControl14.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl14.Location = New System.Drawing.Point(733, 107)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(132, 16)
        Me.LabelControl14.TabIndex = 13
        Me.LabelControl14.Text = "หักภาษี ณ ที่จ่าย 1% :"
        '
        'TbxTOTAL_AMT_1
        '
        Me.TbxTOTAL_AMT_1.EnterMoveNextControl = True
        Me.TbxTOTAL_AMT_1.Location = New System.Drawing.Point(564, 102)
        Me.TbxTOTAL_AMT_1.Name = "TbxTOTAL_AMT_1"
        Me.TbxTOTAL_AMT_1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxTOTAL_AMT_1.Properties.Appearance.Options.UseFont = True
        Me.TbxTOTAL_AMT_1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxTOTAL_AMT_1.Properties.DisplayFormat.FormatString = "n"
        Me.TbxTOTAL_AMT_1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxTOTAL_AMT_1.Properties.Mask.EditMask = "n"
        Me.TbxTOTAL_AMT_1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxTOTAL_AMT_1.Size = New System.Drawing.Size(101, 24)
        Me.TbxTOTAL_AMT_1.TabIndex = 11
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Appearance.Options.UseTextOptions = True
        Me.LabelControl15.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl15.Location = New System.Drawing.Point(466, 107)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(95, 16)
        Me.LabelControl15.TabIndex = 10
        Me.LabelControl15.Text = "จำนวนเงิน 1% :"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseTextOptions = True
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl7.Location = New System.Drawing.Point(955, 201)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(23, 16)
        Me.LabelControl7.TabIndex = 39
        Me.LabelControl7.Text = "บาท"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseTextOptions = True
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl8.Location = New System.Drawing.Point(672, 201)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(23, 16)
        Me.LabelControl8.TabIndex = 36
        Me.LabelControl8.Text = "บาท"
        '
        'TbxTAX_AMT_5
        '
        Me.TbxTAX_AMT_5.EnterMoveNextControl = True
        Me.TbxTAX_AMT_5.Location = New System.Drawing.Point(871, 197)
        Me.TbxTAX_AMT_5.Name = "TbxTAX_AMT_5"
        Me.TbxTAX_AMT_5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxTAX_AMT_5.Properties.Appearance.Options.UseFont = True
        Me.TbxTAX_AMT_5.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxTAX_AMT_5.Properties.DisplayFormat.FormatString = "n"
        Me.TbxTAX_AMT_5.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxTAX_AMT_5.Properties.Mask.EditMask = "n"
        Me.TbxTAX_AMT_5.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxTAX_AMT_5.Size = New System.Drawing.Size(77, 24)
        Me.TbxTAX_AMT_5.TabIndex = 38
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseTextOptions = True
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl10.Location = New System.Drawing.Point(733, 201)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(132, 16)
        Me.LabelControl10.TabIndex = 37
        Me.LabelControl10.Text = "หักภาษี ณ ที่จ่าย 5% :"
        '
        'TbxTOTAL_AMT_5
        '
        Me.TbxTOTAL_AMT_5.EnterMoveNextControl = True
        Me.TbxTOTAL_AMT_5.Location = New System.Drawing.Point(564, 197)
        Me.TbxTOTAL_AMT_5.Name = "TbxTOTAL_AMT_5"
        Me.TbxTOTAL_AMT_5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxTOTAL_AMT_5.Properties.Appearance.Options.UseFont = True
        Me.TbxTOTAL_AMT_5.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxTOTAL_AMT_5.Properties.DisplayFormat.FormatString = "n"
        Me.TbxTOTAL_AMT_5.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxTOTAL_AMT_5.Properties.Mask.EditMask = "n"
        Me.TbxTOTAL_AMT_5.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxTOTAL_AMT_5.Size = New System.Drawing.Size(101, 24)
        Me.TbxTOTAL_AMT_5.TabIndex = 35
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseTextOptions = True
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl11.Location = New System.Drawing.Point(466, 201)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(95, 16)
        Me.LabelControl11.TabIndex = 34
        Me.LabelControl11.Text = "จำนวนเงิน 5% :"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseTextOptions = True
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl5.Location = New System.Drawing.Point(955, 169)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(23, 16)
        Me.LabelControl5.TabIndex = 31
        Me.LabelControl5.Text = "บาท"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseTextOptions = True
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl9.Location = New System.Drawing.Point(672, 170)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(23, 16)
        Me.LabelControl9.TabIndex = 28
        Me.LabelControl9.Text = "บาท"
        '
        'TbxTAX_AMT
        '
        Me.TbxTAX_AMT.EnterMoveNextControl = True
        Me.TbxTAX_AMT.Location = New System.Drawing.Point(871, 166)
        Me.TbxTAX_AMT.Name = "TbxTAX_AMT"
        Me.TbxTAX_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxTAX_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxTAX_AMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxTAX_AMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxTAX_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxTAX_AMT.Properties.Mask.EditMask = "n"
        Me.TbxTAX_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxTAX_AMT.Size = New System.Drawing.Size(77, 24)
        Me.TbxTAX_AMT.TabIndex = 30
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.Location = New System.Drawing.Point(733, 170)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(132, 16)
        Me.LabelControl3.TabIndex = 29
        Me.LabelControl3.Text = "หักภาษี ณ ที่จ่าย 3% :"
        '
        'TbxTOTAL_AMT
        '
        Me.TbxTOTAL_AMT.EnterMoveNextControl = True
        Me.TbxTOTAL_AMT.Location = New System.Drawing.Point(564, 164)
        Me.TbxTOTAL_AMT.Name = "TbxTOTAL_AMT"
        Me.TbxTOTAL_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxTOTAL_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxTOTAL_AMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxTOTAL_AMT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxTOTAL_AMT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxTOTAL_AMT.Properties.Mask.EditMask = "n"
        Me.TbxTOTAL_AMT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxTOTAL_AMT.Size = New System.Drawing.Size(101, 24)
        Me.TbxTOTAL_AMT.TabIndex = 27
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseTextOptions = True
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl6.Location = New System.Drawing.Point(466, 168)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(95, 16)
        Me.LabelControl6.TabIndex = 26
        Me.LabelControl6.Text = "จำนวนเงิน 3% :"
        '
        'TbxPS_DATE
        '
        Me.TbxPS_DATE.EnterMoveNextControl = True
        Me.TbxPS_DATE.Location = New System.Drawing.Point(166, 73)
        Me.TbxPS_DATE.Name = "TbxPS_DATE"
        Me.TbxPS_DATE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxPS_DATE.Properties.Appearance.Options.UseFont = True
        Me.TbxPS_DATE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxPS_DATE.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxPS_DATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxPS_DATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxPS_DATE.Properties.Mask.ShowPlaceHolders = False
        Me.TbxPS_DATE.Size = New System.Drawing.Size(105, 24)
        Me.TbxPS_DATE.TabIndex = 5
        '
        'LueVCODE
        '
        Me.LueVCODE.EnterMoveNextControl = True
        Me.LueVCODE.Location = New System.Drawing.Point(166, 11)
        Me.LueVCODE.Name = "LueVCODE"
        Me.LueVCODE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LueVCODE.Properties.Appearance.Options.UseFont = True
        Me.LueVCODE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.LueVCODE.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueVCODE.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("VCODE", "VCODE", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("VNAME", "", 100, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None)})
        Me.LueVCODE.Properties.DisplayMember = "VCODE"
        Me.LueVCODE.Properties.NullText = ""
        Me.LueVCODE.Properties.ShowFooter = False
        Me.LueVCODE.Properties.ShowHeader = False
        Me.LueVCODE.Properties.ValueMember = "VCODE"
        Me.LueVCODE.Size = New System.Drawing.Size(105, 24)
        Me.LueVCODE.TabIndex = 1
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.Location = New System.Drawing.Point(29, 76)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(131, 16)
        Me.LabelControl2.TabIndex = 4
        Me.LabelControl2.Text = "วันที่หักภาษี ณ ที่จ่าย :"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.Location = New System.Drawing.Point(93, 15)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(67, 16)
        Me.LabelControl4.TabIndex = 0
        Me.LabelControl4.Text = "รหัสผู้ขาย :"
        '
        'TbxVADR1
        '
        Me.TbxVADR1.Location = New System.Drawing.Point(166, 42)
        Me.TbxVADR1.Name = "TbxVADR1"
        Me.TbxVADR1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxVADR1.Properties.Appearance.Options.UseFont = True
        Me.TbxVADR1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxVADR1.Properties.ReadOnly = True
        Me.TbxVADR1.Size = New System.Drawing.Size(516, 24)
        Me.TbxVADR1.TabIndex = 3
        Me.TbxVADR1.TabStop = False
        '
        'TbxVNAME
        '
        Me.TbxVNAME.Location = New System.Drawing.Point(277, 11)
        Me.TbxVNAME.Name = "TbxVNAME"
        Me.TbxVNAME.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxVNAME.Properties.Appearance.Options.UseFont = True
        Me.TbxVNAME.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxVNAME.Properties.ReadOnly = True
        Me.TbxVNAME.Size = New System.Drawing.Size(405, 24)
        Me.TbxVNAME.TabIndex = 2
        Me.TbxVNAME.TabStop = False
        '
        'btnCANCEL
        '
        Me.btnCANCEL.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCANCEL.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnCANCEL.Appearance.Options.UseFont = True
        Me.btnCANCEL.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnCANCEL.Image = My.Resources.Resources.Critical32
        Me.btnCANCEL.Location = New System.Drawing.Point(0, 527)
        Me.btnCANCEL.Name = "btnCANCEL"
        Me.btnCANCEL.Size = New System.Drawing.Size(113, 42)
        Me.btnCANCEL.TabIndex = 6
        Me.btnCANCEL.Text = "Cancel"
        '
        'BtnPrint
        '
        Me.BtnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnPrint.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BtnPrint.Appearance.Options.UseFont = True
        Me.BtnPrint.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.BtnPrint.Image = My.Resources.Resources.diskette_32_Green
        Me.BtnPrint.Location = New System.Drawing.Point(774, 527)
        Me.BtnPrint.Name = "BtnPrint"
        Me.BtnPrint.Size = New System.Drawing.Size(113, 42)
        Me.BtnPrint.TabIndex = 4
        Me.BtnPrint.Text = "Print"
        '
        'btnCLEAR
        '
        Me.btnCLEAR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCLEAR.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnCLEAR.Appearance.Options.UseFont = True
        Me.btnCLEAR.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnCLEAR.Image = My.Resources.Resources.refresh_32
        Me.btnCLEAR.Location = New System.Drawing.Point(893, 527)
        Me.btnCLEAR.Name = "btnCLEAR"
        Me.btnCLEAR.Size = New System.Drawing.Size(98, 42)
        Me.btnCLEAR.TabIndex = 5
        Me.btnCLEAR.Text = "Clear"
        '
        'btnSAVE
        '
        Me.btnSAVE.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSAVE.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnSAVE.Appearance.Options.UseFont = True
        Me.btnSAVE.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnSAVE.Image = My.Resources.Resources.diskette_32_Green
        Me.btnSAVE.Location = New System.Drawing.Point(670, 527)
        Me.btnSAVE.Name = "btnSAVE"
        Me.btnSAVE.Size = New System.Drawing.Size(98, 42)
        Me.btnSAVE.TabIndex = 3
        Me.btnSAVE.Text = "Save"
        '
        'ReportViewerMini1
        '
        Me.ReportViewerMini1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewerMini1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewerMini1.Name = "ReportViewerMini1"
        Me.ReportViewerMini1.Size = New System.Drawing.Size(996, 400)
        Me.ReportViewerMini1.TabIndex = 3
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
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 86)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1005, 431)
        Me.XtraTabControl1.TabIndex = 2
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        Me.XtraTabControl1.Text = "Report"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.PanelControl1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(996, 400)
        Me.XtraTabPage1.Text = "Data"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.ReportViewerMini1)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(996, 400)
        Me.XtraTabPage2.Text = "Report"
        '
        'APD05
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1005, 571)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.BtnPrint)
        Me.Controls.Add(Me.btnSAVE)
        Me.Controls.Add(Me.btnCLEAR)
        Me.Controls.Add(Me.btnCANCEL)
        Me.Name = "APD05"
        Me.Text = "APD05"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.CboBRANCH.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxWH_NO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.TbxPayNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTAX10DESC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTAX_AMT_10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTOTAL_AMT_10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rdo_PERSON_TYPE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTAX2DESC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTAX_AMT_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTOTAL_AMT_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTAX15DESC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTAX5DESC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTAX3DESC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTAX1DESC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTAX_AMT_15.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTOTAL_AMT_15.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTaxID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDesc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTAX_AMT_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTOTAL_AMT_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTAX_AMT_5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTOTAL_AMT_5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTAX_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTOTAL_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPS_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LueVCODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVADR1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVNAME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
