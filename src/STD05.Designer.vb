<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class STD05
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblScreenName = New DevExpress.XtraEditors.LabelControl()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btnCLEAR = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCANCEL = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSAVE = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.tbxUPDATEDATE = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.tbxUSERID = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.TbxObjSize = New DevExpress.XtraEditors.TextEdit()
        Me.TbxObjName = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxObjNo = New textboxSearchPFRF()
        Me.TbxRemark = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.ChkLossFlag = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.ChkDamangeFlag = New DevExpress.XtraEditors.CheckEdit()
        Me.TbxReturnDate = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.ChkSecFlag = New DevExpress.XtraEditors.CheckEdit()
        Me.TbxGCode = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxEmployee = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxIssueDate = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxIssueNo = New DevExpress.XtraEditors.TextEdit()
        Me.TbxObjVCode = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxObjDate = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxNewPrc = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxOldPrc = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxPSIZE = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxEMPLOYEE_NAME = New DevExpress.XtraEditors.TextEdit()
        Me.TbxPNAME = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxPCODE = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.SqlConn = New System.Data.SqlClient.SqlConnection()
        Me.XtraScrollableControl1 = New DevExpress.XtraEditors.XtraScrollableControl()
        Me.TbxSerialNo = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.tbxUPDATEDATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxUSERID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.TbxObjSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxObjName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRemark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkLossFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkDamangeFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxReturnDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkSecFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxGCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxEmployee.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxIssueDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxIssueNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxObjVCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxObjDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxNewPrc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOldPrc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPSIZE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxEMPLOYEE_NAME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPNAME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPCODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraScrollableControl1.SuspendLayout()
        CType(Me.TbxSerialNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.header_bg
        Me.Panel1.Controls.Add(Me.lblScreenName)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(758, 70)
        Me.Panel1.TabIndex = 0
        '
        'lblScreenName
        '
        Me.lblScreenName.Appearance.Font = New System.Drawing.Font("Browallia New", 24.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScreenName.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblScreenName.Appearance.Options.UseFont = True
        Me.lblScreenName.Appearance.Options.UseForeColor = True
        Me.lblScreenName.Location = New System.Drawing.Point(23, 16)
        Me.lblScreenName.Name = "lblScreenName"
        Me.lblScreenName.Size = New System.Drawing.Size(259, 41)
        Me.lblScreenName.TabIndex = 0
        Me.lblScreenName.Text = "STD05  แฟ้มของใช้ส่วนตัว"
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = My.Resources.Resources.header_logo
        Me.PictureBox1.Location = New System.Drawing.Point(684, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'btnCLEAR
        '
        Me.btnCLEAR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCLEAR.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnCLEAR.Appearance.Options.UseFont = True
        Me.btnCLEAR.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnCLEAR.Image = My.Resources.Resources.refresh_32
        Me.btnCLEAR.Location = New System.Drawing.Point(647, 408)
        Me.btnCLEAR.Name = "btnCLEAR"
        Me.btnCLEAR.Size = New System.Drawing.Size(99, 42)
        Me.btnCLEAR.TabIndex = 2
        Me.btnCLEAR.Text = "Clear"
        '
        'btnCANCEL
        '
        Me.btnCANCEL.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCANCEL.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnCANCEL.Appearance.Options.UseFont = True
        Me.btnCANCEL.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnCANCEL.Image = My.Resources.Resources.Critical32
        Me.btnCANCEL.Location = New System.Drawing.Point(542, 408)
        Me.btnCANCEL.Name = "btnCANCEL"
        Me.btnCANCEL.Size = New System.Drawing.Size(99, 42)
        Me.btnCANCEL.TabIndex = 3
        Me.btnCANCEL.Text = "Cancel"
        Me.btnCANCEL.Visible = False
        '
        'btnSAVE
        '
        Me.btnSAVE.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSAVE.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnSAVE.Appearance.Options.UseFont = True
        Me.btnSAVE.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnSAVE.Image = My.Resources.Resources.diskette_32_Green
        Me.btnSAVE.Location = New System.Drawing.Point(439, 408)
        Me.btnSAVE.Name = "btnSAVE"
        Me.btnSAVE.Size = New System.Drawing.Size(99, 42)
        Me.btnSAVE.TabIndex = 1
        Me.btnSAVE.Text = "Save"
        Me.btnSAVE.Visible = False
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.tbxUPDATEDATE)
        Me.GroupControl2.Controls.Add(Me.LabelControl7)
        Me.GroupControl2.Controls.Add(Me.tbxUSERID)
        Me.GroupControl2.Controls.Add(Me.LabelControl6)
        Me.GroupControl2.Location = New System.Drawing.Point(4, 408)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.ShowCaption = False
        Me.GroupControl2.Size = New System.Drawing.Size(421, 42)
        Me.GroupControl2.TabIndex = 3
        Me.GroupControl2.Text = "GroupControl2"
        '
        'tbxUPDATEDATE
        '
        Me.tbxUPDATEDATE.Enabled = False
        Me.tbxUPDATEDATE.EnterMoveNextControl = True
        Me.tbxUPDATEDATE.Location = New System.Drawing.Point(301, 10)
        Me.tbxUPDATEDATE.Name = "tbxUPDATEDATE"
        Me.tbxUPDATEDATE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxUPDATEDATE.Properties.Appearance.Options.UseFont = True
        Me.tbxUPDATEDATE.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tbxUPDATEDATE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxUPDATEDATE.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbxUPDATEDATE.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.tbxUPDATEDATE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.tbxUPDATEDATE.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.tbxUPDATEDATE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.tbxUPDATEDATE.Size = New System.Drawing.Size(107, 24)
        Me.tbxUPDATEDATE.TabIndex = 3
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseTextOptions = True
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl7.Location = New System.Drawing.Point(214, 13)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(81, 16)
        Me.LabelControl7.TabIndex = 2
        Me.LabelControl7.Text = "Updated at :"
        '
        'tbxUSERID
        '
        Me.tbxUSERID.Enabled = False
        Me.tbxUSERID.EnterMoveNextControl = True
        Me.tbxUSERID.Location = New System.Drawing.Point(80, 10)
        Me.tbxUSERID.Name = "tbxUSERID"
        Me.tbxUSERID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxUSERID.Properties.Appearance.Options.UseFont = True
        Me.tbxUSERID.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tbxUSERID.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxUSERID.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbxUSERID.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.tbxUSERID.Properties.AppearanceDisabled.Options.UseFont = True
        Me.tbxUSERID.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.tbxUSERID.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.tbxUSERID.Size = New System.Drawing.Size(107, 24)
        Me.tbxUSERID.TabIndex = 1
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
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Appearance.BackColor = System.Drawing.Color.YellowGreen
        Me.GroupControl1.Appearance.Options.UseBackColor = True
        Me.GroupControl1.Controls.Add(Me.TbxSerialNo)
        Me.GroupControl1.Controls.Add(Me.LabelControl24)
        Me.GroupControl1.Controls.Add(Me.TbxObjSize)
        Me.GroupControl1.Controls.Add(Me.TbxObjName)
        Me.GroupControl1.Controls.Add(Me.LabelControl23)
        Me.GroupControl1.Controls.Add(Me.LabelControl22)
        Me.GroupControl1.Controls.Add(Me.TbxObjNo)
        Me.GroupControl1.Controls.Add(Me.TbxRemark)
        Me.GroupControl1.Controls.Add(Me.LabelControl21)
        Me.GroupControl1.Controls.Add(Me.LabelControl20)
        Me.GroupControl1.Controls.Add(Me.ChkLossFlag)
        Me.GroupControl1.Controls.Add(Me.LabelControl15)
        Me.GroupControl1.Controls.Add(Me.ChkDamangeFlag)
        Me.GroupControl1.Controls.Add(Me.TbxReturnDate)
        Me.GroupControl1.Controls.Add(Me.LabelControl14)
        Me.GroupControl1.Controls.Add(Me.LabelControl13)
        Me.GroupControl1.Controls.Add(Me.ChkSecFlag)
        Me.GroupControl1.Controls.Add(Me.TbxGCode)
        Me.GroupControl1.Controls.Add(Me.LabelControl10)
        Me.GroupControl1.Controls.Add(Me.TbxEmployee)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.TbxIssueDate)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.LabelControl19)
        Me.GroupControl1.Controls.Add(Me.LabelControl18)
        Me.GroupControl1.Controls.Add(Me.TbxIssueNo)
        Me.GroupControl1.Controls.Add(Me.TbxObjVCode)
        Me.GroupControl1.Controls.Add(Me.LabelControl17)
        Me.GroupControl1.Controls.Add(Me.TbxObjDate)
        Me.GroupControl1.Controls.Add(Me.LabelControl11)
        Me.GroupControl1.Controls.Add(Me.LabelControl16)
        Me.GroupControl1.Controls.Add(Me.LabelControl12)
        Me.GroupControl1.Controls.Add(Me.TbxNewPrc)
        Me.GroupControl1.Controls.Add(Me.LabelControl9)
        Me.GroupControl1.Controls.Add(Me.TbxOldPrc)
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Controls.Add(Me.TbxPSIZE)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.TbxEMPLOYEE_NAME)
        Me.GroupControl1.Controls.Add(Me.TbxPNAME)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.TbxPCODE)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(751, 320)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "GroupControl1"
        '
        'TbxObjSize
        '
        Me.TbxObjSize.EnterMoveNextControl = True
        Me.TbxObjSize.Location = New System.Drawing.Point(569, 69)
        Me.TbxObjSize.Name = "TbxObjSize"
        Me.TbxObjSize.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxObjSize.Properties.Appearance.Options.UseFont = True
        Me.TbxObjSize.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxObjSize.Size = New System.Drawing.Size(117, 22)
        Me.TbxObjSize.TabIndex = 5
        '
        'TbxObjName
        '
        Me.TbxObjName.EnterMoveNextControl = True
        Me.TbxObjName.Location = New System.Drawing.Point(140, 69)
        Me.TbxObjName.Name = "TbxObjName"
        Me.TbxObjName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxObjName.Properties.Appearance.Options.UseFont = True
        Me.TbxObjName.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxObjName.Size = New System.Drawing.Size(282, 22)
        Me.TbxObjName.TabIndex = 4
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.Appearance.Options.UseTextOptions = True
        Me.LabelControl23.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl23.Location = New System.Drawing.Point(692, 45)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(5, 16)
        Me.LabelControl23.TabIndex = 90
        Me.LabelControl23.Text = "]"
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Appearance.Options.UseTextOptions = True
        Me.LabelControl22.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl22.Location = New System.Drawing.Point(265, 46)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(5, 16)
        Me.LabelControl22.TabIndex = 89
        Me.LabelControl22.Text = "["
        '
        'TbxObjNo
        '
        Me.TbxObjNo.Location = New System.Drawing.Point(140, 13)
        Me.TbxObjNo.Name = "TbxObjNo"
        Me.TbxObjNo.Size = New System.Drawing.Size(118, 22)
        Me.TbxObjNo.TabIndex = 0
        '
        'TbxRemark
        '
        Me.TbxRemark.EnterMoveNextControl = True
        Me.TbxRemark.Location = New System.Drawing.Point(140, 258)
        Me.TbxRemark.Name = "TbxRemark"
        Me.TbxRemark.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxRemark.Properties.Appearance.Options.UseFont = True
        Me.TbxRemark.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxRemark.Size = New System.Drawing.Size(546, 22)
        Me.TbxRemark.TabIndex = 19
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Appearance.Options.UseTextOptions = True
        Me.LabelControl21.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl21.Location = New System.Drawing.Point(63, 262)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(65, 16)
        Me.LabelControl21.TabIndex = 36
        Me.LabelControl21.Text = "หมายเหตุ :"
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Appearance.Options.UseTextOptions = True
        Me.LabelControl20.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl20.Location = New System.Drawing.Point(238, 236)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(94, 16)
        Me.LabelControl20.TabIndex = 34
        Me.LabelControl20.Text = "สูญหายหรือไม่ :"
        '
        'ChkLossFlag
        '
        Me.ChkLossFlag.Location = New System.Drawing.Point(338, 234)
        Me.ChkLossFlag.Name = "ChkLossFlag"
        Me.ChkLossFlag.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkLossFlag.Properties.Appearance.Options.UseFont = True
        Me.ChkLossFlag.Properties.Caption = "สูญหาย"
        Me.ChkLossFlag.Size = New System.Drawing.Size(83, 21)
        Me.ChkLossFlag.TabIndex = 18
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Appearance.Options.UseTextOptions = True
        Me.LabelControl15.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl15.Location = New System.Drawing.Point(29, 236)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(100, 16)
        Me.LabelControl15.TabIndex = 32
        Me.LabelControl15.Text = "สภาพวัสดุชำรุด :"
        '
        'ChkDamangeFlag
        '
        Me.ChkDamangeFlag.Location = New System.Drawing.Point(138, 233)
        Me.ChkDamangeFlag.Name = "ChkDamangeFlag"
        Me.ChkDamangeFlag.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkDamangeFlag.Properties.Appearance.Options.UseFont = True
        Me.ChkDamangeFlag.Properties.Caption = "ใช่"
        Me.ChkDamangeFlag.Size = New System.Drawing.Size(46, 21)
        Me.ChkDamangeFlag.TabIndex = 17
        '
        'TbxReturnDate
        '
        Me.TbxReturnDate.EnterMoveNextControl = True
        Me.TbxReturnDate.Location = New System.Drawing.Point(569, 205)
        Me.TbxReturnDate.Name = "TbxReturnDate"
        Me.TbxReturnDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxReturnDate.Properties.Appearance.Options.UseFont = True
        Me.TbxReturnDate.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxReturnDate.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxReturnDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxReturnDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxReturnDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxReturnDate.Size = New System.Drawing.Size(117, 22)
        Me.TbxReturnDate.TabIndex = 16
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Appearance.Options.UseTextOptions = True
        Me.LabelControl14.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl14.Location = New System.Drawing.Point(481, 207)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(76, 16)
        Me.LabelControl14.TabIndex = 30
        Me.LabelControl14.Text = "วันที่คืนของ :"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseTextOptions = True
        Me.LabelControl13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl13.Location = New System.Drawing.Point(9, 207)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(119, 16)
        Me.LabelControl13.TabIndex = 28
        Me.LabelControl13.Text = "เบิกใช้ในหน่วยงาน :"
        '
        'ChkSecFlag
        '
        Me.ChkSecFlag.Location = New System.Drawing.Point(138, 207)
        Me.ChkSecFlag.Name = "ChkSecFlag"
        Me.ChkSecFlag.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkSecFlag.Properties.Appearance.Options.UseFont = True
        Me.ChkSecFlag.Properties.Caption = "ใช่"
        Me.ChkSecFlag.Size = New System.Drawing.Size(46, 21)
        Me.ChkSecFlag.TabIndex = 15
        '
        'TbxGCode
        '
        Me.TbxGCode.EnterMoveNextControl = True
        Me.TbxGCode.Location = New System.Drawing.Point(569, 178)
        Me.TbxGCode.Name = "TbxGCode"
        Me.TbxGCode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxGCode.Properties.Appearance.Options.UseFont = True
        Me.TbxGCode.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxGCode.Size = New System.Drawing.Size(117, 22)
        Me.TbxGCode.TabIndex = 14
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseTextOptions = True
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl10.Location = New System.Drawing.Point(467, 182)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(90, 16)
        Me.LabelControl10.TabIndex = 26
        Me.LabelControl10.Text = "รหัสหน่วยงาน :"
        '
        'TbxEmployee
        '
        Me.TbxEmployee.EnterMoveNextControl = True
        Me.TbxEmployee.Location = New System.Drawing.Point(140, 177)
        Me.TbxEmployee.Name = "TbxEmployee"
        Me.TbxEmployee.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxEmployee.Properties.Appearance.Options.UseFont = True
        Me.TbxEmployee.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxEmployee.Properties.Mask.EditMask = "[0-9]{5}"
        Me.TbxEmployee.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxEmployee.Properties.Mask.ShowPlaceHolders = False
        Me.TbxEmployee.Size = New System.Drawing.Size(64, 22)
        Me.TbxEmployee.TabIndex = 12
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.Location = New System.Drawing.Point(66, 182)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(64, 16)
        Me.LabelControl2.TabIndex = 24
        Me.LabelControl2.Text = "รหัสผู้เบิก :"
        '
        'TbxIssueDate
        '
        Me.TbxIssueDate.EnterMoveNextControl = True
        Me.TbxIssueDate.Location = New System.Drawing.Point(569, 152)
        Me.TbxIssueDate.Name = "TbxIssueDate"
        Me.TbxIssueDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxIssueDate.Properties.Appearance.Options.UseFont = True
        Me.TbxIssueDate.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxIssueDate.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxIssueDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxIssueDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxIssueDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxIssueDate.Size = New System.Drawing.Size(117, 22)
        Me.TbxIssueDate.TabIndex = 11
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.Location = New System.Drawing.Point(692, 101)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(23, 16)
        Me.LabelControl1.TabIndex = 15
        Me.LabelControl1.Text = "บาท"
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Appearance.Options.UseTextOptions = True
        Me.LabelControl19.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl19.Location = New System.Drawing.Point(66, 17)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(63, 16)
        Me.LabelControl19.TabIndex = 0
        Me.LabelControl19.Text = "เลขที่วัสดุ :"
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Appearance.Options.UseTextOptions = True
        Me.LabelControl18.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl18.Location = New System.Drawing.Point(501, 157)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(56, 16)
        Me.LabelControl18.TabIndex = 22
        Me.LabelControl18.Text = "วันที่เบิก :"
        '
        'TbxIssueNo
        '
        Me.TbxIssueNo.EnterMoveNextControl = True
        Me.TbxIssueNo.Location = New System.Drawing.Point(140, 151)
        Me.TbxIssueNo.Name = "TbxIssueNo"
        Me.TbxIssueNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxIssueNo.Properties.Appearance.Options.UseFont = True
        Me.TbxIssueNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxIssueNo.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxIssueNo.Properties.Mask.ShowPlaceHolders = False
        Me.TbxIssueNo.Size = New System.Drawing.Size(118, 22)
        Me.TbxIssueNo.TabIndex = 10
        '
        'TbxObjVCode
        '
        Me.TbxObjVCode.EnterMoveNextControl = True
        Me.TbxObjVCode.Location = New System.Drawing.Point(569, 126)
        Me.TbxObjVCode.Name = "TbxObjVCode"
        Me.TbxObjVCode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxObjVCode.Properties.Appearance.Options.UseFont = True
        Me.TbxObjVCode.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxObjVCode.Size = New System.Drawing.Size(117, 22)
        Me.TbxObjVCode.TabIndex = 9
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Appearance.Options.UseTextOptions = True
        Me.LabelControl17.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl17.Location = New System.Drawing.Point(514, 130)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(43, 16)
        Me.LabelControl17.TabIndex = 18
        Me.LabelControl17.Text = "ผู้ขาย :"
        '
        'TbxObjDate
        '
        Me.TbxObjDate.EnterMoveNextControl = True
        Me.TbxObjDate.Location = New System.Drawing.Point(140, 125)
        Me.TbxObjDate.Name = "TbxObjDate"
        Me.TbxObjDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxObjDate.Properties.Appearance.Options.UseFont = True
        Me.TbxObjDate.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxObjDate.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxObjDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxObjDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxObjDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxObjDate.Size = New System.Drawing.Size(118, 22)
        Me.TbxObjDate.TabIndex = 8
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseTextOptions = True
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl11.Location = New System.Drawing.Point(77, 128)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(52, 16)
        Me.LabelControl11.TabIndex = 16
        Me.LabelControl11.Text = "วันที่ซื้อ :"
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Appearance.Options.UseTextOptions = True
        Me.LabelControl16.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl16.Location = New System.Drawing.Point(263, 101)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(23, 16)
        Me.LabelControl16.TabIndex = 12
        Me.LabelControl16.Text = "บาท"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseTextOptions = True
        Me.LabelControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl12.Location = New System.Drawing.Point(52, 155)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(77, 16)
        Me.LabelControl12.TabIndex = 20
        Me.LabelControl12.Text = "เล่มที่/เลขที่ :"
        '
        'TbxNewPrc
        '
        Me.TbxNewPrc.EnterMoveNextControl = True
        Me.TbxNewPrc.Location = New System.Drawing.Point(569, 98)
        Me.TbxNewPrc.Name = "TbxNewPrc"
        Me.TbxNewPrc.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxNewPrc.Properties.Appearance.Options.UseFont = True
        Me.TbxNewPrc.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxNewPrc.Size = New System.Drawing.Size(117, 22)
        Me.TbxNewPrc.TabIndex = 7
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseTextOptions = True
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl9.Location = New System.Drawing.Point(475, 102)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(82, 16)
        Me.LabelControl9.TabIndex = 13
        Me.LabelControl9.Text = "ราคาปัจจุบัน :"
        '
        'TbxOldPrc
        '
        Me.TbxOldPrc.EnterMoveNextControl = True
        Me.TbxOldPrc.Location = New System.Drawing.Point(140, 97)
        Me.TbxOldPrc.Name = "TbxOldPrc"
        Me.TbxOldPrc.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxOldPrc.Properties.Appearance.Options.UseFont = True
        Me.TbxOldPrc.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxOldPrc.Size = New System.Drawing.Size(118, 22)
        Me.TbxOldPrc.TabIndex = 6
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseTextOptions = True
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl8.Location = New System.Drawing.Point(67, 101)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(61, 16)
        Me.LabelControl8.TabIndex = 10
        Me.LabelControl8.Text = "ราคาเดิม :"
        '
        'TbxPSIZE
        '
        Me.TbxPSIZE.EnterMoveNextControl = True
        Me.TbxPSIZE.Location = New System.Drawing.Point(569, 41)
        Me.TbxPSIZE.Name = "TbxPSIZE"
        Me.TbxPSIZE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxPSIZE.Properties.Appearance.Options.UseFont = True
        Me.TbxPSIZE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxPSIZE.Properties.ReadOnly = True
        Me.TbxPSIZE.Size = New System.Drawing.Size(117, 22)
        Me.TbxPSIZE.TabIndex = 3
        Me.TbxPSIZE.TabStop = False
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseTextOptions = True
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl5.Location = New System.Drawing.Point(514, 74)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(43, 16)
        Me.LabelControl5.TabIndex = 8
        Me.LabelControl5.Text = "ขนาด :"
        '
        'TbxEMPLOYEE_NAME
        '
        Me.TbxEMPLOYEE_NAME.EnterMoveNextControl = True
        Me.TbxEMPLOYEE_NAME.Location = New System.Drawing.Point(210, 177)
        Me.TbxEMPLOYEE_NAME.Name = "TbxEMPLOYEE_NAME"
        Me.TbxEMPLOYEE_NAME.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxEMPLOYEE_NAME.Properties.Appearance.Options.UseFont = True
        Me.TbxEMPLOYEE_NAME.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxEMPLOYEE_NAME.Properties.ReadOnly = True
        Me.TbxEMPLOYEE_NAME.Size = New System.Drawing.Size(212, 22)
        Me.TbxEMPLOYEE_NAME.TabIndex = 13
        Me.TbxEMPLOYEE_NAME.TabStop = False
        '
        'TbxPNAME
        '
        Me.TbxPNAME.EnterMoveNextControl = True
        Me.TbxPNAME.Location = New System.Drawing.Point(275, 41)
        Me.TbxPNAME.Name = "TbxPNAME"
        Me.TbxPNAME.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxPNAME.Properties.Appearance.Options.UseFont = True
        Me.TbxPNAME.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxPNAME.Properties.ReadOnly = True
        Me.TbxPNAME.Size = New System.Drawing.Size(282, 22)
        Me.TbxPNAME.TabIndex = 2
        Me.TbxPNAME.TabStop = False
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.Location = New System.Drawing.Point(78, 73)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(51, 16)
        Me.LabelControl4.TabIndex = 6
        Me.LabelControl4.Text = "ชื่อวัสดุ :"
        '
        'TbxPCODE
        '
        Me.TbxPCODE.EnterMoveNextControl = True
        Me.TbxPCODE.Location = New System.Drawing.Point(140, 41)
        Me.TbxPCODE.Name = "TbxPCODE"
        Me.TbxPCODE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxPCODE.Properties.Appearance.Options.UseFont = True
        Me.TbxPCODE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxPCODE.Size = New System.Drawing.Size(118, 22)
        Me.TbxPCODE.TabIndex = 1
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.Location = New System.Drawing.Point(25, 46)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(103, 16)
        Me.LabelControl3.TabIndex = 2
        Me.LabelControl3.Text = "รหัสแยกประเภท :"
        '
        'SqlConn
        '
        Me.SqlConn.FireInfoMessageEventOnUserErrors = False
        '
        'XtraScrollableControl1
        '
        Me.XtraScrollableControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraScrollableControl1.Controls.Add(Me.GroupControl1)
        Me.XtraScrollableControl1.Location = New System.Drawing.Point(0, 76)
        Me.XtraScrollableControl1.Name = "XtraScrollableControl1"
        Me.XtraScrollableControl1.Size = New System.Drawing.Size(758, 326)
        Me.XtraScrollableControl1.TabIndex = 0
        '
        'TbxSerialNo
        '
        Me.TbxSerialNo.EnterMoveNextControl = True
        Me.TbxSerialNo.Location = New System.Drawing.Point(140, 286)
        Me.TbxSerialNo.Name = "TbxSerialNo"
        Me.TbxSerialNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxSerialNo.Properties.Appearance.Options.UseFont = True
        Me.TbxSerialNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxSerialNo.Size = New System.Drawing.Size(546, 22)
        Me.TbxSerialNo.TabIndex = 91
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl24.Appearance.Options.UseFont = True
        Me.LabelControl24.Appearance.Options.UseTextOptions = True
        Me.LabelControl24.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl24.Location = New System.Drawing.Point(63, 289)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(65, 16)
        Me.LabelControl24.TabIndex = 92
        Me.LabelControl24.Text = "Serial No :"
        '
        'STD05
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(758, 457)
        Me.Controls.Add(Me.XtraScrollableControl1)
        Me.Controls.Add(Me.btnCLEAR)
        Me.Controls.Add(Me.btnCANCEL)
        Me.Controls.Add(Me.btnSAVE)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "STD05"
        Me.Text = "STD05"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.tbxUPDATEDATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxUSERID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.TbxObjSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxObjName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRemark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkLossFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkDamangeFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxReturnDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkSecFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxGCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxEmployee.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxIssueDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxIssueNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxObjVCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxObjDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxNewPrc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOldPrc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPSIZE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxEMPLOYEE_NAME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPNAME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPCODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraScrollableControl1.ResumeLayout(False)
        CType(Me.TbxSerialNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblScreenName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnCLEAR As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCANCEL As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSAVE As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents tbxUPDATEDATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tbxUSERID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxIssueNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxObjVCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxObjDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxNewPrc As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxOldPrc As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxPSIZE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxPNAME As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxPCODE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxGCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxEmployee As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxIssueDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxReturnDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ChkSecFlag As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents TbxRemark As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ChkLossFlag As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ChkDamangeFlag As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents TbxObjNo As textboxSearchPFRF
    Friend WithEvents TbxObjSize As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxObjName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SqlConn As System.Data.SqlClient.SqlConnection
    Friend WithEvents XtraScrollableControl1 As DevExpress.XtraEditors.XtraScrollableControl
    Friend WithEvents TbxEMPLOYEE_NAME As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxSerialNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
End Class
