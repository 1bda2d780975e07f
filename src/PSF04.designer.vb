Partial Class PSF04
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lblScreenName = New DevExpress.XtraEditors.LabelControl
        Me.btnSAVE = New DevExpress.XtraEditors.SimpleButton
        Me.btnCANCEL = New DevExpress.XtraEditors.SimpleButton
        Me.btnCLEAR = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl
        Me.TbxFUND_DATE = New DevExpress.XtraEditors.TextEdit
        Me.rdoSEX_FLAG = New DevExpress.XtraEditors.RadioGroup
        Me.TbxEMPLOYEE_BRANCH = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.TbxGCODE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.TbxFIRST_NAME = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.TbxNUMBER = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.ChkHEAD_FLAG = New DevExpress.XtraEditors.CheckEdit
        Me.ChkOWN_FLAG = New DevExpress.XtraEditors.CheckEdit
        Me.ChkSW_FLAG = New DevExpress.XtraEditors.CheckEdit
        Me.ChkOFFICE_FLAG = New DevExpress.XtraEditors.CheckEdit
        Me.ChkMB_FLAG = New DevExpress.XtraEditors.CheckEdit
        Me.ChkSALARY_FLAG = New DevExpress.XtraEditors.CheckEdit
        Me.ChkFUND_FLAG = New DevExpress.XtraEditors.CheckEdit
        Me.ChkATM_FLAG = New DevExpress.XtraEditors.CheckEdit
        Me.ChkFOREIGN_FLAG = New DevExpress.XtraEditors.CheckEdit
        Me.TbxDATE_HIRE2 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl
        Me.TbxDATE_HIRE1 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.tbxBIRTHDATE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl37 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl
        Me.TbxENG_NAME = New DevExpress.XtraEditors.TextEdit
        Me.TbxGNAME = New DevExpress.XtraEditors.TextEdit
        Me.TbxEMPLOYEE_CLASS = New DevExpress.XtraEditors.TextEdit
        Me.TbxEMPLOYEE_TYPE = New DevExpress.XtraEditors.TextEdit
        Me.TbxENG_AMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxCITIZEN_ID = New DevExpress.XtraEditors.TextEdit
        Me.TbxRELIGION = New DevExpress.XtraEditors.TextEdit
        Me.TbxSW_ID = New DevExpress.XtraEditors.TextEdit
        Me.TbxSALARY = New DevExpress.XtraEditors.TextEdit
        Me.TbxED_NAME = New DevExpress.XtraEditors.TextEdit
        Me.TbxTAX_ID = New DevExpress.XtraEditors.TextEdit
        Me.TbxPOS_AMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxATM_AMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxACCT_NO = New DevExpress.XtraEditors.TextEdit
        Me.TbxGPOSITION = New DevExpress.XtraEditors.TextEdit
        Me.TbxADDRESS2 = New DevExpress.XtraEditors.TextEdit
        Me.TbxADDRESS = New DevExpress.XtraEditors.TextEdit
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.TbxPCODE = New DevExpress.XtraEditors.LookUpEdit
        Me.TbxPNAME = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.LabelControl34 = New DevExpress.XtraEditors.LabelControl
        Me.tbxCANCEL_DATE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl35 = New DevExpress.XtraEditors.LabelControl
        Me.tbxUPDATE_DATE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl38 = New DevExpress.XtraEditors.LabelControl
        Me.tbxUSER_ID = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl39 = New DevExpress.XtraEditors.LabelControl
        Me.chkCANCEL_FLAG = New DevExpress.XtraEditors.CheckEdit
        Me.XtraScrollableControl1 = New DevExpress.XtraEditors.XtraScrollableControl
        Me.tbxED_CODE = New DevExpress.XtraEditors.TextEdit
        Me.rdoENG_TITLE = New DevExpress.XtraEditors.RadioGroup
        Me.tbxOUT_DATE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.TbxFUND_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdoSEX_FLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxEMPLOYEE_BRANCH.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxGCODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxFIRST_NAME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxNUMBER.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkHEAD_FLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkOWN_FLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkSW_FLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkOFFICE_FLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkMB_FLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkSALARY_FLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkFUND_FLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkATM_FLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkFOREIGN_FLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDATE_HIRE2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDATE_HIRE1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxBIRTHDATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxENG_NAME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxGNAME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxEMPLOYEE_CLASS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxEMPLOYEE_TYPE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxENG_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCITIZEN_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRELIGION.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSW_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSALARY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxED_NAME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTAX_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPOS_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxATM_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxACCT_NO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxGPOSITION.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxADDRESS2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxADDRESS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.TbxPCODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPNAME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.tbxCANCEL_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxUPDATE_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxUSER_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCANCEL_FLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraScrollableControl1.SuspendLayout()
        CType(Me.tbxED_CODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdoENG_TITLE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxOUT_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Panel1.Size = New System.Drawing.Size(827, 70)
        Me.Panel1.TabIndex = 1
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = My.Resources.Resources.header_logo
        Me.PictureBox1.Location = New System.Drawing.Point(757, 0)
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
        Me.lblScreenName.Size = New System.Drawing.Size(313, 41)
        Me.lblScreenName.TabIndex = 0
        Me.lblScreenName.Text = "PSF04  แฟ้มอ้างอิงรหัสพนักงาน"
        '
        'btnSAVE
        '
        Me.btnSAVE.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSAVE.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnSAVE.Appearance.Options.UseFont = True
        Me.btnSAVE.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnSAVE.Image = My.Resources.Resources.diskette_32_Green
        Me.btnSAVE.Location = New System.Drawing.Point(532, 649)
        Me.btnSAVE.Name = "btnSAVE"
        Me.btnSAVE.Size = New System.Drawing.Size(94, 42)
        Me.btnSAVE.TabIndex = 8
        Me.btnSAVE.Text = "Save"
        Me.btnSAVE.Visible = False
        '
        'btnCANCEL
        '
        Me.btnCANCEL.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCANCEL.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnCANCEL.Appearance.Options.UseFont = True
        Me.btnCANCEL.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnCANCEL.Image = My.Resources.Resources.Critical32
        Me.btnCANCEL.Location = New System.Drawing.Point(632, 649)
        Me.btnCANCEL.Name = "btnCANCEL"
        Me.btnCANCEL.Size = New System.Drawing.Size(94, 42)
        Me.btnCANCEL.TabIndex = 9
        Me.btnCANCEL.Text = "Cancel"
        Me.btnCANCEL.Visible = False
        '
        'btnCLEAR
        '
        Me.btnCLEAR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCLEAR.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnCLEAR.Appearance.Options.UseFont = True
        Me.btnCLEAR.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnCLEAR.Image = My.Resources.Resources.refresh_32
        Me.btnCLEAR.Location = New System.Drawing.Point(732, 649)
        Me.btnCLEAR.Name = "btnCLEAR"
        Me.btnCLEAR.Size = New System.Drawing.Size(83, 42)
        Me.btnCLEAR.TabIndex = 10
        Me.btnCLEAR.Text = "Clear"
        '
        'PanelControl4
        '
        Me.PanelControl4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl4.Controls.Add(Me.tbxOUT_DATE)
        Me.PanelControl4.Controls.Add(Me.LabelControl8)
        Me.PanelControl4.Controls.Add(Me.rdoENG_TITLE)
        Me.PanelControl4.Controls.Add(Me.tbxED_CODE)
        Me.PanelControl4.Controls.Add(Me.TbxFUND_DATE)
        Me.PanelControl4.Controls.Add(Me.rdoSEX_FLAG)
        Me.PanelControl4.Controls.Add(Me.TbxEMPLOYEE_BRANCH)
        Me.PanelControl4.Controls.Add(Me.LabelControl19)
        Me.PanelControl4.Controls.Add(Me.LabelControl16)
        Me.PanelControl4.Controls.Add(Me.LabelControl1)
        Me.PanelControl4.Controls.Add(Me.LabelControl2)
        Me.PanelControl4.Controls.Add(Me.TbxGCODE)
        Me.PanelControl4.Controls.Add(Me.LabelControl11)
        Me.PanelControl4.Controls.Add(Me.TbxFIRST_NAME)
        Me.PanelControl4.Controls.Add(Me.LabelControl12)
        Me.PanelControl4.Controls.Add(Me.TbxNUMBER)
        Me.PanelControl4.Controls.Add(Me.LabelControl10)
        Me.PanelControl4.Controls.Add(Me.ChkHEAD_FLAG)
        Me.PanelControl4.Controls.Add(Me.ChkOWN_FLAG)
        Me.PanelControl4.Controls.Add(Me.ChkSW_FLAG)
        Me.PanelControl4.Controls.Add(Me.ChkOFFICE_FLAG)
        Me.PanelControl4.Controls.Add(Me.ChkMB_FLAG)
        Me.PanelControl4.Controls.Add(Me.ChkSALARY_FLAG)
        Me.PanelControl4.Controls.Add(Me.ChkFUND_FLAG)
        Me.PanelControl4.Controls.Add(Me.ChkATM_FLAG)
        Me.PanelControl4.Controls.Add(Me.ChkFOREIGN_FLAG)
        Me.PanelControl4.Controls.Add(Me.TbxDATE_HIRE2)
        Me.PanelControl4.Controls.Add(Me.LabelControl14)
        Me.PanelControl4.Controls.Add(Me.TbxDATE_HIRE1)
        Me.PanelControl4.Controls.Add(Me.LabelControl13)
        Me.PanelControl4.Controls.Add(Me.LabelControl3)
        Me.PanelControl4.Controls.Add(Me.tbxBIRTHDATE)
        Me.PanelControl4.Controls.Add(Me.LabelControl15)
        Me.PanelControl4.Controls.Add(Me.LabelControl4)
        Me.PanelControl4.Controls.Add(Me.LabelControl5)
        Me.PanelControl4.Controls.Add(Me.LabelControl18)
        Me.PanelControl4.Controls.Add(Me.LabelControl33)
        Me.PanelControl4.Controls.Add(Me.LabelControl32)
        Me.PanelControl4.Controls.Add(Me.LabelControl23)
        Me.PanelControl4.Controls.Add(Me.LabelControl29)
        Me.PanelControl4.Controls.Add(Me.LabelControl26)
        Me.PanelControl4.Controls.Add(Me.LabelControl31)
        Me.PanelControl4.Controls.Add(Me.LabelControl28)
        Me.PanelControl4.Controls.Add(Me.LabelControl25)
        Me.PanelControl4.Controls.Add(Me.LabelControl30)
        Me.PanelControl4.Controls.Add(Me.LabelControl37)
        Me.PanelControl4.Controls.Add(Me.LabelControl27)
        Me.PanelControl4.Controls.Add(Me.LabelControl24)
        Me.PanelControl4.Controls.Add(Me.LabelControl22)
        Me.PanelControl4.Controls.Add(Me.LabelControl21)
        Me.PanelControl4.Controls.Add(Me.LabelControl17)
        Me.PanelControl4.Controls.Add(Me.LabelControl9)
        Me.PanelControl4.Controls.Add(Me.LabelControl20)
        Me.PanelControl4.Controls.Add(Me.TbxENG_NAME)
        Me.PanelControl4.Controls.Add(Me.TbxGNAME)
        Me.PanelControl4.Controls.Add(Me.TbxEMPLOYEE_CLASS)
        Me.PanelControl4.Controls.Add(Me.TbxEMPLOYEE_TYPE)
        Me.PanelControl4.Controls.Add(Me.TbxENG_AMT)
        Me.PanelControl4.Controls.Add(Me.TbxCITIZEN_ID)
        Me.PanelControl4.Controls.Add(Me.TbxRELIGION)
        Me.PanelControl4.Controls.Add(Me.TbxSW_ID)
        Me.PanelControl4.Controls.Add(Me.TbxSALARY)
        Me.PanelControl4.Controls.Add(Me.TbxED_NAME)
        Me.PanelControl4.Controls.Add(Me.TbxTAX_ID)
        Me.PanelControl4.Controls.Add(Me.TbxPOS_AMT)
        Me.PanelControl4.Controls.Add(Me.TbxATM_AMT)
        Me.PanelControl4.Controls.Add(Me.TbxACCT_NO)
        Me.PanelControl4.Controls.Add(Me.TbxGPOSITION)
        Me.PanelControl4.Controls.Add(Me.TbxADDRESS2)
        Me.PanelControl4.Controls.Add(Me.TbxADDRESS)
        Me.PanelControl4.Location = New System.Drawing.Point(3, 48)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(821, 494)
        Me.PanelControl4.TabIndex = 11
        Me.PanelControl4.Text = "PanelControl4"
        '
        'TbxFUND_DATE
        '
        Me.TbxFUND_DATE.EnterMoveNextControl = True
        Me.TbxFUND_DATE.Location = New System.Drawing.Point(449, 466)
        Me.TbxFUND_DATE.Name = "TbxFUND_DATE"
        Me.TbxFUND_DATE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxFUND_DATE.Properties.Appearance.Options.UseFont = True
        Me.TbxFUND_DATE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxFUND_DATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxFUND_DATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxFUND_DATE.Properties.Mask.ShowPlaceHolders = False
        Me.TbxFUND_DATE.Size = New System.Drawing.Size(95, 24)
        Me.TbxFUND_DATE.TabIndex = 35
        '
        'rdoSEX_FLAG
        '
        Me.rdoSEX_FLAG.Location = New System.Drawing.Point(360, 84)
        Me.rdoSEX_FLAG.Name = "rdoSEX_FLAG"
        Me.rdoSEX_FLAG.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rdoSEX_FLAG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoSEX_FLAG.Properties.Appearance.Options.UseBackColor = True
        Me.rdoSEX_FLAG.Properties.Appearance.Options.UseFont = True
        Me.rdoSEX_FLAG.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rdoSEX_FLAG.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "ชาย"), New DevExpress.XtraEditors.Controls.RadioGroupItem("*", "หญิง")})
        Me.rdoSEX_FLAG.Size = New System.Drawing.Size(117, 24)
        Me.rdoSEX_FLAG.TabIndex = 5
        '
        'TbxEMPLOYEE_BRANCH
        '
        Me.TbxEMPLOYEE_BRANCH.EnterMoveNextControl = True
        Me.TbxEMPLOYEE_BRANCH.Location = New System.Drawing.Point(471, 319)
        Me.TbxEMPLOYEE_BRANCH.Name = "TbxEMPLOYEE_BRANCH"
        Me.TbxEMPLOYEE_BRANCH.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxEMPLOYEE_BRANCH.Properties.Appearance.Options.UseFont = True
        Me.TbxEMPLOYEE_BRANCH.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxEMPLOYEE_BRANCH.Properties.Mask.EditMask = "[0-2]"
        Me.TbxEMPLOYEE_BRANCH.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxEMPLOYEE_BRANCH.Size = New System.Drawing.Size(36, 24)
        Me.TbxEMPLOYEE_BRANCH.TabIndex = 24
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Location = New System.Drawing.Point(201, 347)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(270, 16)
        Me.LabelControl19.TabIndex = 22
        Me.LabelControl19.Text = "(1=โรงงาน, 2=บุคคล, 3=บัญชี, 4=ขาย, 5=จัดส่ง)"
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Location = New System.Drawing.Point(201, 321)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(186, 16)
        Me.LabelControl16.TabIndex = 22
        Me.LabelControl16.Text = "(1=ชั่วคราว, 2=ทดลอง, 3=ประจำ)"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(517, 321)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(259, 16)
        Me.LabelControl1.TabIndex = 22
        Me.LabelControl1.Text = "(0=HEAD OFFICE, 1=BRANCH1, 2=BRANCH2)"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(415, 321)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(50, 16)
        Me.LabelControl2.TabIndex = 21
        Me.LabelControl2.Text = "สำนักงาน"
        '
        'TbxGCODE
        '
        Me.TbxGCODE.EnterMoveNextControl = True
        Me.TbxGCODE.Location = New System.Drawing.Point(160, 241)
        Me.TbxGCODE.Name = "TbxGCODE"
        Me.TbxGCODE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxGCODE.Properties.Appearance.Options.UseFont = True
        Me.TbxGCODE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxGCODE.Size = New System.Drawing.Size(60, 24)
        Me.TbxGCODE.TabIndex = 15
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Location = New System.Drawing.Point(73, 245)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(81, 16)
        Me.LabelControl11.TabIndex = 19
        Me.LabelControl11.Text = "รหัสหน่วยงาน"
        '
        'TbxFIRST_NAME
        '
        Me.TbxFIRST_NAME.EnterMoveNextControl = True
        Me.TbxFIRST_NAME.Location = New System.Drawing.Point(360, 59)
        Me.TbxFIRST_NAME.Name = "TbxFIRST_NAME"
        Me.TbxFIRST_NAME.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxFIRST_NAME.Properties.Appearance.Options.UseFont = True
        Me.TbxFIRST_NAME.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxFIRST_NAME.Size = New System.Drawing.Size(36, 24)
        Me.TbxFIRST_NAME.TabIndex = 3
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Location = New System.Drawing.Point(280, 64)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(74, 16)
        Me.LabelControl12.TabIndex = 17
        Me.LabelControl12.Text = "อักษรนำหน้า"
        '
        'TbxNUMBER
        '
        Me.TbxNUMBER.EnterMoveNextControl = True
        Me.TbxNUMBER.Location = New System.Drawing.Point(160, 59)
        Me.TbxNUMBER.Name = "TbxNUMBER"
        Me.TbxNUMBER.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxNUMBER.Properties.Appearance.Options.UseFont = True
        Me.TbxNUMBER.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxNUMBER.Size = New System.Drawing.Size(99, 24)
        Me.TbxNUMBER.TabIndex = 2
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(108, 64)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(46, 16)
        Me.LabelControl10.TabIndex = 16
        Me.LabelControl10.Text = "เลขบัตร"
        '
        'ChkHEAD_FLAG
        '
        Me.ChkHEAD_FLAG.Location = New System.Drawing.Point(158, 421)
        Me.ChkHEAD_FLAG.Name = "ChkHEAD_FLAG"
        Me.ChkHEAD_FLAG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkHEAD_FLAG.Properties.Appearance.Options.UseFont = True
        Me.ChkHEAD_FLAG.Properties.Caption = "เป็นหัวหน้า"
        Me.ChkHEAD_FLAG.Size = New System.Drawing.Size(132, 21)
        Me.ChkHEAD_FLAG.TabIndex = 30
        '
        'ChkOWN_FLAG
        '
        Me.ChkOWN_FLAG.Location = New System.Drawing.Point(158, 371)
        Me.ChkOWN_FLAG.Name = "ChkOWN_FLAG"
        Me.ChkOWN_FLAG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkOWN_FLAG.Properties.Appearance.Options.UseFont = True
        Me.ChkOWN_FLAG.Properties.Caption = "เป็นเจ้าของ"
        Me.ChkOWN_FLAG.Size = New System.Drawing.Size(132, 21)
        Me.ChkOWN_FLAG.TabIndex = 26
        '
        'ChkSW_FLAG
        '
        Me.ChkSW_FLAG.Location = New System.Drawing.Point(158, 468)
        Me.ChkSW_FLAG.Name = "ChkSW_FLAG"
        Me.ChkSW_FLAG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkSW_FLAG.Properties.Appearance.Options.UseFont = True
        Me.ChkSW_FLAG.Properties.Caption = "เสียเงินประกันสังคม"
        Me.ChkSW_FLAG.Size = New System.Drawing.Size(166, 21)
        Me.ChkSW_FLAG.TabIndex = 34
        '
        'ChkOFFICE_FLAG
        '
        Me.ChkOFFICE_FLAG.Location = New System.Drawing.Point(358, 396)
        Me.ChkOFFICE_FLAG.Name = "ChkOFFICE_FLAG"
        Me.ChkOFFICE_FLAG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkOFFICE_FLAG.Properties.Appearance.Options.UseFont = True
        Me.ChkOFFICE_FLAG.Properties.Caption = "เป็นพนักงาน Office"
        Me.ChkOFFICE_FLAG.Size = New System.Drawing.Size(149, 21)
        Me.ChkOFFICE_FLAG.TabIndex = 29
        '
        'ChkMB_FLAG
        '
        Me.ChkMB_FLAG.Location = New System.Drawing.Point(158, 446)
        Me.ChkMB_FLAG.Name = "ChkMB_FLAG"
        Me.ChkMB_FLAG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkMB_FLAG.Properties.Appearance.Options.UseFont = True
        Me.ChkMB_FLAG.Properties.Caption = "มีเบี้ยขยัน"
        Me.ChkMB_FLAG.Size = New System.Drawing.Size(132, 21)
        Me.ChkMB_FLAG.TabIndex = 32
        '
        'ChkSALARY_FLAG
        '
        Me.ChkSALARY_FLAG.Location = New System.Drawing.Point(158, 396)
        Me.ChkSALARY_FLAG.Name = "ChkSALARY_FLAG"
        Me.ChkSALARY_FLAG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkSALARY_FLAG.Properties.Appearance.Options.UseFont = True
        Me.ChkSALARY_FLAG.Properties.Caption = "เป็นพนง.กินเงินเดือนแล้ว"
        Me.ChkSALARY_FLAG.Size = New System.Drawing.Size(167, 21)
        Me.ChkSALARY_FLAG.TabIndex = 28
        '
        'ChkFUND_FLAG
        '
        Me.ChkFUND_FLAG.Location = New System.Drawing.Point(358, 446)
        Me.ChkFUND_FLAG.Name = "ChkFUND_FLAG"
        Me.ChkFUND_FLAG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkFUND_FLAG.Properties.Appearance.Options.UseFont = True
        Me.ChkFUND_FLAG.Properties.Caption = "เข้ากองทุนเงินสะสม"
        Me.ChkFUND_FLAG.Size = New System.Drawing.Size(156, 21)
        Me.ChkFUND_FLAG.TabIndex = 33
        '
        'ChkATM_FLAG
        '
        Me.ChkATM_FLAG.Location = New System.Drawing.Point(358, 421)
        Me.ChkATM_FLAG.Name = "ChkATM_FLAG"
        Me.ChkATM_FLAG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkATM_FLAG.Properties.Appearance.Options.UseFont = True
        Me.ChkATM_FLAG.Properties.Caption = "เงินเข้า ATM"
        Me.ChkATM_FLAG.Size = New System.Drawing.Size(149, 21)
        Me.ChkATM_FLAG.TabIndex = 31
        '
        'ChkFOREIGN_FLAG
        '
        Me.ChkFOREIGN_FLAG.Location = New System.Drawing.Point(358, 371)
        Me.ChkFOREIGN_FLAG.Name = "ChkFOREIGN_FLAG"
        Me.ChkFOREIGN_FLAG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkFOREIGN_FLAG.Properties.Appearance.Options.UseFont = True
        Me.ChkFOREIGN_FLAG.Properties.Caption = "เป็นชาวต่างชาติ"
        Me.ChkFOREIGN_FLAG.Size = New System.Drawing.Size(149, 21)
        Me.ChkFOREIGN_FLAG.TabIndex = 27
        '
        'TbxDATE_HIRE2
        '
        Me.TbxDATE_HIRE2.EnterMoveNextControl = True
        Me.TbxDATE_HIRE2.Location = New System.Drawing.Point(360, 215)
        Me.TbxDATE_HIRE2.Name = "TbxDATE_HIRE2"
        Me.TbxDATE_HIRE2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxDATE_HIRE2.Properties.Appearance.Options.UseFont = True
        Me.TbxDATE_HIRE2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxDATE_HIRE2.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxDATE_HIRE2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxDATE_HIRE2.Properties.Mask.ShowPlaceHolders = False
        Me.TbxDATE_HIRE2.Size = New System.Drawing.Size(100, 24)
        Me.TbxDATE_HIRE2.TabIndex = 14
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Appearance.Options.UseTextOptions = True
        Me.LabelControl14.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LabelControl14.Location = New System.Drawing.Point(307, 220)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(47, 16)
        Me.LabelControl14.TabIndex = 11
        Me.LabelControl14.Text = "วันบรรจุ"
        '
        'TbxDATE_HIRE1
        '
        Me.TbxDATE_HIRE1.EnterMoveNextControl = True
        Me.TbxDATE_HIRE1.Location = New System.Drawing.Point(160, 215)
        Me.TbxDATE_HIRE1.Name = "TbxDATE_HIRE1"
        Me.TbxDATE_HIRE1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxDATE_HIRE1.Properties.Appearance.Options.UseFont = True
        Me.TbxDATE_HIRE1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxDATE_HIRE1.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxDATE_HIRE1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxDATE_HIRE1.Properties.Mask.ShowPlaceHolders = False
        Me.TbxDATE_HIRE1.Size = New System.Drawing.Size(99, 24)
        Me.TbxDATE_HIRE1.TabIndex = 13
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseTextOptions = True
        Me.LabelControl13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LabelControl13.Location = New System.Drawing.Point(109, 220)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(45, 16)
        Me.LabelControl13.TabIndex = 11
        Me.LabelControl13.Text = "วันที่เข้า"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LabelControl3.Location = New System.Drawing.Point(356, 470)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(87, 16)
        Me.LabelControl3.TabIndex = 11
        Me.LabelControl3.Text = "วันที่เข้ากองทุน"
        '
        'tbxBIRTHDATE
        '
        Me.tbxBIRTHDATE.EnterMoveNextControl = True
        Me.tbxBIRTHDATE.Location = New System.Drawing.Point(160, 85)
        Me.tbxBIRTHDATE.Name = "tbxBIRTHDATE"
        Me.tbxBIRTHDATE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbxBIRTHDATE.Properties.Appearance.Options.UseFont = True
        Me.tbxBIRTHDATE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.tbxBIRTHDATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.tbxBIRTHDATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.tbxBIRTHDATE.Properties.Mask.ShowPlaceHolders = False
        Me.tbxBIRTHDATE.Size = New System.Drawing.Size(99, 24)
        Me.tbxBIRTHDATE.TabIndex = 4
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Appearance.Options.UseTextOptions = True
        Me.LabelControl15.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LabelControl15.Location = New System.Drawing.Point(94, 90)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl15.TabIndex = 11
        Me.LabelControl15.Text = "เกิด(ค.ศ.)"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(89, 38)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(65, 16)
        Me.LabelControl4.TabIndex = 9
        Me.LabelControl4.Text = "ENG-NAME"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(92, 13)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(62, 16)
        Me.LabelControl5.TabIndex = 9
        Me.LabelControl5.Text = "ENG-TITLE"
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Location = New System.Drawing.Point(409, 246)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(52, 16)
        Me.LabelControl18.TabIndex = 9
        Me.LabelControl18.Text = "ชื่อหน่วย"
        '
        'LabelControl33
        '
        Me.LabelControl33.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl33.Appearance.Options.UseFont = True
        Me.LabelControl33.Location = New System.Drawing.Point(42, 324)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Size = New System.Drawing.Size(112, 16)
        Me.LabelControl33.TabIndex = 9
        Me.LabelControl33.Text = "EMPLOYEE-CLASS"
        '
        'LabelControl32
        '
        Me.LabelControl32.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl32.Appearance.Options.UseFont = True
        Me.LabelControl32.Location = New System.Drawing.Point(52, 350)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(102, 16)
        Me.LabelControl32.TabIndex = 9
        Me.LabelControl32.Text = "EMPLOYEE-TYPE"
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.Location = New System.Drawing.Point(297, 298)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(57, 16)
        Me.LabelControl23.TabIndex = 9
        Me.LabelControl23.Text = "ENG-AMT"
        '
        'LabelControl29
        '
        Me.LabelControl29.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl29.Appearance.Options.UseFont = True
        Me.LabelControl29.Location = New System.Drawing.Point(97, 194)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(57, 16)
        Me.LabelControl29.TabIndex = 9
        Me.LabelControl29.Text = "การศึกษา"
        '
        'LabelControl26
        '
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl26.Appearance.Options.UseFont = True
        Me.LabelControl26.Location = New System.Drawing.Point(71, 116)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(83, 16)
        Me.LabelControl26.TabIndex = 9
        Me.LabelControl26.Text = "บัตรประชาชน"
        '
        'LabelControl31
        '
        Me.LabelControl31.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl31.Appearance.Options.UseFont = True
        Me.LabelControl31.Location = New System.Drawing.Point(496, 90)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(40, 16)
        Me.LabelControl31.TabIndex = 9
        Me.LabelControl31.Text = "ศาสนา"
        '
        'LabelControl28
        '
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl28.Appearance.Options.UseFont = True
        Me.LabelControl28.Location = New System.Drawing.Point(463, 116)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(73, 16)
        Me.LabelControl28.TabIndex = 9
        Me.LabelControl28.Text = "ประกันสังคม"
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl25.Appearance.Options.UseFont = True
        Me.LabelControl25.Location = New System.Drawing.Point(483, 298)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(53, 16)
        Me.LabelControl25.TabIndex = 9
        Me.LabelControl25.Text = "SALARY"
        '
        'LabelControl30
        '
        Me.LabelControl30.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl30.Appearance.Options.UseFont = True
        Me.LabelControl30.Location = New System.Drawing.Point(334, 194)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(20, 16)
        Me.LabelControl30.TabIndex = 9
        Me.LabelControl30.Text = "วุฒิ"
        '
        'LabelControl37
        '
        Me.LabelControl37.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl37.Appearance.Options.UseFont = True
        Me.LabelControl37.Location = New System.Drawing.Point(331, 90)
        Me.LabelControl37.Name = "LabelControl37"
        Me.LabelControl37.Size = New System.Drawing.Size(23, 16)
        Me.LabelControl37.TabIndex = 9
        Me.LabelControl37.Text = "เพศ"
        '
        'LabelControl27
        '
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl27.Appearance.Options.UseFont = True
        Me.LabelControl27.Location = New System.Drawing.Point(304, 116)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(50, 16)
        Me.LabelControl27.TabIndex = 9
        Me.LabelControl27.Text = "บัตรภาษี"
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl24.Appearance.Options.UseFont = True
        Me.LabelControl24.Location = New System.Drawing.Point(95, 298)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(59, 16)
        Me.LabelControl24.TabIndex = 9
        Me.LabelControl24.Text = "POS-AMT"
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Location = New System.Drawing.Point(292, 272)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(62, 16)
        Me.LabelControl22.TabIndex = 9
        Me.LabelControl22.Text = "ATM-AMT"
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Location = New System.Drawing.Point(98, 272)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(56, 16)
        Me.LabelControl21.TabIndex = 9
        Me.LabelControl21.Text = "ACCT-NO"
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Location = New System.Drawing.Point(238, 246)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(49, 16)
        Me.LabelControl17.TabIndex = 9
        Me.LabelControl17.Text = "ตำแหน่ง"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(85, 168)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(69, 16)
        Me.LabelControl9.TabIndex = 9
        Me.LabelControl9.Text = "ที่อยู่ปัจจุบัน"
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Location = New System.Drawing.Point(101, 142)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(53, 16)
        Me.LabelControl20.TabIndex = 9
        Me.LabelControl20.Text = "ภูมิลำเนา"
        '
        'TbxENG_NAME
        '
        Me.TbxENG_NAME.EnterMoveNextControl = True
        Me.TbxENG_NAME.Location = New System.Drawing.Point(160, 34)
        Me.TbxENG_NAME.Name = "TbxENG_NAME"
        Me.TbxENG_NAME.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxENG_NAME.Properties.Appearance.Options.UseFont = True
        Me.TbxENG_NAME.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxENG_NAME.Size = New System.Drawing.Size(282, 24)
        Me.TbxENG_NAME.TabIndex = 1
        '
        'TbxGNAME
        '
        Me.TbxGNAME.EnterMoveNextControl = True
        Me.TbxGNAME.Location = New System.Drawing.Point(471, 241)
        Me.TbxGNAME.Name = "TbxGNAME"
        Me.TbxGNAME.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxGNAME.Properties.Appearance.Options.UseFont = True
        Me.TbxGNAME.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxGNAME.Size = New System.Drawing.Size(171, 24)
        Me.TbxGNAME.TabIndex = 17
        '
        'TbxEMPLOYEE_CLASS
        '
        Me.TbxEMPLOYEE_CLASS.EnterMoveNextControl = True
        Me.TbxEMPLOYEE_CLASS.Location = New System.Drawing.Point(160, 319)
        Me.TbxEMPLOYEE_CLASS.Name = "TbxEMPLOYEE_CLASS"
        Me.TbxEMPLOYEE_CLASS.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxEMPLOYEE_CLASS.Properties.Appearance.Options.UseFont = True
        Me.TbxEMPLOYEE_CLASS.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxEMPLOYEE_CLASS.Properties.Mask.EditMask = "[1-3]"
        Me.TbxEMPLOYEE_CLASS.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxEMPLOYEE_CLASS.Size = New System.Drawing.Size(35, 24)
        Me.TbxEMPLOYEE_CLASS.TabIndex = 23
        '
        'TbxEMPLOYEE_TYPE
        '
        Me.TbxEMPLOYEE_TYPE.EnterMoveNextControl = True
        Me.TbxEMPLOYEE_TYPE.Location = New System.Drawing.Point(160, 345)
        Me.TbxEMPLOYEE_TYPE.Name = "TbxEMPLOYEE_TYPE"
        Me.TbxEMPLOYEE_TYPE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxEMPLOYEE_TYPE.Properties.Appearance.Options.UseFont = True
        Me.TbxEMPLOYEE_TYPE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxEMPLOYEE_TYPE.Properties.Mask.EditMask = "[1-5]"
        Me.TbxEMPLOYEE_TYPE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxEMPLOYEE_TYPE.Size = New System.Drawing.Size(35, 24)
        Me.TbxEMPLOYEE_TYPE.TabIndex = 25
        '
        'TbxENG_AMT
        '
        Me.TbxENG_AMT.EnterMoveNextControl = True
        Me.TbxENG_AMT.Location = New System.Drawing.Point(360, 293)
        Me.TbxENG_AMT.Name = "TbxENG_AMT"
        Me.TbxENG_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxENG_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxENG_AMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxENG_AMT.Size = New System.Drawing.Size(99, 24)
        Me.TbxENG_AMT.TabIndex = 21
        '
        'TbxCITIZEN_ID
        '
        Me.TbxCITIZEN_ID.EditValue = ""
        Me.TbxCITIZEN_ID.EnterMoveNextControl = True
        Me.TbxCITIZEN_ID.Location = New System.Drawing.Point(160, 111)
        Me.TbxCITIZEN_ID.Name = "TbxCITIZEN_ID"
        Me.TbxCITIZEN_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxCITIZEN_ID.Properties.Appearance.Options.UseFont = True
        Me.TbxCITIZEN_ID.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxCITIZEN_ID.Size = New System.Drawing.Size(99, 24)
        Me.TbxCITIZEN_ID.TabIndex = 7
        '
        'TbxRELIGION
        '
        Me.TbxRELIGION.EnterMoveNextControl = True
        Me.TbxRELIGION.Location = New System.Drawing.Point(543, 85)
        Me.TbxRELIGION.Name = "TbxRELIGION"
        Me.TbxRELIGION.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxRELIGION.Properties.Appearance.Options.UseFont = True
        Me.TbxRELIGION.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxRELIGION.Size = New System.Drawing.Size(99, 24)
        Me.TbxRELIGION.TabIndex = 6
        '
        'TbxSW_ID
        '
        Me.TbxSW_ID.EnterMoveNextControl = True
        Me.TbxSW_ID.Location = New System.Drawing.Point(543, 111)
        Me.TbxSW_ID.Name = "TbxSW_ID"
        Me.TbxSW_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxSW_ID.Properties.Appearance.Options.UseFont = True
        Me.TbxSW_ID.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxSW_ID.Size = New System.Drawing.Size(99, 24)
        Me.TbxSW_ID.TabIndex = 9
        '
        'TbxSALARY
        '
        Me.TbxSALARY.EnterMoveNextControl = True
        Me.TbxSALARY.Location = New System.Drawing.Point(543, 293)
        Me.TbxSALARY.Name = "TbxSALARY"
        Me.TbxSALARY.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxSALARY.Properties.Appearance.Options.UseFont = True
        Me.TbxSALARY.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxSALARY.Size = New System.Drawing.Size(99, 24)
        Me.TbxSALARY.TabIndex = 22
        '
        'TbxED_NAME
        '
        Me.TbxED_NAME.EnterMoveNextControl = True
        Me.TbxED_NAME.Location = New System.Drawing.Point(360, 189)
        Me.TbxED_NAME.Name = "TbxED_NAME"
        Me.TbxED_NAME.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxED_NAME.Properties.Appearance.Options.UseFont = True
        Me.TbxED_NAME.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxED_NAME.Properties.ReadOnly = True
        Me.TbxED_NAME.Size = New System.Drawing.Size(99, 24)
        Me.TbxED_NAME.TabIndex = 0
        Me.TbxED_NAME.TabStop = False
        '
        'TbxTAX_ID
        '
        Me.TbxTAX_ID.EnterMoveNextControl = True
        Me.TbxTAX_ID.Location = New System.Drawing.Point(360, 111)
        Me.TbxTAX_ID.Name = "TbxTAX_ID"
        Me.TbxTAX_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxTAX_ID.Properties.Appearance.Options.UseFont = True
        Me.TbxTAX_ID.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxTAX_ID.Size = New System.Drawing.Size(99, 24)
        Me.TbxTAX_ID.TabIndex = 8
        '
        'TbxPOS_AMT
        '
        Me.TbxPOS_AMT.EnterMoveNextControl = True
        Me.TbxPOS_AMT.Location = New System.Drawing.Point(160, 293)
        Me.TbxPOS_AMT.Name = "TbxPOS_AMT"
        Me.TbxPOS_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxPOS_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxPOS_AMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxPOS_AMT.Size = New System.Drawing.Size(99, 24)
        Me.TbxPOS_AMT.TabIndex = 20
        '
        'TbxATM_AMT
        '
        Me.TbxATM_AMT.EnterMoveNextControl = True
        Me.TbxATM_AMT.Location = New System.Drawing.Point(360, 267)
        Me.TbxATM_AMT.Name = "TbxATM_AMT"
        Me.TbxATM_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxATM_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxATM_AMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxATM_AMT.Size = New System.Drawing.Size(99, 24)
        Me.TbxATM_AMT.TabIndex = 19
        '
        'TbxACCT_NO
        '
        Me.TbxACCT_NO.EnterMoveNextControl = True
        Me.TbxACCT_NO.Location = New System.Drawing.Point(160, 267)
        Me.TbxACCT_NO.Name = "TbxACCT_NO"
        Me.TbxACCT_NO.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxACCT_NO.Properties.Appearance.Options.UseFont = True
        Me.TbxACCT_NO.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxACCT_NO.Size = New System.Drawing.Size(99, 24)
        Me.TbxACCT_NO.TabIndex = 18
        '
        'TbxGPOSITION
        '
        Me.TbxGPOSITION.EnterMoveNextControl = True
        Me.TbxGPOSITION.Location = New System.Drawing.Point(293, 241)
        Me.TbxGPOSITION.Name = "TbxGPOSITION"
        Me.TbxGPOSITION.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxGPOSITION.Properties.Appearance.Options.UseFont = True
        Me.TbxGPOSITION.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxGPOSITION.Size = New System.Drawing.Size(100, 24)
        Me.TbxGPOSITION.TabIndex = 16
        '
        'TbxADDRESS2
        '
        Me.TbxADDRESS2.EnterMoveNextControl = True
        Me.TbxADDRESS2.Location = New System.Drawing.Point(160, 163)
        Me.TbxADDRESS2.Name = "TbxADDRESS2"
        Me.TbxADDRESS2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxADDRESS2.Properties.Appearance.Options.UseFont = True
        Me.TbxADDRESS2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxADDRESS2.Size = New System.Drawing.Size(482, 24)
        Me.TbxADDRESS2.TabIndex = 11
        '
        'TbxADDRESS
        '
        Me.TbxADDRESS.EnterMoveNextControl = True
        Me.TbxADDRESS.Location = New System.Drawing.Point(160, 137)
        Me.TbxADDRESS.Name = "TbxADDRESS"
        Me.TbxADDRESS.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxADDRESS.Properties.Appearance.Options.UseFont = True
        Me.TbxADDRESS.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxADDRESS.Size = New System.Drawing.Size(482, 24)
        Me.TbxADDRESS.TabIndex = 10
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.TbxPCODE)
        Me.PanelControl1.Controls.Add(Me.TbxPNAME)
        Me.PanelControl1.Controls.Add(Me.LabelControl7)
        Me.PanelControl1.Controls.Add(Me.LabelControl6)
        Me.PanelControl1.Location = New System.Drawing.Point(3, 3)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(821, 42)
        Me.PanelControl1.TabIndex = 12
        Me.PanelControl1.Text = "PanelControl1"
        '
        'TbxPCODE
        '
        Me.TbxPCODE.EnterMoveNextControl = True
        Me.TbxPCODE.Location = New System.Drawing.Point(160, 10)
        Me.TbxPCODE.Name = "TbxPCODE"
        Me.TbxPCODE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxPCODE.Properties.Appearance.Options.UseFont = True
        Me.TbxPCODE.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TbxPCODE.Properties.NullText = ""
        Me.TbxPCODE.Size = New System.Drawing.Size(107, 22)
        Me.TbxPCODE.TabIndex = 82
        '
        'TbxPNAME
        '
        Me.TbxPNAME.EnterMoveNextControl = True
        Me.TbxPNAME.Location = New System.Drawing.Point(360, 8)
        Me.TbxPNAME.Name = "TbxPNAME"
        Me.TbxPNAME.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxPNAME.Properties.Appearance.Options.UseFont = True
        Me.TbxPNAME.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxPNAME.Size = New System.Drawing.Size(282, 24)
        Me.TbxPNAME.TabIndex = 74
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseTextOptions = True
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl7.Location = New System.Drawing.Point(295, 13)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(58, 16)
        Me.LabelControl7.TabIndex = 75
        Me.LabelControl7.Text = "ชื่อ-สกุล :"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseTextOptions = True
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl6.Location = New System.Drawing.Point(79, 14)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(75, 16)
        Me.LabelControl6.TabIndex = 73
        Me.LabelControl6.Text = "รหัสพนักงาน"
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.LabelControl34)
        Me.GroupControl1.Controls.Add(Me.tbxCANCEL_DATE)
        Me.GroupControl1.Controls.Add(Me.LabelControl35)
        Me.GroupControl1.Controls.Add(Me.tbxUPDATE_DATE)
        Me.GroupControl1.Controls.Add(Me.LabelControl38)
        Me.GroupControl1.Controls.Add(Me.tbxUSER_ID)
        Me.GroupControl1.Controls.Add(Me.LabelControl39)
        Me.GroupControl1.Controls.Add(Me.chkCANCEL_FLAG)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 627)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(483, 64)
        Me.GroupControl1.TabIndex = 13
        Me.GroupControl1.Text = "GroupControl1"
        '
        'LabelControl34
        '
        Me.LabelControl34.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl34.Appearance.Options.UseFont = True
        Me.LabelControl34.Appearance.Options.UseTextOptions = True
        Me.LabelControl34.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl34.Location = New System.Drawing.Point(23, 9)
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.Size = New System.Drawing.Size(51, 16)
        Me.LabelControl34.TabIndex = 22
        Me.LabelControl34.Text = "Cancel :"
        '
        'tbxCANCEL_DATE
        '
        Me.tbxCANCEL_DATE.Enabled = False
        Me.tbxCANCEL_DATE.Location = New System.Drawing.Point(339, 8)
        Me.tbxCANCEL_DATE.Name = "tbxCANCEL_DATE"
        Me.tbxCANCEL_DATE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxCANCEL_DATE.Properties.Appearance.Options.UseFont = True
        Me.tbxCANCEL_DATE.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tbxCANCEL_DATE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxCANCEL_DATE.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbxCANCEL_DATE.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.tbxCANCEL_DATE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.tbxCANCEL_DATE.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.tbxCANCEL_DATE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.tbxCANCEL_DATE.Properties.Mask.EditMask = "([012]?[1-9]|[123]0|31)/(0?[1-9]|1[012])/([123][0-9])?[0-9][0-9]"
        Me.tbxCANCEL_DATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.tbxCANCEL_DATE.Size = New System.Drawing.Size(107, 24)
        Me.tbxCANCEL_DATE.TabIndex = 1
        '
        'LabelControl35
        '
        Me.LabelControl35.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl35.Appearance.Options.UseFont = True
        Me.LabelControl35.Appearance.Options.UseTextOptions = True
        Me.LabelControl35.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl35.Location = New System.Drawing.Point(248, 11)
        Me.LabelControl35.Name = "LabelControl35"
        Me.LabelControl35.Size = New System.Drawing.Size(85, 16)
        Me.LabelControl35.TabIndex = 21
        Me.LabelControl35.Text = "Cancel date :"
        '
        'tbxUPDATE_DATE
        '
        Me.tbxUPDATE_DATE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbxUPDATE_DATE.Enabled = False
        Me.tbxUPDATE_DATE.Location = New System.Drawing.Point(339, 36)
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
        Me.tbxUPDATE_DATE.Size = New System.Drawing.Size(139, 24)
        Me.tbxUPDATE_DATE.TabIndex = 3
        '
        'LabelControl38
        '
        Me.LabelControl38.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl38.Appearance.Options.UseFont = True
        Me.LabelControl38.Appearance.Options.UseTextOptions = True
        Me.LabelControl38.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl38.Location = New System.Drawing.Point(252, 39)
        Me.LabelControl38.Name = "LabelControl38"
        Me.LabelControl38.Size = New System.Drawing.Size(81, 16)
        Me.LabelControl38.TabIndex = 15
        Me.LabelControl38.Text = "Updated at :"
        '
        'tbxUSER_ID
        '
        Me.tbxUSER_ID.Enabled = False
        Me.tbxUSER_ID.Location = New System.Drawing.Point(80, 34)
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
        Me.tbxUSER_ID.Size = New System.Drawing.Size(107, 24)
        Me.tbxUSER_ID.TabIndex = 2
        '
        'LabelControl39
        '
        Me.LabelControl39.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl39.Appearance.Options.UseFont = True
        Me.LabelControl39.Appearance.Options.UseTextOptions = True
        Me.LabelControl39.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl39.Location = New System.Drawing.Point(18, 37)
        Me.LabelControl39.Name = "LabelControl39"
        Me.LabelControl39.Size = New System.Drawing.Size(56, 16)
        Me.LabelControl39.TabIndex = 13
        Me.LabelControl39.Text = "User ID :"
        '
        'chkCANCEL_FLAG
        '
        Me.chkCANCEL_FLAG.Location = New System.Drawing.Point(78, 7)
        Me.chkCANCEL_FLAG.Name = "chkCANCEL_FLAG"
        Me.chkCANCEL_FLAG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCANCEL_FLAG.Properties.Appearance.Options.UseFont = True
        Me.chkCANCEL_FLAG.Properties.Caption = "Cancel Flag"
        Me.chkCANCEL_FLAG.Size = New System.Drawing.Size(99, 21)
        Me.chkCANCEL_FLAG.TabIndex = 0
        '
        'XtraScrollableControl1
        '
        Me.XtraScrollableControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraScrollableControl1.Controls.Add(Me.PanelControl1)
        Me.XtraScrollableControl1.Controls.Add(Me.PanelControl4)
        Me.XtraScrollableControl1.Location = New System.Drawing.Point(0, 76)
        Me.XtraScrollableControl1.Name = "XtraScrollableControl1"
        Me.XtraScrollableControl1.Size = New System.Drawing.Size(827, 545)
        Me.XtraScrollableControl1.TabIndex = 76
        '
        'tbxED_CODE
        '
        Me.tbxED_CODE.Location = New System.Drawing.Point(160, 189)
        Me.tbxED_CODE.Name = "tbxED_CODE"
        Me.tbxED_CODE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxED_CODE.Properties.Appearance.Options.UseFont = True
        Me.tbxED_CODE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.tbxED_CODE.Size = New System.Drawing.Size(49, 24)
        Me.tbxED_CODE.TabIndex = 36
        Me.tbxED_CODE.Visible = False
        '
        'rdoENG_TITLE
        '
        Me.rdoENG_TITLE.EditValue = "MR."
        Me.rdoENG_TITLE.Location = New System.Drawing.Point(160, 5)
        Me.rdoENG_TITLE.Name = "rdoENG_TITLE"
        Me.rdoENG_TITLE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.rdoENG_TITLE.Properties.Appearance.Options.UseFont = True
        Me.rdoENG_TITLE.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("MR.", "นาย (Mr.)"), New DevExpress.XtraEditors.Controls.RadioGroupItem("MRS.", "นาง (Mrs.)"), New DevExpress.XtraEditors.Controls.RadioGroupItem("MISS.", "นางสาว (Miss)")})
        Me.rdoENG_TITLE.Size = New System.Drawing.Size(347, 27)
        Me.rdoENG_TITLE.TabIndex = 37
        '
        'tbxOUT_DATE
        '
        Me.tbxOUT_DATE.Location = New System.Drawing.Point(543, 215)
        Me.tbxOUT_DATE.Name = "tbxOUT_DATE"
        Me.tbxOUT_DATE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxOUT_DATE.Properties.Appearance.Options.UseFont = True
        Me.tbxOUT_DATE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.tbxOUT_DATE.Properties.Mask.EditMask = "([012]?[1-9]|[123]0|31)/(0?[1-9]|1[012])/([123][0-9])?[0-9][0-9]"
        Me.tbxOUT_DATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.tbxOUT_DATE.Size = New System.Drawing.Size(107, 24)
        Me.tbxOUT_DATE.TabIndex = 61
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseTextOptions = True
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl8.Location = New System.Drawing.Point(478, 220)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(50, 16)
        Me.LabelControl8.TabIndex = 62
        Me.LabelControl8.Text = "วันที่ออก"
        '
        'PSF04
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(827, 703)
        Me.Controls.Add(Me.XtraScrollableControl1)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.btnSAVE)
        Me.Controls.Add(Me.btnCANCEL)
        Me.Controls.Add(Me.btnCLEAR)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "PSF04"
        Me.Text = "PSF04"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        Me.PanelControl4.PerformLayout()
        CType(Me.TbxFUND_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdoSEX_FLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxEMPLOYEE_BRANCH.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxGCODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxFIRST_NAME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxNUMBER.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkHEAD_FLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkOWN_FLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkSW_FLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkOFFICE_FLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkMB_FLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkSALARY_FLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkFUND_FLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkATM_FLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkFOREIGN_FLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDATE_HIRE2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDATE_HIRE1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxBIRTHDATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxENG_NAME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxGNAME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxEMPLOYEE_CLASS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxEMPLOYEE_TYPE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxENG_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCITIZEN_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRELIGION.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSW_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSALARY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxED_NAME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTAX_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPOS_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxATM_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxACCT_NO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxGPOSITION.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxADDRESS2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxADDRESS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.TbxPCODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPNAME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.tbxCANCEL_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxUPDATE_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxUSER_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCANCEL_FLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraScrollableControl1.ResumeLayout(False)
        CType(Me.tbxED_CODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdoENG_TITLE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxOUT_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
