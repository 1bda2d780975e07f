<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PSD02
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.TbxINV_YEAR = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.TbxINV_MONTH = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.TbxVAT_REFNO = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.ChkSTORE_FLAG = New DevExpress.XtraEditors.CheckEdit
        Me.ChkCASH_FLAG = New DevExpress.XtraEditors.CheckEdit
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.TbxVAT_PCT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.ChkVAT_FLAG = New DevExpress.XtraEditors.CheckEdit
        Me.TbxVCODE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl
        Me.TbxDO_NO = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl
        Me.TbxPAY_DATE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl
        Me.TbxINV_DATE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.TbxPS_DATE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl
        Me.TbxACTYPE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl
        Me.TbxREM = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl
        Me.TbxYEAR = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl
        Me.TbxMONTH = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl
        Me.ChkSERVICE_FLAG = New DevExpress.XtraEditors.CheckEdit
        Me.ChkREPORT_FLAG = New DevExpress.XtraEditors.CheckEdit
        Me.ChkREFUND_FLAG = New DevExpress.XtraEditors.CheckEdit
        Me.TbxVAT_AMT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl
        Me.TbxPS_AMT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.TbxPS_CODE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.TbxDUE_DATE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lblScreenName = New DevExpress.XtraEditors.LabelControl
        Me.btnCLEAR = New DevExpress.XtraEditors.SimpleButton
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.tbxUPDATE_DATE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl34 = New DevExpress.XtraEditors.LabelControl
        Me.tbxUSER_ID = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl35 = New DevExpress.XtraEditors.LabelControl
        Me.TbxPS_NO = New EVREREX.textboxSearchPFRF
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.TbxINV_YEAR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxINV_MONTH.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVAT_REFNO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkSTORE_FLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkCASH_FLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVAT_PCT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkVAT_FLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVCODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDO_NO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPAY_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxINV_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPS_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxACTYPE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxREM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxYEAR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMONTH.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkSERVICE_FLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkREPORT_FLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkREFUND_FLAG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVAT_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPS_AMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPS_CODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDUE_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.tbxUPDATE_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxUSER_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.LabelControl10)
        Me.PanelControl1.Controls.Add(Me.TbxPS_NO)
        Me.PanelControl1.Controls.Add(Me.TbxINV_YEAR)
        Me.PanelControl1.Controls.Add(Me.LabelControl8)
        Me.PanelControl1.Controls.Add(Me.TbxINV_MONTH)
        Me.PanelControl1.Controls.Add(Me.LabelControl9)
        Me.PanelControl1.Controls.Add(Me.TbxVAT_REFNO)
        Me.PanelControl1.Controls.Add(Me.LabelControl7)
        Me.PanelControl1.Controls.Add(Me.ChkSTORE_FLAG)
        Me.PanelControl1.Controls.Add(Me.ChkCASH_FLAG)
        Me.PanelControl1.Controls.Add(Me.LabelControl6)
        Me.PanelControl1.Controls.Add(Me.TbxVAT_PCT)
        Me.PanelControl1.Controls.Add(Me.LabelControl5)
        Me.PanelControl1.Controls.Add(Me.ChkVAT_FLAG)
        Me.PanelControl1.Controls.Add(Me.TbxVCODE)
        Me.PanelControl1.Controls.Add(Me.LabelControl25)
        Me.PanelControl1.Controls.Add(Me.TbxDO_NO)
        Me.PanelControl1.Controls.Add(Me.LabelControl24)
        Me.PanelControl1.Controls.Add(Me.TbxPAY_DATE)
        Me.PanelControl1.Controls.Add(Me.LabelControl23)
        Me.PanelControl1.Controls.Add(Me.TbxINV_DATE)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.TbxPS_DATE)
        Me.PanelControl1.Controls.Add(Me.LabelControl22)
        Me.PanelControl1.Controls.Add(Me.TbxACTYPE)
        Me.PanelControl1.Controls.Add(Me.LabelControl21)
        Me.PanelControl1.Controls.Add(Me.TbxREM)
        Me.PanelControl1.Controls.Add(Me.LabelControl20)
        Me.PanelControl1.Controls.Add(Me.TbxYEAR)
        Me.PanelControl1.Controls.Add(Me.LabelControl19)
        Me.PanelControl1.Controls.Add(Me.TbxMONTH)
        Me.PanelControl1.Controls.Add(Me.LabelControl18)
        Me.PanelControl1.Controls.Add(Me.ChkSERVICE_FLAG)
        Me.PanelControl1.Controls.Add(Me.ChkREPORT_FLAG)
        Me.PanelControl1.Controls.Add(Me.ChkREFUND_FLAG)
        Me.PanelControl1.Controls.Add(Me.TbxVAT_AMT)
        Me.PanelControl1.Controls.Add(Me.LabelControl13)
        Me.PanelControl1.Controls.Add(Me.TbxPS_AMT)
        Me.PanelControl1.Controls.Add(Me.LabelControl12)
        Me.PanelControl1.Controls.Add(Me.TbxPS_CODE)
        Me.PanelControl1.Controls.Add(Me.LabelControl11)
        Me.PanelControl1.Controls.Add(Me.TbxDUE_DATE)
        Me.PanelControl1.Controls.Add(Me.LabelControl4)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Location = New System.Drawing.Point(16, 76)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(806, 460)
        Me.PanelControl1.TabIndex = 1
        Me.PanelControl1.Text = "PanelControl1"
        '
        'TbxINV_YEAR
        '
        Me.TbxINV_YEAR.Location = New System.Drawing.Point(276, 420)
        Me.TbxINV_YEAR.Name = "TbxINV_YEAR"
        Me.TbxINV_YEAR.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxINV_YEAR.Properties.Appearance.Options.UseFont = True
        Me.TbxINV_YEAR.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxINV_YEAR.Size = New System.Drawing.Size(76, 24)
        Me.TbxINV_YEAR.TabIndex = 22
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseTextOptions = True
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl8.Location = New System.Drawing.Point(198, 424)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl8.TabIndex = 83
        Me.LabelControl8.Text = "INV-YEAR :"
        '
        'TbxINV_MONTH
        '
        Me.TbxINV_MONTH.Location = New System.Drawing.Point(123, 420)
        Me.TbxINV_MONTH.Name = "TbxINV_MONTH"
        Me.TbxINV_MONTH.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxINV_MONTH.Properties.Appearance.Options.UseFont = True
        Me.TbxINV_MONTH.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxINV_MONTH.Size = New System.Drawing.Size(41, 24)
        Me.TbxINV_MONTH.TabIndex = 21
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseTextOptions = True
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl9.Location = New System.Drawing.Point(36, 424)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(81, 16)
        Me.LabelControl9.TabIndex = 81
        Me.LabelControl9.Text = "INV-MONTH :"
        '
        'TbxVAT_REFNO
        '
        Me.TbxVAT_REFNO.Location = New System.Drawing.Point(123, 360)
        Me.TbxVAT_REFNO.Name = "TbxVAT_REFNO"
        Me.TbxVAT_REFNO.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxVAT_REFNO.Properties.Appearance.Options.UseFont = True
        Me.TbxVAT_REFNO.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxVAT_REFNO.Size = New System.Drawing.Size(130, 24)
        Me.TbxVAT_REFNO.TabIndex = 19
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseTextOptions = True
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl7.Location = New System.Drawing.Point(33, 364)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(84, 16)
        Me.LabelControl7.TabIndex = 79
        Me.LabelControl7.Text = "VAT-REF NO :"
        '
        'ChkSTORE_FLAG
        '
        Me.ChkSTORE_FLAG.Location = New System.Drawing.Point(120, 189)
        Me.ChkSTORE_FLAG.Name = "ChkSTORE_FLAG"
        Me.ChkSTORE_FLAG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkSTORE_FLAG.Properties.Appearance.Options.UseFont = True
        Me.ChkSTORE_FLAG.Properties.Caption = "Store Flag"
        Me.ChkSTORE_FLAG.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.ChkSTORE_FLAG.Size = New System.Drawing.Size(96, 21)
        Me.ChkSTORE_FLAG.TabIndex = 10
        '
        'ChkCASH_FLAG
        '
        Me.ChkCASH_FLAG.Location = New System.Drawing.Point(120, 216)
        Me.ChkCASH_FLAG.Name = "ChkCASH_FLAG"
        Me.ChkCASH_FLAG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkCASH_FLAG.Properties.Appearance.Options.UseFont = True
        Me.ChkCASH_FLAG.Properties.Caption = "Cash Flag"
        Me.ChkCASH_FLAG.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.ChkCASH_FLAG.Size = New System.Drawing.Size(96, 21)
        Me.ChkCASH_FLAG.TabIndex = 11
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseTextOptions = True
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl6.Location = New System.Drawing.Point(393, 165)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(14, 16)
        Me.LabelControl6.TabIndex = 76
        Me.LabelControl6.Text = "%"
        '
        'TbxVAT_PCT
        '
        Me.TbxVAT_PCT.Location = New System.Drawing.Point(328, 161)
        Me.TbxVAT_PCT.Name = "TbxVAT_PCT"
        Me.TbxVAT_PCT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxVAT_PCT.Properties.Appearance.Options.UseFont = True
        Me.TbxVAT_PCT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxVAT_PCT.Size = New System.Drawing.Size(59, 24)
        Me.TbxVAT_PCT.TabIndex = 9
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseTextOptions = True
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl5.Location = New System.Drawing.Point(260, 165)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(62, 16)
        Me.LabelControl5.TabIndex = 74
        Me.LabelControl5.Text = "VAT PCT :"
        '
        'ChkVAT_FLAG
        '
        Me.ChkVAT_FLAG.Location = New System.Drawing.Point(120, 162)
        Me.ChkVAT_FLAG.Name = "ChkVAT_FLAG"
        Me.ChkVAT_FLAG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkVAT_FLAG.Properties.Appearance.Options.UseFont = True
        Me.ChkVAT_FLAG.Properties.Caption = "Vat Flag"
        Me.ChkVAT_FLAG.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.ChkVAT_FLAG.Size = New System.Drawing.Size(92, 21)
        Me.ChkVAT_FLAG.TabIndex = 8
        '
        'TbxVCODE
        '
        Me.TbxVCODE.Location = New System.Drawing.Point(328, 131)
        Me.TbxVCODE.Name = "TbxVCODE"
        Me.TbxVCODE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxVCODE.Properties.Appearance.Options.UseFont = True
        Me.TbxVCODE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxVCODE.Size = New System.Drawing.Size(96, 24)
        Me.TbxVCODE.TabIndex = 7
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl25.Appearance.Options.UseFont = True
        Me.LabelControl25.Appearance.Options.UseTextOptions = True
        Me.LabelControl25.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl25.Location = New System.Drawing.Point(271, 135)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(51, 16)
        Me.LabelControl25.TabIndex = 71
        Me.LabelControl25.Text = "VCODE :"
        '
        'TbxDO_NO
        '
        Me.TbxDO_NO.Location = New System.Drawing.Point(122, 131)
        Me.TbxDO_NO.Name = "TbxDO_NO"
        Me.TbxDO_NO.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxDO_NO.Properties.Appearance.Options.UseFont = True
        Me.TbxDO_NO.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxDO_NO.Size = New System.Drawing.Size(96, 24)
        Me.TbxDO_NO.TabIndex = 6
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl24.Appearance.Options.UseFont = True
        Me.LabelControl24.Appearance.Options.UseTextOptions = True
        Me.LabelControl24.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl24.Location = New System.Drawing.Point(68, 135)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(48, 16)
        Me.LabelControl24.TabIndex = 69
        Me.LabelControl24.Text = "DO NO :"
        '
        'TbxPAY_DATE
        '
        Me.TbxPAY_DATE.Location = New System.Drawing.Point(328, 101)
        Me.TbxPAY_DATE.Name = "TbxPAY_DATE"
        Me.TbxPAY_DATE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxPAY_DATE.Properties.Appearance.Options.UseFont = True
        Me.TbxPAY_DATE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxPAY_DATE.Size = New System.Drawing.Size(96, 24)
        Me.TbxPAY_DATE.TabIndex = 5
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.Appearance.Options.UseTextOptions = True
        Me.LabelControl23.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl23.Location = New System.Drawing.Point(249, 105)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(73, 16)
        Me.LabelControl23.TabIndex = 67
        Me.LabelControl23.Text = "PAY DATE :"
        '
        'TbxINV_DATE
        '
        Me.TbxINV_DATE.Location = New System.Drawing.Point(122, 101)
        Me.TbxINV_DATE.Name = "TbxINV_DATE"
        Me.TbxINV_DATE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxINV_DATE.Properties.Appearance.Options.UseFont = True
        Me.TbxINV_DATE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxINV_DATE.Size = New System.Drawing.Size(96, 24)
        Me.TbxINV_DATE.TabIndex = 4
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.Location = New System.Drawing.Point(48, 105)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(68, 16)
        Me.LabelControl1.TabIndex = 65
        Me.LabelControl1.Text = "INV DATE :"
        '
        'TbxPS_DATE
        '
        Me.TbxPS_DATE.Location = New System.Drawing.Point(328, 71)
        Me.TbxPS_DATE.Name = "TbxPS_DATE"
        Me.TbxPS_DATE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxPS_DATE.Properties.Appearance.Options.UseFont = True
        Me.TbxPS_DATE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxPS_DATE.Size = New System.Drawing.Size(96, 24)
        Me.TbxPS_DATE.TabIndex = 2
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl22.Appearance.ForeColor = System.Drawing.Color.DarkRed
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Appearance.Options.UseForeColor = True
        Me.LabelControl22.Appearance.Options.UseTextOptions = True
        Me.LabelControl22.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl22.Location = New System.Drawing.Point(170, 18)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(299, 16)
        Me.LabelControl22.TabIndex = 63
        Me.LabelControl22.Text = "(0=INV,1=ลดหนี้,3=เพิ่มหนี้,5=ปรับปรุง,8=ชำระ)"
        '
        'TbxACTYPE
        '
        Me.TbxACTYPE.EnterMoveNextControl = True
        Me.TbxACTYPE.Location = New System.Drawing.Point(121, 14)
        Me.TbxACTYPE.Name = "TbxACTYPE"
        Me.TbxACTYPE.Properties.Appearance.BackColor = System.Drawing.Color.Honeydew
        Me.TbxACTYPE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxACTYPE.Properties.Appearance.Options.UseBackColor = True
        Me.TbxACTYPE.Properties.Appearance.Options.UseFont = True
        Me.TbxACTYPE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxACTYPE.Properties.Mask.EditMask = "0|1|3|5|8"
        Me.TbxACTYPE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxACTYPE.Size = New System.Drawing.Size(41, 24)
        Me.TbxACTYPE.TabIndex = 0
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Appearance.Options.UseTextOptions = True
        Me.LabelControl21.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl21.Location = New System.Drawing.Point(57, 19)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(58, 16)
        Me.LabelControl21.TabIndex = 61
        Me.LabelControl21.Text = "ACTYPE :"
        '
        'TbxREM
        '
        Me.TbxREM.Location = New System.Drawing.Point(123, 390)
        Me.TbxREM.Name = "TbxREM"
        Me.TbxREM.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxREM.Properties.Appearance.Options.UseFont = True
        Me.TbxREM.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxREM.Size = New System.Drawing.Size(385, 24)
        Me.TbxREM.TabIndex = 20
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Appearance.Options.UseTextOptions = True
        Me.LabelControl20.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl20.Location = New System.Drawing.Point(54, 394)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(63, 16)
        Me.LabelControl20.TabIndex = 59
        Me.LabelControl20.Text = "REMARK :"
        '
        'TbxYEAR
        '
        Me.TbxYEAR.Location = New System.Drawing.Point(122, 303)
        Me.TbxYEAR.Name = "TbxYEAR"
        Me.TbxYEAR.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxYEAR.Properties.Appearance.Options.UseFont = True
        Me.TbxYEAR.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxYEAR.Size = New System.Drawing.Size(76, 24)
        Me.TbxYEAR.TabIndex = 16
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Appearance.Options.UseTextOptions = True
        Me.LabelControl19.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl19.Location = New System.Drawing.Point(72, 307)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(44, 16)
        Me.LabelControl19.TabIndex = 57
        Me.LabelControl19.Text = "YEAR :"
        '
        'TbxMONTH
        '
        Me.TbxMONTH.Location = New System.Drawing.Point(122, 273)
        Me.TbxMONTH.Name = "TbxMONTH"
        Me.TbxMONTH.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxMONTH.Properties.Appearance.Options.UseFont = True
        Me.TbxMONTH.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxMONTH.Size = New System.Drawing.Size(41, 24)
        Me.TbxMONTH.TabIndex = 15
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Appearance.Options.UseTextOptions = True
        Me.LabelControl18.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl18.Location = New System.Drawing.Point(63, 277)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(53, 16)
        Me.LabelControl18.TabIndex = 55
        Me.LabelControl18.Text = "MONTH :"
        '
        'ChkSERVICE_FLAG
        '
        Me.ChkSERVICE_FLAG.Location = New System.Drawing.Point(392, 420)
        Me.ChkSERVICE_FLAG.Name = "ChkSERVICE_FLAG"
        Me.ChkSERVICE_FLAG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkSERVICE_FLAG.Properties.Appearance.Options.UseFont = True
        Me.ChkSERVICE_FLAG.Properties.Caption = "Service Flag"
        Me.ChkSERVICE_FLAG.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.ChkSERVICE_FLAG.Size = New System.Drawing.Size(116, 21)
        Me.ChkSERVICE_FLAG.TabIndex = 23
        '
        'ChkREPORT_FLAG
        '
        Me.ChkREPORT_FLAG.Location = New System.Drawing.Point(258, 333)
        Me.ChkREPORT_FLAG.Name = "ChkREPORT_FLAG"
        Me.ChkREPORT_FLAG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkREPORT_FLAG.Properties.Appearance.Options.UseFont = True
        Me.ChkREPORT_FLAG.Properties.Caption = "Report Flag"
        Me.ChkREPORT_FLAG.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.ChkREPORT_FLAG.Size = New System.Drawing.Size(100, 21)
        Me.ChkREPORT_FLAG.TabIndex = 18
        '
        'ChkREFUND_FLAG
        '
        Me.ChkREFUND_FLAG.Location = New System.Drawing.Point(120, 333)
        Me.ChkREFUND_FLAG.Name = "ChkREFUND_FLAG"
        Me.ChkREFUND_FLAG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkREFUND_FLAG.Properties.Appearance.Options.UseFont = True
        Me.ChkREFUND_FLAG.Properties.Caption = "Refund Flag"
        Me.ChkREFUND_FLAG.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.ChkREFUND_FLAG.Size = New System.Drawing.Size(109, 21)
        Me.ChkREFUND_FLAG.TabIndex = 17
        '
        'TbxVAT_AMT
        '
        Me.TbxVAT_AMT.Location = New System.Drawing.Point(602, 243)
        Me.TbxVAT_AMT.Name = "TbxVAT_AMT"
        Me.TbxVAT_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxVAT_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxVAT_AMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxVAT_AMT.Size = New System.Drawing.Size(130, 24)
        Me.TbxVAT_AMT.TabIndex = 14
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseTextOptions = True
        Me.LabelControl13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl13.Location = New System.Drawing.Point(527, 247)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(69, 16)
        Me.LabelControl13.TabIndex = 42
        Me.LabelControl13.Text = "VAT-AMT :"
        '
        'TbxPS_AMT
        '
        Me.TbxPS_AMT.Location = New System.Drawing.Point(328, 243)
        Me.TbxPS_AMT.Name = "TbxPS_AMT"
        Me.TbxPS_AMT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxPS_AMT.Properties.Appearance.Options.UseFont = True
        Me.TbxPS_AMT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxPS_AMT.Size = New System.Drawing.Size(148, 24)
        Me.TbxPS_AMT.TabIndex = 13
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseTextOptions = True
        Me.LabelControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl12.Location = New System.Drawing.Point(263, 247)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(59, 16)
        Me.LabelControl12.TabIndex = 40
        Me.LabelControl12.Text = "PS-AMT :"
        '
        'TbxPS_CODE
        '
        Me.TbxPS_CODE.Location = New System.Drawing.Point(122, 243)
        Me.TbxPS_CODE.Name = "TbxPS_CODE"
        Me.TbxPS_CODE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxPS_CODE.Properties.Appearance.Options.UseFont = True
        Me.TbxPS_CODE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxPS_CODE.Size = New System.Drawing.Size(96, 24)
        Me.TbxPS_CODE.TabIndex = 12
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseTextOptions = True
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl11.Location = New System.Drawing.Point(51, 247)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(64, 16)
        Me.LabelControl11.TabIndex = 37
        Me.LabelControl11.Text = "PS-CODE :"
        '
        'TbxDUE_DATE
        '
        Me.TbxDUE_DATE.Location = New System.Drawing.Point(539, 71)
        Me.TbxDUE_DATE.Name = "TbxDUE_DATE"
        Me.TbxDUE_DATE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxDUE_DATE.Properties.Appearance.Options.UseFont = True
        Me.TbxDUE_DATE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TbxDUE_DATE.Size = New System.Drawing.Size(96, 24)
        Me.TbxDUE_DATE.TabIndex = 3
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.Location = New System.Drawing.Point(463, 74)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(70, 16)
        Me.LabelControl4.TabIndex = 23
        Me.LabelControl4.Text = "DUE DATE :"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.Location = New System.Drawing.Point(260, 74)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(62, 16)
        Me.LabelControl3.TabIndex = 21
        Me.LabelControl3.Text = "PS DATE :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.Location = New System.Drawing.Point(69, 75)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(46, 16)
        Me.LabelControl2.TabIndex = 19
        Me.LabelControl2.Text = "PS NO :"
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.header_bg
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.lblScreenName)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(834, 70)
        Me.Panel1.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = My.Resources.Resources.header_logo
        Me.PictureBox1.Location = New System.Drawing.Point(764, 0)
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
        Me.lblScreenName.Size = New System.Drawing.Size(250, 41)
        Me.lblScreenName.TabIndex = 0
        Me.lblScreenName.Text = "PSD02 แฟ้มซื้อ(HEADER)"
        '
        'btnCLEAR
        '
        Me.btnCLEAR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCLEAR.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnCLEAR.Appearance.Options.UseFont = True
        Me.btnCLEAR.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnCLEAR.Image = My.Resources.Resources.refresh_32
        Me.btnCLEAR.Location = New System.Drawing.Point(706, 542)
        Me.btnCLEAR.Name = "btnCLEAR"
        Me.btnCLEAR.Size = New System.Drawing.Size(116, 42)
        Me.btnCLEAR.TabIndex = 2
        Me.btnCLEAR.Text = "Clear"
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.tbxUPDATE_DATE)
        Me.GroupControl2.Controls.Add(Me.LabelControl34)
        Me.GroupControl2.Controls.Add(Me.tbxUSER_ID)
        Me.GroupControl2.Controls.Add(Me.LabelControl35)
        Me.GroupControl2.Location = New System.Drawing.Point(16, 542)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.ShowCaption = False
        Me.GroupControl2.Size = New System.Drawing.Size(511, 42)
        Me.GroupControl2.TabIndex = 67
        Me.GroupControl2.Text = "GroupControl2"
        '
        'tbxUPDATE_DATE
        '
        Me.tbxUPDATE_DATE.Enabled = False
        Me.tbxUPDATE_DATE.Location = New System.Drawing.Point(292, 10)
        Me.tbxUPDATE_DATE.Name = "tbxUPDATE_DATE"
        Me.tbxUPDATE_DATE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxUPDATE_DATE.Properties.Appearance.Options.UseFont = True
        Me.tbxUPDATE_DATE.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tbxUPDATE_DATE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxUPDATE_DATE.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbxUPDATE_DATE.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.tbxUPDATE_DATE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.tbxUPDATE_DATE.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.tbxUPDATE_DATE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.tbxUPDATE_DATE.Size = New System.Drawing.Size(196, 24)
        Me.tbxUPDATE_DATE.TabIndex = 16
        '
        'LabelControl34
        '
        Me.LabelControl34.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl34.Appearance.Options.UseFont = True
        Me.LabelControl34.Appearance.Options.UseTextOptions = True
        Me.LabelControl34.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl34.Location = New System.Drawing.Point(205, 13)
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.Size = New System.Drawing.Size(81, 16)
        Me.LabelControl34.TabIndex = 15
        Me.LabelControl34.Text = "Updated at :"
        '
        'tbxUSER_ID
        '
        Me.tbxUSER_ID.Enabled = False
        Me.tbxUSER_ID.Location = New System.Drawing.Point(75, 10)
        Me.tbxUSER_ID.Name = "tbxUSER_ID"
        Me.tbxUSER_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxUSER_ID.Properties.Appearance.Options.UseFont = True
        Me.tbxUSER_ID.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tbxUSER_ID.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxUSER_ID.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbxUSER_ID.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.tbxUSER_ID.Properties.AppearanceDisabled.Options.UseFont = True
        Me.tbxUSER_ID.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.tbxUSER_ID.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.tbxUSER_ID.Size = New System.Drawing.Size(107, 24)
        Me.tbxUSER_ID.TabIndex = 14
        '
        'LabelControl35
        '
        Me.LabelControl35.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl35.Appearance.Options.UseFont = True
        Me.LabelControl35.Appearance.Options.UseTextOptions = True
        Me.LabelControl35.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl35.Location = New System.Drawing.Point(13, 13)
        Me.LabelControl35.Name = "LabelControl35"
        Me.LabelControl35.Size = New System.Drawing.Size(56, 16)
        Me.LabelControl35.TabIndex = 13
        Me.LabelControl35.Text = "User ID :"
        '
        'TbxPS_NO
        '
        Me.TbxPS_NO.Location = New System.Drawing.Point(122, 72)
        Me.TbxPS_NO.Name = "TbxPS_NO"
        Me.TbxPS_NO.Size = New System.Drawing.Size(118, 23)
        Me.TbxPS_NO.TabIndex = 1
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.DarkRed
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseForeColor = True
        Me.LabelControl10.Appearance.Options.UseTextOptions = True
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl10.Location = New System.Drawing.Point(121, 49)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(219, 16)
        Me.LabelControl10.TabIndex = 84
        Me.LabelControl10.Text = "ระบุ Ac Type ก่อน แล้วจึงเลือก PS No"
        '
        'PSD02
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(834, 587)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.btnCLEAR)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "PSD02"
        Me.Text = "PSD02 แฟ้มซื้อ(HEADER)"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.TbxINV_YEAR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxINV_MONTH.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVAT_REFNO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkSTORE_FLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkCASH_FLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVAT_PCT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkVAT_FLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVCODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDO_NO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPAY_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxINV_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPS_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxACTYPE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxREM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxYEAR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMONTH.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkSERVICE_FLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkREPORT_FLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkREFUND_FLAG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVAT_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPS_AMT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPS_CODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDUE_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.tbxUPDATE_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxUSER_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxREM As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxYEAR As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxMONTH As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ChkSERVICE_FLAG As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ChkREPORT_FLAG As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ChkREFUND_FLAG As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents TbxVAT_AMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxPS_AMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxPS_CODE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxDUE_DATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblScreenName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxACTYPE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxPAY_DATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxINV_DATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxPS_DATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxVAT_PCT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ChkVAT_FLAG As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents TbxVCODE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxDO_NO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ChkSTORE_FLAG As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ChkCASH_FLAG As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxINV_YEAR As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxINV_MONTH As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxVAT_REFNO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnCLEAR As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents tbxUPDATE_DATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl34 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tbxUSER_ID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl35 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxPS_NO As EVREREX.textboxSearchPFRF
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
#End Region

End Class
