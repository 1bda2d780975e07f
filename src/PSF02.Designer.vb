<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PSF02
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
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.Rdo_PERSON_TYPE = New DevExpress.XtraEditors.RadioGroup
        Me.TbxTAX_ID = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl
        Me.TbxVNAMEENG = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl
        Me.RdoINOUT = New DevExpress.XtraEditors.RadioGroup
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl
        Me.RdoVenderType = New DevExpress.XtraEditors.RadioGroup
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl
        Me.TbxVFax = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl
        Me.TbxVCODE = New EVREREX.textboxSearchPFRF
        Me.ChkCASH_FLAG = New DevExpress.XtraEditors.CheckEdit
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.TbxVAT_PCT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl
        Me.ChkVAT_FLAG = New DevExpress.XtraEditors.CheckEdit
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.ChkPAYEE_FLAG = New DevExpress.XtraEditors.CheckEdit
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.TbxVPERSON = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.TbxVPHONE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.TbxVADR2 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.TbxVNAME = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.TbxVCREDIT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl
        Me.TbxVZIP = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.TbxBANK_CODE = New DevExpress.XtraEditors.TextEdit
        Me.ChkTEMP_NAME_FLAG = New DevExpress.XtraEditors.CheckEdit
        Me.TbxGROUP_PCODE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl
        Me.TbxVABV = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl
        Me.TbxVADR1 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.TbxACODE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lblScreenName = New DevExpress.XtraEditors.LabelControl
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl
        Me.tbxCANCEL_DATE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl
        Me.tbxUPDATE_DATE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl
        Me.tbxUSER_ID = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl
        Me.chkCANCEL_FLAG = New DevExpress.XtraEditors.CheckEdit
        Me.btnSAVE = New DevExpress.XtraEditors.SimpleButton
        Me.btnCANCEL = New DevExpress.XtraEditors.SimpleButton
        Me.btnCLEAR = New DevExpress.XtraEditors.SimpleButton
        Me.TbxBranchID = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.Rdo_PERSON_TYPE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTAX_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVNAMEENG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RdoINOUT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RdoVenderType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVFax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkCASH_FLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVAT_PCT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkVAT_FLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkPAYEE_FLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVPERSON.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVPHONE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVADR2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVNAME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVCREDIT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVZIP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBANK_CODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkTEMP_NAME_FLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxGROUP_PCODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVABV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVADR1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxACODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.tbxCANCEL_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxUPDATE_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxUSER_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCANCEL_FLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBranchID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.TbxBranchID)
        Me.PanelControl1.Controls.Add(Me.LabelControl30)
        Me.PanelControl1.Controls.Add(Me.Rdo_PERSON_TYPE)
        Me.PanelControl1.Controls.Add(Me.TbxTAX_ID)
        Me.PanelControl1.Controls.Add(Me.LabelControl27)
        Me.PanelControl1.Controls.Add(Me.LabelControl29)
        Me.PanelControl1.Controls.Add(Me.TbxVNAMEENG)
        Me.PanelControl1.Controls.Add(Me.LabelControl26)
        Me.PanelControl1.Controls.Add(Me.RdoINOUT)
        Me.PanelControl1.Controls.Add(Me.LabelControl23)
        Me.PanelControl1.Controls.Add(Me.RdoVenderType)
        Me.PanelControl1.Controls.Add(Me.LabelControl22)
        Me.PanelControl1.Controls.Add(Me.TbxVFax)
        Me.PanelControl1.Controls.Add(Me.LabelControl20)
        Me.PanelControl1.Controls.Add(Me.TbxVCODE)
        Me.PanelControl1.Controls.Add(Me.ChkCASH_FLAG)
        Me.PanelControl1.Controls.Add(Me.LabelControl14)
        Me.PanelControl1.Controls.Add(Me.LabelControl12)
        Me.PanelControl1.Controls.Add(Me.TbxVAT_PCT)
        Me.PanelControl1.Controls.Add(Me.LabelControl13)
        Me.PanelControl1.Controls.Add(Me.ChkVAT_FLAG)
        Me.PanelControl1.Controls.Add(Me.LabelControl9)
        Me.PanelControl1.Controls.Add(Me.ChkPAYEE_FLAG)
        Me.PanelControl1.Controls.Add(Me.LabelControl8)
        Me.PanelControl1.Controls.Add(Me.LabelControl7)
        Me.PanelControl1.Controls.Add(Me.TbxVPERSON)
        Me.PanelControl1.Controls.Add(Me.LabelControl6)
        Me.PanelControl1.Controls.Add(Me.TbxVPHONE)
        Me.PanelControl1.Controls.Add(Me.LabelControl5)
        Me.PanelControl1.Controls.Add(Me.TbxVADR2)
        Me.PanelControl1.Controls.Add(Me.LabelControl4)
        Me.PanelControl1.Controls.Add(Me.TbxVNAME)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.TbxVCREDIT)
        Me.PanelControl1.Controls.Add(Me.LabelControl28)
        Me.PanelControl1.Controls.Add(Me.TbxVZIP)
        Me.PanelControl1.Controls.Add(Me.LabelControl16)
        Me.PanelControl1.Controls.Add(Me.LabelControl10)
        Me.PanelControl1.Controls.Add(Me.TbxBANK_CODE)
        Me.PanelControl1.Controls.Add(Me.ChkTEMP_NAME_FLAG)
        Me.PanelControl1.Controls.Add(Me.TbxGROUP_PCODE)
        Me.PanelControl1.Controls.Add(Me.LabelControl25)
        Me.PanelControl1.Controls.Add(Me.TbxVABV)
        Me.PanelControl1.Controls.Add(Me.LabelControl24)
        Me.PanelControl1.Controls.Add(Me.LabelControl21)
        Me.PanelControl1.Controls.Add(Me.TbxVADR1)
        Me.PanelControl1.Controls.Add(Me.LabelControl11)
        Me.PanelControl1.Controls.Add(Me.TbxACODE)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 77)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(804, 418)
        Me.PanelControl1.TabIndex = 1
        Me.PanelControl1.Text = "PanelControl1"
        '
        'Rdo_PERSON_TYPE
        '
        Me.Rdo_PERSON_TYPE.EditValue = "JURISTIC"
        Me.Rdo_PERSON_TYPE.Location = New System.Drawing.Point(420, 357)
        Me.Rdo_PERSON_TYPE.Name = "Rdo_PERSON_TYPE"
        Me.Rdo_PERSON_TYPE.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("PERSON", "บุคคลธรรมดา"), New DevExpress.XtraEditors.Controls.RadioGroupItem("JURISTIC", "นิติบุคคล")})
        Me.Rdo_PERSON_TYPE.Size = New System.Drawing.Size(343, 32)
        Me.Rdo_PERSON_TYPE.TabIndex = 48
        '
        'TbxTAX_ID
        '
        Me.TbxTAX_ID.EnterMoveNextControl = True
        Me.TbxTAX_ID.Location = New System.Drawing.Point(161, 357)
        Me.TbxTAX_ID.Name = "TbxTAX_ID"
        Me.TbxTAX_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxTAX_ID.Properties.Appearance.Options.UseFont = True
        Me.TbxTAX_ID.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxTAX_ID.Properties.MaxLength = 13
        Me.TbxTAX_ID.Size = New System.Drawing.Size(143, 24)
        Me.TbxTAX_ID.TabIndex = 46
        '
        'LabelControl27
        '
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl27.Appearance.Options.UseFont = True
        Me.LabelControl27.Appearance.Options.UseTextOptions = True
        Me.LabelControl27.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl27.Location = New System.Drawing.Point(326, 361)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(88, 16)
        Me.LabelControl27.TabIndex = 47
        Me.LabelControl27.Text = "ประเภทบุคคล :"
        '
        'LabelControl29
        '
        Me.LabelControl29.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl29.Appearance.Options.UseFont = True
        Me.LabelControl29.Appearance.Options.UseTextOptions = True
        Me.LabelControl29.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl29.Location = New System.Drawing.Point(16, 361)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(138, 16)
        Me.LabelControl29.TabIndex = 45
        Me.LabelControl29.Text = "เลขประจำตัวผู้เสียภาษี :"
        '
        'TbxVNAMEENG
        '
        Me.TbxVNAMEENG.EnterMoveNextControl = True
        Me.TbxVNAMEENG.Location = New System.Drawing.Point(161, 133)
        Me.TbxVNAMEENG.Name = "TbxVNAMEENG"
        Me.TbxVNAMEENG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxVNAMEENG.Properties.Appearance.Options.UseFont = True
        Me.TbxVNAMEENG.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxVNAMEENG.Size = New System.Drawing.Size(621, 24)
        Me.TbxVNAMEENG.TabIndex = 41
        '
        'LabelControl26
        '
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl26.Appearance.Options.UseFont = True
        Me.LabelControl26.Appearance.Options.UseTextOptions = True
        Me.LabelControl26.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl26.Location = New System.Drawing.Point(78, 137)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(76, 16)
        Me.LabelControl26.TabIndex = 40
        Me.LabelControl26.Text = "ชื่อเต็ม Eng :"
        '
        'RdoINOUT
        '
        Me.RdoINOUT.EditValue = "D"
        Me.RdoINOUT.Location = New System.Drawing.Point(367, 5)
        Me.RdoINOUT.Name = "RdoINOUT"
        Me.RdoINOUT.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("D", "ในประเทศ"), New DevExpress.XtraEditors.Controls.RadioGroupItem("I", "ต่างประเทศ")})
        Me.RdoINOUT.Size = New System.Drawing.Size(271, 34)
        Me.RdoINOUT.TabIndex = 3
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.Appearance.Options.UseTextOptions = True
        Me.LabelControl23.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl23.Location = New System.Drawing.Point(274, 14)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(87, 16)
        Me.LabelControl23.TabIndex = 2
        Me.LabelControl23.Text = "ประเภทผู้ขาย :"
        '
        'RdoVenderType
        '
        Me.RdoVenderType.EditValue = "G"
        Me.RdoVenderType.Location = New System.Drawing.Point(161, 317)
        Me.RdoVenderType.Name = "RdoVenderType"
        Me.RdoVenderType.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("G", "ทั่วไป"), New DevExpress.XtraEditors.Controls.RadioGroupItem("C", "กรมศุลกากร"), New DevExpress.XtraEditors.Controls.RadioGroupItem("P", "Purchase Coil")})
        Me.RdoVenderType.Size = New System.Drawing.Size(271, 34)
        Me.RdoVenderType.TabIndex = 39
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Appearance.Options.UseTextOptions = True
        Me.LabelControl22.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl22.Location = New System.Drawing.Point(67, 327)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(87, 16)
        Me.LabelControl22.TabIndex = 38
        Me.LabelControl22.Text = "ประเภทผู้ขาย :"
        '
        'TbxVFax
        '
        Me.TbxVFax.EnterMoveNextControl = True
        Me.TbxVFax.Location = New System.Drawing.Point(616, 229)
        Me.TbxVFax.Name = "TbxVFax"
        Me.TbxVFax.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxVFax.Properties.Appearance.Options.UseFont = True
        Me.TbxVFax.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxVFax.Size = New System.Drawing.Size(165, 24)
        Me.TbxVFax.TabIndex = 23
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Appearance.Options.UseTextOptions = True
        Me.LabelControl20.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl20.Location = New System.Drawing.Point(580, 234)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(30, 16)
        Me.LabelControl20.TabIndex = 22
        Me.LabelControl20.Text = "Fax :"
        '
        'TbxVCODE
        '
        Me.TbxVCODE.Location = New System.Drawing.Point(160, 11)
        Me.TbxVCODE.Name = "TbxVCODE"
        Me.TbxVCODE.Size = New System.Drawing.Size(97, 23)
        Me.TbxVCODE.TabIndex = 1
        '
        'ChkCASH_FLAG
        '
        Me.ChkCASH_FLAG.Location = New System.Drawing.Point(631, 293)
        Me.ChkCASH_FLAG.Name = "ChkCASH_FLAG"
        Me.ChkCASH_FLAG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkCASH_FLAG.Properties.Appearance.Options.UseFont = True
        Me.ChkCASH_FLAG.Properties.Caption = "ใช่"
        Me.ChkCASH_FLAG.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.ChkCASH_FLAG.Size = New System.Drawing.Size(92, 21)
        Me.ChkCASH_FLAG.TabIndex = 37
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Appearance.Options.UseTextOptions = True
        Me.LabelControl14.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl14.Location = New System.Drawing.Point(530, 294)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(92, 16)
        Me.LabelControl14.TabIndex = 36
        Me.LabelControl14.Text = "จ่ายเป็นเงินสด :"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseTextOptions = True
        Me.LabelControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl12.Location = New System.Drawing.Point(414, 293)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(12, 16)
        Me.LabelControl12.TabIndex = 35
        Me.LabelControl12.Text = "%"
        '
        'TbxVAT_PCT
        '
        Me.TbxVAT_PCT.EnterMoveNextControl = True
        Me.TbxVAT_PCT.Location = New System.Drawing.Point(367, 290)
        Me.TbxVAT_PCT.Name = "TbxVAT_PCT"
        Me.TbxVAT_PCT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxVAT_PCT.Properties.Appearance.Options.UseFont = True
        Me.TbxVAT_PCT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxVAT_PCT.Size = New System.Drawing.Size(41, 24)
        Me.TbxVAT_PCT.TabIndex = 34
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseTextOptions = True
        Me.LabelControl13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl13.Location = New System.Drawing.Point(308, 295)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(53, 16)
        Me.LabelControl13.TabIndex = 33
        Me.LabelControl13.Text = "% VAT :"
        '
        'ChkVAT_FLAG
        '
        Me.ChkVAT_FLAG.Location = New System.Drawing.Point(159, 289)
        Me.ChkVAT_FLAG.Name = "ChkVAT_FLAG"
        Me.ChkVAT_FLAG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkVAT_FLAG.Properties.Appearance.Options.UseFont = True
        Me.ChkVAT_FLAG.Properties.Caption = "ใช่"
        Me.ChkVAT_FLAG.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.ChkVAT_FLAG.Size = New System.Drawing.Size(92, 21)
        Me.ChkVAT_FLAG.TabIndex = 32
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseTextOptions = True
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl9.Location = New System.Drawing.Point(70, 291)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(84, 16)
        Me.LabelControl9.TabIndex = 31
        Me.LabelControl9.Text = "เข้า Vat หรือ :"
        '
        'ChkPAYEE_FLAG
        '
        Me.ChkPAYEE_FLAG.Location = New System.Drawing.Point(631, 266)
        Me.ChkPAYEE_FLAG.Name = "ChkPAYEE_FLAG"
        Me.ChkPAYEE_FLAG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkPAYEE_FLAG.Properties.Appearance.Options.UseFont = True
        Me.ChkPAYEE_FLAG.Properties.Caption = "ใช่"
        Me.ChkPAYEE_FLAG.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.ChkPAYEE_FLAG.Size = New System.Drawing.Size(92, 21)
        Me.ChkPAYEE_FLAG.TabIndex = 30
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseTextOptions = True
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl8.Location = New System.Drawing.Point(537, 268)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(85, 16)
        Me.LabelControl8.TabIndex = 29
        Me.LabelControl8.Text = "PAYEE FLAG :"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseTextOptions = True
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl7.Location = New System.Drawing.Point(414, 263)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(14, 16)
        Me.LabelControl7.TabIndex = 28
        Me.LabelControl7.Text = "วัน"
        '
        'TbxVPERSON
        '
        Me.TbxVPERSON.EnterMoveNextControl = True
        Me.TbxVPERSON.Location = New System.Drawing.Point(161, 259)
        Me.TbxVPERSON.Name = "TbxVPERSON"
        Me.TbxVPERSON.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxVPERSON.Properties.Appearance.Options.UseFont = True
        Me.TbxVPERSON.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxVPERSON.Size = New System.Drawing.Size(98, 24)
        Me.TbxVPERSON.TabIndex = 25
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseTextOptions = True
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl6.Location = New System.Drawing.Point(101, 263)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(53, 16)
        Me.LabelControl6.TabIndex = 24
        Me.LabelControl6.Text = "ผู้ติดต่อ :"
        '
        'TbxVPHONE
        '
        Me.TbxVPHONE.EnterMoveNextControl = True
        Me.TbxVPHONE.Location = New System.Drawing.Point(367, 229)
        Me.TbxVPHONE.Name = "TbxVPHONE"
        Me.TbxVPHONE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxVPHONE.Properties.Appearance.Options.UseFont = True
        Me.TbxVPHONE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxVPHONE.Size = New System.Drawing.Size(207, 24)
        Me.TbxVPHONE.TabIndex = 21
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseTextOptions = True
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl5.Location = New System.Drawing.Point(302, 233)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(59, 16)
        Me.LabelControl5.TabIndex = 20
        Me.LabelControl5.Text = "โทรศัพท์ :"
        '
        'TbxVADR2
        '
        Me.TbxVADR2.EnterMoveNextControl = True
        Me.TbxVADR2.Location = New System.Drawing.Point(161, 197)
        Me.TbxVADR2.Name = "TbxVADR2"
        Me.TbxVADR2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxVADR2.Properties.Appearance.Options.UseFont = True
        Me.TbxVADR2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxVADR2.Size = New System.Drawing.Size(621, 24)
        Me.TbxVADR2.TabIndex = 19
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.Location = New System.Drawing.Point(107, 201)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(47, 16)
        Me.LabelControl4.TabIndex = 18
        Me.LabelControl4.Text = "ที่อยู่ 2 :"
        '
        'TbxVNAME
        '
        Me.TbxVNAME.EnterMoveNextControl = True
        Me.TbxVNAME.Location = New System.Drawing.Point(161, 103)
        Me.TbxVNAME.Name = "TbxVNAME"
        Me.TbxVNAME.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxVNAME.Properties.Appearance.Options.UseFont = True
        Me.TbxVNAME.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxVNAME.Size = New System.Drawing.Size(621, 24)
        Me.TbxVNAME.TabIndex = 15
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.Location = New System.Drawing.Point(105, 107)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(49, 16)
        Me.LabelControl3.TabIndex = 14
        Me.LabelControl3.Text = "ชื่อเต็ม :"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.Location = New System.Drawing.Point(446, 48)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(96, 16)
        Me.LabelControl1.TabIndex = 8
        Me.LabelControl1.Text = "เป็นชื่อชั่วคราว :"
        '
        'TbxVCREDIT
        '
        Me.TbxVCREDIT.EnterMoveNextControl = True
        Me.TbxVCREDIT.Location = New System.Drawing.Point(367, 260)
        Me.TbxVCREDIT.Name = "TbxVCREDIT"
        Me.TbxVCREDIT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxVCREDIT.Properties.Appearance.Options.UseFont = True
        Me.TbxVCREDIT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxVCREDIT.Size = New System.Drawing.Size(41, 24)
        Me.TbxVCREDIT.TabIndex = 27
        '
        'LabelControl28
        '
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl28.Appearance.Options.UseFont = True
        Me.LabelControl28.Appearance.Options.UseTextOptions = True
        Me.LabelControl28.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl28.Location = New System.Drawing.Point(314, 265)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(47, 16)
        Me.LabelControl28.TabIndex = 26
        Me.LabelControl28.Text = "เครดิต :"
        '
        'TbxVZIP
        '
        Me.TbxVZIP.EnterMoveNextControl = True
        Me.TbxVZIP.Location = New System.Drawing.Point(161, 229)
        Me.TbxVZIP.Name = "TbxVZIP"
        Me.TbxVZIP.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxVZIP.Properties.Appearance.Options.UseFont = True
        Me.TbxVZIP.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxVZIP.Size = New System.Drawing.Size(98, 24)
        Me.TbxVZIP.TabIndex = 21
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Appearance.Options.UseTextOptions = True
        Me.LabelControl16.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl16.Location = New System.Drawing.Point(67, 233)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(87, 16)
        Me.LabelControl16.TabIndex = 20
        Me.LabelControl16.Text = "รหัสไปรษณีย์ :"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseTextOptions = True
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl10.Location = New System.Drawing.Point(285, 44)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(76, 16)
        Me.LabelControl10.TabIndex = 6
        Me.LabelControl10.Text = "Bank Code :"
        '
        'TbxBANK_CODE
        '
        Me.TbxBANK_CODE.EnterMoveNextControl = True
        Me.TbxBANK_CODE.Location = New System.Drawing.Point(367, 40)
        Me.TbxBANK_CODE.Name = "TbxBANK_CODE"
        Me.TbxBANK_CODE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxBANK_CODE.Properties.Appearance.Options.UseFont = True
        Me.TbxBANK_CODE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxBANK_CODE.Size = New System.Drawing.Size(41, 24)
        Me.TbxBANK_CODE.TabIndex = 7
        '
        'ChkTEMP_NAME_FLAG
        '
        Me.ChkTEMP_NAME_FLAG.Location = New System.Drawing.Point(547, 46)
        Me.ChkTEMP_NAME_FLAG.Name = "ChkTEMP_NAME_FLAG"
        Me.ChkTEMP_NAME_FLAG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkTEMP_NAME_FLAG.Properties.Appearance.Options.UseFont = True
        Me.ChkTEMP_NAME_FLAG.Properties.Caption = "ใช่"
        Me.ChkTEMP_NAME_FLAG.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.ChkTEMP_NAME_FLAG.Size = New System.Drawing.Size(92, 21)
        Me.ChkTEMP_NAME_FLAG.TabIndex = 9
        '
        'TbxGROUP_PCODE
        '
        Me.TbxGROUP_PCODE.EnterMoveNextControl = True
        Me.TbxGROUP_PCODE.Location = New System.Drawing.Point(567, 72)
        Me.TbxGROUP_PCODE.Name = "TbxGROUP_PCODE"
        Me.TbxGROUP_PCODE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxGROUP_PCODE.Properties.Appearance.Options.UseFont = True
        Me.TbxGROUP_PCODE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxGROUP_PCODE.Size = New System.Drawing.Size(96, 24)
        Me.TbxGROUP_PCODE.TabIndex = 13
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl25.Appearance.Options.UseFont = True
        Me.LabelControl25.Appearance.Options.UseTextOptions = True
        Me.LabelControl25.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl25.Location = New System.Drawing.Point(493, 76)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(68, 16)
        Me.LabelControl25.TabIndex = 12
        Me.LabelControl25.Text = "กลุ่มสินค้า :"
        '
        'TbxVABV
        '
        Me.TbxVABV.EnterMoveNextControl = True
        Me.TbxVABV.Location = New System.Drawing.Point(161, 73)
        Me.TbxVABV.Name = "TbxVABV"
        Me.TbxVABV.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxVABV.Properties.Appearance.Options.UseFont = True
        Me.TbxVABV.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxVABV.Size = New System.Drawing.Size(304, 24)
        Me.TbxVABV.TabIndex = 11
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl24.Appearance.Options.UseFont = True
        Me.LabelControl24.Appearance.Options.UseTextOptions = True
        Me.LabelControl24.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl24.Location = New System.Drawing.Point(110, 76)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(44, 16)
        Me.LabelControl24.TabIndex = 10
        Me.LabelControl24.Text = "ชื่อย่อ :"
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Appearance.Options.UseTextOptions = True
        Me.LabelControl21.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl21.Location = New System.Drawing.Point(87, 15)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(67, 16)
        Me.LabelControl21.TabIndex = 0
        Me.LabelControl21.Text = "รหัสผู้ขาย :"
        '
        'TbxVADR1
        '
        Me.TbxVADR1.EnterMoveNextControl = True
        Me.TbxVADR1.Location = New System.Drawing.Point(161, 167)
        Me.TbxVADR1.Name = "TbxVADR1"
        Me.TbxVADR1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxVADR1.Properties.Appearance.Options.UseFont = True
        Me.TbxVADR1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxVADR1.Size = New System.Drawing.Size(621, 24)
        Me.TbxVADR1.TabIndex = 17
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseTextOptions = True
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl11.Location = New System.Drawing.Point(107, 171)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(47, 16)
        Me.LabelControl11.TabIndex = 16
        Me.LabelControl11.Text = "ที่อยู่ 1 :"
        '
        'TbxACODE
        '
        Me.TbxACODE.EnterMoveNextControl = True
        Me.TbxACODE.Location = New System.Drawing.Point(161, 40)
        Me.TbxACODE.Name = "TbxACODE"
        Me.TbxACODE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxACODE.Properties.Appearance.Options.UseFont = True
        Me.TbxACODE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxACODE.Size = New System.Drawing.Size(96, 24)
        Me.TbxACODE.TabIndex = 5
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.Location = New System.Drawing.Point(90, 44)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(64, 16)
        Me.LabelControl2.TabIndex = 4
        Me.LabelControl2.Text = "รหัสบัญชี :"
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.header_bg
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.lblScreenName)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(828, 70)
        Me.Panel1.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = My.Resources.Resources.header_logo
        Me.PictureBox1.Location = New System.Drawing.Point(758, 0)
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
        Me.lblScreenName.Size = New System.Drawing.Size(241, 41)
        Me.lblScreenName.TabIndex = 0
        Me.lblScreenName.Text = "PSF02  แฟ้มอ้างอิงผู้ขาย"
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.LabelControl15)
        Me.GroupControl1.Controls.Add(Me.tbxCANCEL_DATE)
        Me.GroupControl1.Controls.Add(Me.LabelControl17)
        Me.GroupControl1.Controls.Add(Me.tbxUPDATE_DATE)
        Me.GroupControl1.Controls.Add(Me.LabelControl18)
        Me.GroupControl1.Controls.Add(Me.tbxUSER_ID)
        Me.GroupControl1.Controls.Add(Me.LabelControl19)
        Me.GroupControl1.Controls.Add(Me.chkCANCEL_FLAG)
        Me.GroupControl1.Location = New System.Drawing.Point(113, 501)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(489, 64)
        Me.GroupControl1.TabIndex = 2
        Me.GroupControl1.Text = "GroupControl1"
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Appearance.Options.UseTextOptions = True
        Me.LabelControl15.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl15.Location = New System.Drawing.Point(23, 9)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(51, 16)
        Me.LabelControl15.TabIndex = 22
        Me.LabelControl15.Text = "Cancel :"
        '
        'tbxCANCEL_DATE
        '
        Me.tbxCANCEL_DATE.Enabled = False
        Me.tbxCANCEL_DATE.EnterMoveNextControl = True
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
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Appearance.Options.UseTextOptions = True
        Me.LabelControl17.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl17.Location = New System.Drawing.Point(248, 11)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(85, 16)
        Me.LabelControl17.TabIndex = 21
        Me.LabelControl17.Text = "Cancel date :"
        '
        'tbxUPDATE_DATE
        '
        Me.tbxUPDATE_DATE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbxUPDATE_DATE.Enabled = False
        Me.tbxUPDATE_DATE.EnterMoveNextControl = True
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
        Me.tbxUPDATE_DATE.Size = New System.Drawing.Size(145, 24)
        Me.tbxUPDATE_DATE.TabIndex = 3
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Appearance.Options.UseTextOptions = True
        Me.LabelControl18.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl18.Location = New System.Drawing.Point(252, 39)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(81, 16)
        Me.LabelControl18.TabIndex = 15
        Me.LabelControl18.Text = "Updated at :"
        '
        'tbxUSER_ID
        '
        Me.tbxUSER_ID.Enabled = False
        Me.tbxUSER_ID.EnterMoveNextControl = True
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
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Appearance.Options.UseTextOptions = True
        Me.LabelControl19.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl19.Location = New System.Drawing.Point(18, 37)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(56, 16)
        Me.LabelControl19.TabIndex = 13
        Me.LabelControl19.Text = "User ID :"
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
        'btnSAVE
        '
        Me.btnSAVE.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSAVE.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnSAVE.Appearance.Options.UseFont = True
        Me.btnSAVE.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnSAVE.Image = My.Resources.Resources.diskette_32_Green
        Me.btnSAVE.Location = New System.Drawing.Point(614, 523)
        Me.btnSAVE.Name = "btnSAVE"
        Me.btnSAVE.Size = New System.Drawing.Size(101, 42)
        Me.btnSAVE.TabIndex = 3
        Me.btnSAVE.Text = "Save"
        '
        'btnCANCEL
        '
        Me.btnCANCEL.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCANCEL.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnCANCEL.Appearance.Options.UseFont = True
        Me.btnCANCEL.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnCANCEL.Image = My.Resources.Resources.Critical32
        Me.btnCANCEL.Location = New System.Drawing.Point(12, 523)
        Me.btnCANCEL.Name = "btnCANCEL"
        Me.btnCANCEL.Size = New System.Drawing.Size(93, 42)
        Me.btnCANCEL.TabIndex = 5
        Me.btnCANCEL.Text = "Cancel"
        '
        'btnCLEAR
        '
        Me.btnCLEAR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCLEAR.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnCLEAR.Appearance.Options.UseFont = True
        Me.btnCLEAR.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnCLEAR.Image = My.Resources.Resources.refresh_32
        Me.btnCLEAR.Location = New System.Drawing.Point(723, 523)
        Me.btnCLEAR.Name = "btnCLEAR"
        Me.btnCLEAR.Size = New System.Drawing.Size(93, 42)
        Me.btnCLEAR.TabIndex = 4
        Me.btnCLEAR.Text = "Clear"
        '
        'TbxBranchID
        '
        Me.TbxBranchID.EnterMoveNextControl = True
        Me.TbxBranchID.Location = New System.Drawing.Point(161, 384)
        Me.TbxBranchID.Name = "TbxBranchID"
        Me.TbxBranchID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxBranchID.Properties.Appearance.Options.UseFont = True
        Me.TbxBranchID.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxBranchID.Properties.MaxLength = 13
        Me.TbxBranchID.Size = New System.Drawing.Size(143, 24)
        Me.TbxBranchID.TabIndex = 50
        '
        'LabelControl30
        '
        Me.LabelControl30.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl30.Appearance.Options.UseFont = True
        Me.LabelControl30.Appearance.Options.UseTextOptions = True
        Me.LabelControl30.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl30.Location = New System.Drawing.Point(91, 389)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(64, 16)
        Me.LabelControl30.TabIndex = 49
        Me.LabelControl30.Text = "รหัสสาขา :"
        '
        'PSF02
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(828, 568)
        Me.Controls.Add(Me.btnSAVE)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.btnCANCEL)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.btnCLEAR)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "PSF02"
        Me.Text = "PSF02"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.Rdo_PERSON_TYPE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTAX_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVNAMEENG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RdoINOUT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RdoVenderType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVFax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkCASH_FLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVAT_PCT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkVAT_FLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkPAYEE_FLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVPERSON.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVPHONE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVADR2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVNAME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVCREDIT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVZIP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBANK_CODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkTEMP_NAME_FLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxGROUP_PCODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVABV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVADR1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxACODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.tbxCANCEL_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxUPDATE_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxUSER_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCANCEL_FLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBranchID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxVCREDIT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl28 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxVZIP As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxBANK_CODE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ChkTEMP_NAME_FLAG As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents TbxGROUP_PCODE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxVABV As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxVADR1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxACODE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblScreenName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxVADR2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxVNAME As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxVPERSON As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxVPHONE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ChkVAT_FLAG As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ChkPAYEE_FLAG As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ChkCASH_FLAG As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxVAT_PCT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tbxCANCEL_DATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tbxUPDATE_DATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tbxUSER_ID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkCANCEL_FLAG As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnSAVE As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCANCEL As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCLEAR As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TbxVCODE As EVREREX.textboxSearchPFRF
    Friend WithEvents TbxVFax As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RdoVenderType As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxVNAMEENG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl26 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RdoINOUT As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Rdo_PERSON_TYPE As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents TbxTAX_ID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl29 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxBranchID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl30 As DevExpress.XtraEditors.LabelControl
End Class
