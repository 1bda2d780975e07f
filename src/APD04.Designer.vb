Partial Class APD04
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnCLEAR = New DevExpress.XtraEditors.SimpleButton
        Me.btnCANCEL = New DevExpress.XtraEditors.SimpleButton
        Me.btnSAVE = New DevExpress.XtraEditors.SimpleButton
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.tbxUPDATE_DATE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl
        Me.tbxUSER_ID = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.TbxVNAME = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.TbxVCODE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.TbxYEAR = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.TbxBOY_BAL = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lblScreenName = New DevExpress.XtraEditors.LabelControl
        Me.TextEdit35 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit34 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit31 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit32 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit33 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit25 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit26 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit30 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit23 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit24 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit21 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit22 = New DevExpress.XtraEditors.TextEdit
        Me.TbxDEC_BAL = New DevExpress.XtraEditors.TextEdit
        Me.TbxNOV_BAL = New DevExpress.XtraEditors.TextEdit
        Me.TbxOCT_BAL = New DevExpress.XtraEditors.TextEdit
        Me.TbxSEP_BAL = New DevExpress.XtraEditors.TextEdit
        Me.TbxAUG_BAL = New DevExpress.XtraEditors.TextEdit
        Me.TbxJUL_BAL = New DevExpress.XtraEditors.TextEdit
        Me.TbxJUN_BAL = New DevExpress.XtraEditors.TextEdit
        Me.TbxMAY_BAL = New DevExpress.XtraEditors.TextEdit
        Me.TbxAPR_BAL = New DevExpress.XtraEditors.TextEdit
        Me.TbxMAR_BAL = New DevExpress.XtraEditors.TextEdit
        Me.TbxFEB_BAL = New DevExpress.XtraEditors.TextEdit
        Me.TbxJAN_BAL = New DevExpress.XtraEditors.TextEdit
        Me.TbxDEC_CAMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxNOV_CAMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxOCT_CAMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxSEP_CAMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxAUG_CAMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxJUL_CAMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxJUN_CAMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxMAY_CAMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxAPR_CAMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxMAR_CAMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxFEB_CAMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxJAN_CAMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxDEC_PAMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxNOV_PAMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxOCT_PAMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxSEP_PAMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxAUG_PAMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxJUL_PAMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxJUN_PAMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxMAY_PAMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxAPR_PAMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxMAR_PAMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxFEB_PAMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxJAN_PAMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxDEC_BAMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxNOV_BAMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxOCT_BAMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxSEP_BAMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxAUG_BAMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxJUL_BAMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxJUN_BAMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxMAY_BAMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxAPR_BAMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxMAR_BAMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxFEB_BAMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxJAN_BAMT = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit5 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit18 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit4 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit17 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit16 = New DevExpress.XtraEditors.TextEdit
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.TbxTOTAL_BAL = New DevExpress.XtraEditors.TextEdit
        Me.TbxTOTAL_PAMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxTOTAL_CAMT = New DevExpress.XtraEditors.TextEdit
        Me.TbxTOTAL_BAMT = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.TbxEVCode = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.TbxBVCode = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.ReportViewerMini1 = New EVREREX.ReportViewerMini
        Me.BtnPrint = New DevExpress.XtraEditors.SimpleButton
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.tbxUPDATE_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxUSER_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.TbxVNAME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVCODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxYEAR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBOY_BAL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit35.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit34.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit31.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit32.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit33.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit25.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit26.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit30.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit23.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit24.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit21.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit22.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDEC_BAL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxNOV_BAL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOCT_BAL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSEP_BAL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAUG_BAL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxJUL_BAL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxJUN_BAL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMAY_BAL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAPR_BAL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMAR_BAL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxFEB_BAL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxJAN_BAL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDEC_CAMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxNOV_CAMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOCT_CAMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSEP_CAMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAUG_CAMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxJUL_CAMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxJUN_CAMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMAY_CAMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAPR_CAMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMAR_CAMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxFEB_CAMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxJAN_CAMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDEC_PAMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxNOV_PAMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOCT_PAMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSEP_PAMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAUG_PAMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxJUL_PAMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxJUN_PAMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMAY_PAMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAPR_PAMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMAR_PAMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxFEB_PAMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxJAN_PAMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDEC_BAMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxNOV_BAMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOCT_BAMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSEP_BAMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAUG_BAMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxJUL_BAMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxJUN_BAMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMAY_BAMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAPR_BAMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMAR_BAMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxFEB_BAMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxJAN_BAMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit18.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit17.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit16.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.TbxTOTAL_BAL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTOTAL_PAMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTOTAL_CAMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTOTAL_BAMT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.TbxEVCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBVCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCLEAR
        '
        Me.btnCLEAR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCLEAR.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnCLEAR.Appearance.Options.UseFont = True
        Me.btnCLEAR.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnCLEAR.Image = My.Resources.Resources.refresh_32
        Me.btnCLEAR.Location = New System.Drawing.Point(696, 598)
        Me.btnCLEAR.Name = "btnCLEAR"
        Me.btnCLEAR.Size = New System.Drawing.Size(86, 42)
        Me.btnCLEAR.TabIndex = 5
        Me.btnCLEAR.Text = "Clear"
        '
        'btnCANCEL
        '
        Me.btnCANCEL.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCANCEL.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnCANCEL.Appearance.Options.UseFont = True
        Me.btnCANCEL.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnCANCEL.Image = My.Resources.Resources.Critical32
        Me.btnCANCEL.Location = New System.Drawing.Point(482, 598)
        Me.btnCANCEL.Name = "btnCANCEL"
        Me.btnCANCEL.Size = New System.Drawing.Size(89, 42)
        Me.btnCANCEL.TabIndex = 7
        Me.btnCANCEL.Text = "Cancel"
        '
        'btnSAVE
        '
        Me.btnSAVE.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSAVE.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnSAVE.Appearance.Options.UseFont = True
        Me.btnSAVE.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnSAVE.Image = My.Resources.Resources.diskette_32_Green
        Me.btnSAVE.Location = New System.Drawing.Point(577, 598)
        Me.btnSAVE.Name = "btnSAVE"
        Me.btnSAVE.Size = New System.Drawing.Size(113, 42)
        Me.btnSAVE.TabIndex = 4
        Me.btnSAVE.Text = "Save"
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.tbxUPDATE_DATE)
        Me.GroupControl1.Controls.Add(Me.LabelControl14)
        Me.GroupControl1.Controls.Add(Me.tbxUSER_ID)
        Me.GroupControl1.Controls.Add(Me.LabelControl15)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 598)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(464, 42)
        Me.GroupControl1.TabIndex = 3
        Me.GroupControl1.Text = "GroupControl1"
        '
        'tbxUPDATE_DATE
        '
        Me.tbxUPDATE_DATE.Enabled = False
        Me.tbxUPDATE_DATE.Location = New System.Drawing.Point(281, 10)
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
        Me.tbxUPDATE_DATE.Size = New System.Drawing.Size(168, 24)
        Me.tbxUPDATE_DATE.TabIndex = 1
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Appearance.Options.UseTextOptions = True
        Me.LabelControl14.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl14.Location = New System.Drawing.Point(194, 13)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(81, 16)
        Me.LabelControl14.TabIndex = 15
        Me.LabelControl14.Text = "Updated at :"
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
        Me.tbxUSER_ID.Size = New System.Drawing.Size(107, 24)
        Me.tbxUSER_ID.TabIndex = 0
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Appearance.Options.UseTextOptions = True
        Me.LabelControl15.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl15.Location = New System.Drawing.Point(18, 13)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(56, 16)
        Me.LabelControl15.TabIndex = 13
        Me.LabelControl15.Text = "User ID :"
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.TbxVNAME)
        Me.GroupControl2.Controls.Add(Me.LabelControl3)
        Me.GroupControl2.Controls.Add(Me.TbxVCODE)
        Me.GroupControl2.Controls.Add(Me.LabelControl2)
        Me.GroupControl2.Controls.Add(Me.TbxYEAR)
        Me.GroupControl2.Controls.Add(Me.LabelControl1)
        Me.GroupControl2.Location = New System.Drawing.Point(12, 49)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.ShowCaption = False
        Me.GroupControl2.Size = New System.Drawing.Size(893, 56)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "GroupControl2"
        '
        'TbxVNAME
        '
        Me.TbxVNAME.Location = New System.Drawing.Point(285, 29)
        Me.TbxVNAME.Name = "TbxVNAME"
        Me.TbxVNAME.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxVNAME.Properties.Appearance.Options.UseFont = True
        Me.TbxVNAME.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxVNAME.Properties.ReadOnly = True
        Me.TbxVNAME.Size = New System.Drawing.Size(392, 24)
        Me.TbxVNAME.TabIndex = 5
        Me.TbxVNAME.TabStop = False
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.Location = New System.Drawing.Point(252, 33)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(27, 16)
        Me.LabelControl3.TabIndex = 4
        Me.LabelControl3.Text = "ชื่อ :"
        '
        'TbxVCODE
        '
        Me.TbxVCODE.EnterMoveNextControl = True
        Me.TbxVCODE.Location = New System.Drawing.Point(130, 29)
        Me.TbxVCODE.Name = "TbxVCODE"
        Me.TbxVCODE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxVCODE.Properties.Appearance.Options.UseFont = True
        Me.TbxVCODE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxVCODE.Properties.Mask.EditMask = "(.)?[0-9][0-9][0-9]"
        Me.TbxVCODE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxVCODE.Size = New System.Drawing.Size(105, 24)
        Me.TbxVCODE.TabIndex = 3
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.Location = New System.Drawing.Point(54, 33)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(70, 16)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "รหัสเจ้าหนี้ :"
        '
        'TbxYEAR
        '
        Me.TbxYEAR.EnterMoveNextControl = True
        Me.TbxYEAR.Location = New System.Drawing.Point(130, 3)
        Me.TbxYEAR.Name = "TbxYEAR"
        Me.TbxYEAR.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxYEAR.Properties.Appearance.Options.UseFont = True
        Me.TbxYEAR.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxYEAR.Properties.Mask.EditMask = "[0-9]{4}"
        Me.TbxYEAR.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxYEAR.Size = New System.Drawing.Size(105, 24)
        Me.TbxYEAR.TabIndex = 1
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.Location = New System.Drawing.Point(80, 7)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(44, 16)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "ปีค.ศ. :"
        '
        'TbxBOY_BAL
        '
        Me.TbxBOY_BAL.EnterMoveNextControl = True
        Me.TbxBOY_BAL.Location = New System.Drawing.Point(260, 13)
        Me.TbxBOY_BAL.Name = "TbxBOY_BAL"
        Me.TbxBOY_BAL.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxBOY_BAL.Properties.Appearance.Options.UseFont = True
        Me.TbxBOY_BAL.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxBOY_BAL.Properties.DisplayFormat.FormatString = "n"
        Me.TbxBOY_BAL.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxBOY_BAL.Properties.Mask.EditMask = "n"
        Me.TbxBOY_BAL.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxBOY_BAL.Size = New System.Drawing.Size(117, 24)
        Me.TbxBOY_BAL.TabIndex = 0
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.Location = New System.Drawing.Point(148, 18)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(107, 16)
        Me.LabelControl4.TabIndex = 18
        Me.LabelControl4.Text = "ยอดคงเหลือต้นปี :"
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.header_bg
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.lblScreenName)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(917, 46)
        Me.Panel1.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = My.Resources.Resources.header_logo
        Me.PictureBox1.Location = New System.Drawing.Point(847, 0)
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
        Me.lblScreenName.Location = New System.Drawing.Point(30, 5)
        Me.lblScreenName.Name = "lblScreenName"
        Me.lblScreenName.Size = New System.Drawing.Size(299, 41)
        Me.lblScreenName.TabIndex = 0
        Me.lblScreenName.Text = "APD04  แฟ้ม LEDGER เจ้าหนี้"
        '
        'TextEdit35
        '
        Me.TextEdit35.EditValue = "ธันวาคม"
        Me.TextEdit35.Location = New System.Drawing.Point(136, 324)
        Me.TextEdit35.Name = "TextEdit35"
        Me.TextEdit35.Properties.Appearance.BackColor = System.Drawing.Color.LavenderBlush
        Me.TextEdit35.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit35.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit35.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit35.Properties.Appearance.Options.UseFont = True
        Me.TextEdit35.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit35.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit35.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit35.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit35.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit35.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit35.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit35.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit35.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit35.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit35.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit35.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TextEdit35.Properties.ReadOnly = True
        Me.TextEdit35.Size = New System.Drawing.Size(124, 22)
        Me.TextEdit35.TabIndex = 165
        '
        'TextEdit34
        '
        Me.TextEdit34.EditValue = "มิถุนายน"
        Me.TextEdit34.Location = New System.Drawing.Point(136, 186)
        Me.TextEdit34.Name = "TextEdit34"
        Me.TextEdit34.Properties.Appearance.BackColor = System.Drawing.Color.LavenderBlush
        Me.TextEdit34.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit34.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit34.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit34.Properties.Appearance.Options.UseFont = True
        Me.TextEdit34.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit34.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit34.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit34.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit34.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit34.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit34.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit34.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit34.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit34.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit34.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit34.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TextEdit34.Properties.ReadOnly = True
        Me.TextEdit34.Size = New System.Drawing.Size(124, 22)
        Me.TextEdit34.TabIndex = 164
        '
        'TextEdit31
        '
        Me.TextEdit31.EditValue = "พฤษภาคม"
        Me.TextEdit31.Location = New System.Drawing.Point(136, 163)
        Me.TextEdit31.Name = "TextEdit31"
        Me.TextEdit31.Properties.Appearance.BackColor = System.Drawing.Color.LavenderBlush
        Me.TextEdit31.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit31.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit31.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit31.Properties.Appearance.Options.UseFont = True
        Me.TextEdit31.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit31.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit31.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit31.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit31.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit31.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit31.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit31.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit31.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit31.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit31.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit31.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TextEdit31.Properties.ReadOnly = True
        Me.TextEdit31.Size = New System.Drawing.Size(124, 22)
        Me.TextEdit31.TabIndex = 163
        '
        'TextEdit32
        '
        Me.TextEdit32.EditValue = "เมษายน"
        Me.TextEdit32.Location = New System.Drawing.Point(136, 140)
        Me.TextEdit32.Name = "TextEdit32"
        Me.TextEdit32.Properties.Appearance.BackColor = System.Drawing.Color.LavenderBlush
        Me.TextEdit32.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit32.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit32.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit32.Properties.Appearance.Options.UseFont = True
        Me.TextEdit32.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit32.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit32.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit32.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit32.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit32.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit32.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit32.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit32.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit32.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit32.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit32.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TextEdit32.Properties.ReadOnly = True
        Me.TextEdit32.Size = New System.Drawing.Size(124, 22)
        Me.TextEdit32.TabIndex = 162
        '
        'TextEdit33
        '
        Me.TextEdit33.EditValue = "มีนาคม"
        Me.TextEdit33.Location = New System.Drawing.Point(136, 117)
        Me.TextEdit33.Name = "TextEdit33"
        Me.TextEdit33.Properties.Appearance.BackColor = System.Drawing.Color.LavenderBlush
        Me.TextEdit33.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit33.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit33.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit33.Properties.Appearance.Options.UseFont = True
        Me.TextEdit33.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit33.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit33.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit33.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit33.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit33.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit33.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit33.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit33.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit33.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit33.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit33.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TextEdit33.Properties.ReadOnly = True
        Me.TextEdit33.Size = New System.Drawing.Size(124, 22)
        Me.TextEdit33.TabIndex = 161
        '
        'TextEdit25
        '
        Me.TextEdit25.EditValue = "พฤศจิกายน"
        Me.TextEdit25.Location = New System.Drawing.Point(136, 301)
        Me.TextEdit25.Name = "TextEdit25"
        Me.TextEdit25.Properties.Appearance.BackColor = System.Drawing.Color.LavenderBlush
        Me.TextEdit25.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit25.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit25.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit25.Properties.Appearance.Options.UseFont = True
        Me.TextEdit25.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit25.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit25.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit25.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit25.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit25.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit25.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit25.Properties.AppearanceDisabled.Options.UseFont = True
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub
End Class
