Partial Class STP06
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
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
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.TbxRefno2 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.TbxGCode = New textboxSearchTORVIVEL
        Me.TbxRealDate = New DevExpress.XtraEditors.TextEdit
        Me.TbxMCCode = New textboxSearchTORVIVEL
        Me.TbxEmpCode = New textboxSearchTORVIVEL
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl
        Me.TbxLastNo = New DevExpress.XtraEditors.TextEdit
        Me.TbxSDate = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.ChkSubmakerFlag = New DevExpress.XtraEditors.CheckEdit
        Me.TbxRefNo = New DevExpress.XtraEditors.TextEdit
        Me.TbxGName = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.TbxMCName = New DevExpress.XtraEditors.TextEdit
        Me.TbxJobNo = New DevExpress.XtraEditors.TextEdit
        Me.TbxEmpName = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.TextEdit3 = New DevExpress.XtraEditors.TextEdit
        Me.TbxPunit = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit14 = New DevExpress.XtraEditors.TextEdit
        Me.TbxGPCODE = New textboxSearchTORVIVEL
        Me.tbxGRQTY = New DevExpress.XtraEditors.TextEdit
        Me.tbxGItem = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit
        Me.BtnGUpdate = New DevExpress.XtraEditors.SimpleButton
        Me.btnGDelete = New DevExpress.XtraEditors.SimpleButton
        Me.btnGAdd = New DevExpress.XtraEditors.SimpleButton
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit
        Me.tbxGPRC = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit9 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit10 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit11 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit12 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit13 = New DevExpress.XtraEditors.TextEdit
        Me.tbxGACODE = New DevExpress.XtraEditors.TextEdit
        Me.tbxGQTY = New DevExpress.XtraEditors.TextEdit
        Me.tbxGPQTY = New DevExpress.XtraEditors.TextEdit
        Me.tbxGPSIZE = New DevExpress.XtraEditors.TextEdit
        Me.tbxGPNAME = New DevExpress.XtraEditors.TextEdit
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.DataSet1 = New System.Data.DataSet
        Me.DataTable1 = New System.Data.DataTable
        Me.DataColumn8 = New System.Data.DataColumn
        Me.DataColumn9 = New System.Data.DataColumn
        Me.DataColumn10 = New System.Data.DataColumn
        Me.DataColumn11 = New System.Data.DataColumn
        Me.DataColumn12 = New System.Data.DataColumn
        Me.DataColumn13 = New System.Data.DataColumn
        Me.DataColumn14 = New System.Data.DataColumn
        Me.DataColumn15 = New System.Data.DataColumn
        Me.DataColumn17 = New System.Data.DataColumn
        Me.DataColumn23 = New System.Data.DataColumn
        Me.DataColumn25 = New System.Data.DataColumn
        Me.DataColumn26 = New System.Data.DataColumn
        Me.DataTable3 = New System.Data.DataTable
        Me.DataColumn18 = New System.Data.DataColumn
        Me.DataColumn19 = New System.Data.DataColumn
        Me.DataColumn20 = New System.Data.DataColumn
        Me.DataColumn21 = New System.Data.DataColumn
        Me.DataTable2 = New System.Data.DataTable
        Me.DataColumn1 = New System.Data.DataColumn
        Me.DataColumn2 = New System.Data.DataColumn
        Me.DataColumn3 = New System.Data.DataColumn
        Me.DataColumn4 = New System.Data.DataColumn
        Me.DataColumn5 = New System.Data.DataColumn
        Me.DataColumn6 = New System.Data.DataColumn
        Me.DataColumn7 = New System.Data.DataColumn
        Me.DataColumn16 = New System.Data.DataColumn
        Me.DataColumn22 = New System.Data.DataColumn
        Me.DataColumn24 = New System.Data.DataColumn
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colITEM = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPCODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPNAME = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPSIZE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRQTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colQTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPRC = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colACODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPUNIT = New DevExpress.XtraGrid.Columns.GridColumn
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.tbxUPDATE_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxUSER_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.TbxRefno2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRealDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLastNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkSubmakerFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRefNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxGName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMCName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxJobNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxEmpName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPunit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit14.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxGRQTY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxGItem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxGPRC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxGACODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxGQTY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxGPQTY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxGPSIZE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxGPNAME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCLEAR
        '
        Me.btnCLEAR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCLEAR.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnCLEAR.Appearance.Options.UseFont = True
        Me.btnCLEAR.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnCLEAR.Image = My.Resources.Resources.refresh_32
        Me.btnCLEAR.Location = New System.Drawing.Point(726, 605)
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
        Me.btnCANCEL.Image = My.Resources.Resources.Critical32
        Me.btnCANCEL.Location = New System.Drawing.Point(12, 605)
        Me.btnCANCEL.Name = "btnCANCEL"
        Me.btnCANCEL.Size = New System.Drawing.Size(89, 42)
        Me.btnCANCEL.TabIndex = 5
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
        Me.GroupControl1.Location = New System.Drawing.Point(121, 605)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(476, 42)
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
        Me.btnSAVE.Image = My.Resources.Resources.diskette_32_Green
        Me.btnSAVE.Location = New System.Drawing.Point(618, 605)
        Me.btnSAVE.Name = "btnSAVE"
        Me.btnSAVE.Size = New System.Drawing.Size(89, 42)
        Me.btnSAVE.TabIndex = 3
        Me.btnSAVE.Text = "Save"
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.header_bg
        Me.Panel1.Controls.Add(Me.lblScreenName)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(824, 70)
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
        Me.lblScreenName.Size = New System.Drawing.Size(411, 41)
        Me.lblScreenName.TabIndex = 0
        Me.lblScreenName.Text = "STP06 รายการเบิกของใช้ทั่วไปใน STORE"
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = My.Resources.Resources.header_logo
        Me.PictureBox1.Location = New System.Drawing.Point(754, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainerControl1.Horizontal = False
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 77)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl11)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.TbxRefno2)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl10)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.TbxGCode)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.TbxRealDate)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.TbxMCCode)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.TbxEmpCode)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl12)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl9)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl1)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl13)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.TbxLastNo)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.TbxSDate)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl2)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.ChkSubmakerFlag)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.TbxRefNo)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.TbxGName)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl3)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl8)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl4)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.TbxMCName)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.TbxJobNo)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.TbxEmpName)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl5)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.TextEdit3)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.TbxPunit)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.TextEdit14)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.TbxGPCODE)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.tbxGRQTY)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.tbxGItem)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.TextEdit2)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.BtnGUpdate)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.btnGDelete)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.btnGAdd)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.TextEdit1)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.tbxGPRC)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.TextEdit9)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.TextEdit10)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.TextEdit11)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.TextEdit12)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.TextEdit13)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.tbxGACODE)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.tbxGQTY)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.tbxGPQTY)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.tbxGPSIZE)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.tbxGPNAME)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GridControl1)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(824, 519)
        Me.SplitContainerControl1.SplitterPosition = 204
        Me.SplitContainerControl1.TabIndex = 1
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseTextOptions = True
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl11.Location = New System.Drawing.Point(73, 64)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(76, 16)
        Me.LabelControl11.TabIndex = 9
        Me.LabelControl11.Text = "เลขที่อ้างอิง :"
        '
        'TbxRefno2
        '
        Me.TbxRefno2.EnterMoveNextControl = True
        Me.TbxRefno2.Location = New System.Drawing.Point(155, 60)
        Me.TbxRefno2.Name = "TbxRefno2"
        Me.TbxRefno2.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TbxRefno2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxRefno2.Properties.Appearance.Options.UseBackColor = True
        Me.TbxRefno2.Properties.Appearance.Options.UseFont = True
        Me.TbxRefno2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxRefno2.Properties.Mask.EditMask = "[A-Z0-9][0-9]{6,7}"
        Me.TbxRefno2.Size = New System.Drawing.Size(181, 24)
        Me.TbxRefno2.TabIndex = 10
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseTextOptions = True
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl10.Location = New System.Drawing.Point(454, 36)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(78, 16)
        Me.LabelControl10.TabIndex = 7
        Me.LabelControl10.Text = "วันที่เบิกจริง :"
        '
        'TbxGCode
        '
        Me.TbxGCode.Location = New System.Drawing.Point(155, 145)
        Me.TbxGCode.Name = "TbxGCode"
        Me.TbxGCode.Size = New System.Drawing.Size(95, 22)
        Me.TbxGCode.TabIndex = 20
        '
        'TbxRealDate
        '
        Me.TbxRealDate.EnterMoveNextControl = True
        Me.TbxRealDate.Location = New System.Drawing.Point(538, 31)
        Me.TbxRealDate.Name = "TbxRealDate"
        Me.TbxRealDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxRealDate.Properties.Appearance.Options.UseFont = True
        Me.TbxRealDate.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxRealDate.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Strong
        Me.TbxRealDate.Properties.Mask.EditMask = "([012]?[1-9]|[123]0|31)/(0?[1-9]|1[012])/([123][0-9])?[0-9][0-9]"
        Me.TbxRealDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxRealDate.Properties.ValidateOnEnterKey = True
        Me.TbxRealDate.Size = New System.Drawing.Size(95, 24)
        Me.TbxRealDate.TabIndex = 8
        '
        'TbxMCCode
        '
        Me.TbxMCCode.Location = New System.Drawing.Point(155, 87)
        Me.TbxMCCode.Name = "TbxMCCode"
        Me.TbxMCCode.Size = New System.Drawing.Size(95, 22)
        Me.TbxMCCode.TabIndex = 15
        '
        'TbxEmpCode
        '
        Me.TbxEmpCode.Location = New System.Drawing.Point(388, 62)
        Me.TbxEmpCode.Name = "TbxEmpCode"
        Me.TbxEmpCode.Size = New System.Drawing.Size(95, 22)
        Me.TbxEmpCode.TabIndex = 12
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseTextOptions = True
        Me.LabelControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl12.Location = New System.Drawing.Point(256, 37)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(195, 16)
        Me.LabelControl12.TabIndex = 6
        Me.LabelControl12.Text = "[MMDDNNN -ถ้ากรอกใหม่ให้เว้นว่าง]"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseTextOptions = True
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl9.Location = New System.Drawing.Point(50, 176)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(MAXITEM, 16)
        Me.LabelControl9.TabIndex = 22
        Me.LabelControl9.Text = "รับเหมามาเบิก? :"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.Location = New System.Drawing.Point(78, 7)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(71, 16)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "ประจำวันที่ :"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseTextOptions = True
        Me.LabelControl13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl13.Location = New System.Drawing.Point(257, 7)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(140, 16)
        Me.LabelControl13.TabIndex = 2
        Me.LabelControl13.Text = "เลขที่ใบเบิกครั้งหลังสุด :"
        '
        'TbxLastNo
        '
        Me.TbxLastNo.Enabled = False
        Me.TbxLastNo.EnterMoveNextControl = True
        Me.TbxLastNo.Location = New System.Drawing.Point(403, 3)
        Me.TbxLastNo.Name = "TbxLastNo"
        Me.TbxLastNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxLastNo.Properties.Appearance.Options.UseFont = True
        Me.TbxLastNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxLastNo.Size = New System.Drawing.Size(95, 24)
        Me.TbxLastNo.TabIndex = 3
        '
        'TbxSDate
        '
        Me.TbxSDate.EnterMoveNextControl = True
        Me.TbxSDate.Location = New System.Drawing.Point(155, 3)
        Me.TbxSDate.Name = "TbxSDate"
        Me.TbxSDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxSDate.Properties.Appearance.Options.UseFont = True
        Me.TbxSDate.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxSDate.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Strong
        Me.TbxSDate.Properties.Mask.EditMask = "([012]?[1-9]|[123]0|31)/(0?[1-9]|1[012])/([123][0-9])?[0-9][0-9]"
        Me.TbxSDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxSDate.Properties.ValidateOnEnterKey = True
        Me.TbxSDate.Size = New System.Drawing.Size(95, 24)
        Me.TbxSDate.TabIndex = 1
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.Location = New System.Drawing.Point(73, 36)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(76, 16)
        Me.LabelControl2.TabIndex = 4
        Me.LabelControl2.Text = "เลขที่ใบเบิก :"
        '
        'ChkSubmakerFlag
        '
        Me.ChkSubmakerFlag.Location = New System.Drawing.Point(153, 173)
        Me.ChkSubmakerFlag.Name = "ChkSubmakerFlag"
        Me.ChkSubmakerFlag.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkSubmakerFlag.Properties.Appearance.Options.UseFont = True
        Me.ChkSubmakerFlag.Properties.Caption = "ใช่"
        Me.ChkSubmakerFlag.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Checked
        Me.ChkSubmakerFlag.Size = New System.Drawing.Size(137, 21)
        Me.ChkSubmakerFlag.TabIndex = 23
        '
        'TbxRefNo
        '
        Me.TbxRefNo.EnterMoveNextControl = True
        Me.TbxRefNo.Location = New System.Drawing.Point(155, 31)
        Me.TbxRefNo.Name = "TbxRefNo"
        Me.TbxRefNo.Properties.Appearance.BackColor = System.Drawing.Color.PeachPuff
        Me.TbxRefNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxRefNo.Properties.Appearance.Options.UseBackColor = True
        Me.TbxRefNo.Properties.Appearance.Options.UseFont = True
        Me.TbxRefNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxRefNo.Properties.Mask.EditMask = "[A-Z0-9][0-9]{6,7}"
        Me.TbxRefNo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxRefNo.Size = New System.Drawing.Size(95, 24)
        Me.TbxRefNo.TabIndex = 5
        '
        'TbxGName
        '
        Me.TbxGName.Enabled = False
        Me.TbxGName.EnterMoveNextControl = True
        Me.TbxGName.Location = New System.Drawing.Point(256, 143)
        Me.TbxGName.Name = "TbxGName"
        Me.TbxGName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxGName.Properties.Appearance.Options.UseFont = True
        Me.TbxGName.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxGName.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TbxGName.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TbxGName.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TbxGName.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxGName.Size = New System.Drawing.Size(501, 24)
        Me.TbxGName.TabIndex = 21
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.Location = New System.Drawing.Point(342, 65)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(40, 16)
        Me.LabelControl3.TabIndex = 11
        Me.LabelControl3.Text = "ผู้เบิก :"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseTextOptions = True
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl8.Location = New System.Drawing.Point(83, 147)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(66, 16)
        Me.LabelControl8.TabIndex = 19
        Me.LabelControl8.Text = "หน่วยงาน :"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.Location = New System.Drawing.Point(77, 91)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl4.TabIndex = 14
        Me.LabelControl4.Text = "เบิกไปใช้ที่ :"
        '
        'TbxMCName
        '
        Me.TbxMCName.Enabled = False
        Me.TbxMCName.EnterMoveNextControl = True
        Me.TbxMCName.Location = New System.Drawing.Point(256, 87)
        Me.TbxMCName.Name = "TbxMCName"
        Me.TbxMCName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxMCName.Properties.Appearance.Options.UseFont = True
        Me.TbxMCName.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxMCName.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TbxMCName.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TbxMCName.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TbxMCName.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxMCName.Size = New System.Drawing.Size(501, 24)
        Me.TbxMCName.TabIndex = 16
        '
        'TbxJobNo
        '
        Me.TbxJobNo.EnterMoveNextControl = True
        Me.TbxJobNo.Location = New System.Drawing.Point(155, 115)
        Me.TbxJobNo.Name = "TbxJobNo"
        Me.TbxJobNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxJobNo.Properties.Appearance.Options.UseFont = True
        Me.TbxJobNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxJobNo.Size = New System.Drawing.Size(95, 24)
        Me.TbxJobNo.TabIndex = 18
        '
        'TbxEmpName
        '
        Me.TbxEmpName.Enabled = False
        Me.TbxEmpName.EnterMoveNextControl = True
        Me.TbxEmpName.Location = New System.Drawing.Point(488, 60)
        Me.TbxEmpName.Name = "TbxEmpName"
        Me.TbxEmpName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxEmpName.Properties.Appearance.Options.UseFont = True
        Me.TbxEmpName.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxEmpName.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TbxEmpName.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TbxEmpName.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TbxEmpName.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxEmpName.Size = New System.Drawing.Size(269, 24)
        Me.TbxEmpName.TabIndex = 13
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseTextOptions = True
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl5.Location = New System.Drawing.Point(32, 119)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(117, 16)
        Me.LabelControl5.TabIndex = 17
        Me.LabelControl5.Text = "ตามเลขที่ใบสั่งงาน :"
        '
        'TextEdit3
        '
        Me.TextEdit3.EditValue = "หน่วย"
        Me.TextEdit3.Enabled = False
        Me.TextEdit3.Location = New System.Drawing.Point(599, 10)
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
        Me.TextEdit3.Size = New System.Drawing.Size(53, 20)
        Me.TextEdit3.TabIndex = 21
        '
        'TbxPunit
        '
        Me.TbxPunit.Enabled = False
        Me.TbxPunit.EnterMoveNextControl = True
        Me.TbxPunit.Location = New System.Drawing.Point(599, 30)
        Me.TbxPunit.Name = "TbxPunit"
        Me.TbxPunit.Properties.ReadOnly = True
        Me.TbxPunit.Size = New System.Drawing.Size(53, 20)
        Me.TbxPunit.TabIndex = 22
        Me.TbxPunit.TabStop = False
        '
        'TextEdit14
        '
        Me.TextEdit14.EditValue = "รหัสสินค้าแยกประเภท"
        Me.TextEdit14.Enabled = False
        Me.TextEdit14.Location = New System.Drawing.Point(59, 10)
        Me.TextEdit14.Name = "TextEdit14"
        Me.TextEdit14.Properties.Appearance.BackColor = System.Drawing.Color.Silver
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
        Me.TextEdit14.Size = New System.Drawing.Size(116, 20)
        Me.TextEdit14.TabIndex = 1
        '
        'TbxGPCODE
        '
        Me.TbxGPCODE.Location = New System.Drawing.Point(59, 28)
        Me.TbxGPCODE.Name = "TbxGPCODE"
        Me.TbxGPCODE.Size = New System.Drawing.Size(116, 23)
        Me.TbxGPCODE.TabIndex = 9
        '
        'tbxGRQTY
        '
        Me.tbxGRQTY.Enabled = False
        Me.tbxGRQTY.EnterMoveNextControl = True
        Me.tbxGRQTY.Location = New System.Drawing.Point(746, -1)
        Me.tbxGRQTY.Name = "tbxGRQTY"
        Me.tbxGRQTY.Size = New System.Drawing.Size(64, 20)
        Me.tbxGRQTY.TabIndex = 20
        Me.tbxGRQTY.TabStop = False
        Me.tbxGRQTY.Visible = False
        '
        'tbxGItem
        '
        Me.tbxGItem.Enabled = False
        Me.tbxGItem.EnterMoveNextControl = True
        Me.tbxGItem.Location = New System.Drawing.Point(10, 30)
        Me.tbxGItem.Name = "tbxGItem"
        Me.tbxGItem.Properties.Mask.EditMask = "[1-9]|[1-9][0-9]+"
        Me.tbxGItem.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.tbxGItem.Size = New System.Drawing.Size(50, 20)
        Me.tbxGItem.TabIndex = 8
        '
        'TextEdit2
        '
        Me.TextEdit2.EditValue = "ลำดับที่"
        Me.TextEdit2.Enabled = False
        Me.TextEdit2.Location = New System.Drawing.Point(10, 10)
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.Properties.Appearance.BackColor = System.Drawing.Color.Silver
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
        Me.TextEdit2.Size = New System.Drawing.Size(50, 20)
        Me.TextEdit2.TabIndex = 0
        '
        'BtnGUpdate
        '
        Me.BtnGUpdate.Image = My.Resources.Resources.button_ok20
        Me.BtnGUpdate.Location = New System.Drawing.Point(758, 25)
        Me.BtnGUpdate.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.BtnGUpdate.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BtnGUpdate.Name = "BtnGUpdate"
        Me.BtnGUpdate.Size = New System.Drawing.Size(30, 24)
        Me.BtnGUpdate.TabIndex = 17
        '
        'btnGDelete
        '
        Me.btnGDelete.Image = My.Resources.Resources.delete_16x16
        Me.btnGDelete.Location = New System.Drawing.Point(789, 25)
        Me.btnGDelete.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.btnGDelete.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnGDelete.Name = "btnGDelete"
        Me.btnGDelete.Size = New System.Drawing.Size(30, 24)
        Me.btnGDelete.TabIndex = 18
        '
        'btnGAdd
        '
        Me.btnGAdd.Image = My.Resources.Resources.add_16x16
        Me.btnGAdd.Location = New System.Drawing.Point(727, 25)
        Me.btnGAdd.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.btnGAdd.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnGAdd.Name = "btnGAdd"
        Me.btnGAdd.Size = New System.Drawing.Size(30, 24)
        Me.btnGAdd.TabIndex = 16
        '
        'TextEdit1
        '
        Me.TextEdit1.EditValue = "ราคาต่อหน่วย"
        Me.TextEdit1.Enabled = False
        Me.TextEdit1.Location = New System.Drawing.Point(521, 10)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Silver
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
        Me.TextEdit1.Size = New System.Drawing.Size(79, 20)
        Me.TextEdit1.TabIndex = 6
        '
        'tbxGPRC
        '
        Me.tbxGPRC.EnterMoveNextControl = True
        Me.tbxGPRC.Location = New System.Drawing.Point(521, 30)
        Me.tbxGPRC.Name = "tbxGPRC"
        Me.tbxGPRC.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.tbxGPRC.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.tbxGPRC.Properties.DisplayFormat.FormatString = "n6"
        Me.tbxGPRC.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.tbxGPRC.Properties.EditFormat.FormatString = "n6"
        Me.tbxGPRC.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.tbxGPRC.Properties.Mask.EditMask = "n6"
        Me.tbxGPRC.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.tbxGPRC.Size = New System.Drawing.Size(79, 20)
        Me.tbxGPRC.TabIndex = 14
        '
        'TextEdit9
        '
        Me.TextEdit9.EditValue = "รหัสบัญชี"
        Me.TextEdit9.Enabled = False
        Me.TextEdit9.Location = New System.Drawing.Point(651, 10)
        Me.TextEdit9.Name = "TextEdit9"
        Me.TextEdit9.Properties.Appearance.BackColor = System.Drawing.Color.Silver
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
        Me.TextEdit9.TabIndex = 7
        '
        'TextEdit10
        '
        Me.TextEdit10.EditValue = "จำนวนเบิก"
        Me.TextEdit10.Enabled = False
        Me.TextEdit10.Location = New System.Drawing.Point(457, 10)
        Me.TextEdit10.Name = "TextEdit10"
        Me.TextEdit10.Properties.Appearance.BackColor = System.Drawing.Color.Silver
        Me.TextEdit10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit10.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit10.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit10.Properties.Appearance.Options.UseFont = True
        Me.TextEdit10.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit10.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit10.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit10.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit10.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit10.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit10.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit10.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit10.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit10.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit10.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit10.Size = New System.Drawing.Size(65, 20)
        Me.TextEdit10.TabIndex = 5
        '
        'TextEdit11
        '
        Me.TextEdit11.EditValue = "จำนวนคงคลัง"
        Me.TextEdit11.Enabled = False
        Me.TextEdit11.Location = New System.Drawing.Point(378, 10)
        Me.TextEdit11.Name = "TextEdit11"
        Me.TextEdit11.Properties.Appearance.BackColor = System.Drawing.Color.Silver
        Me.TextEdit11.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit11.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit11.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit11.Properties.Appearance.Options.UseFont = True
        Me.TextEdit11.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit11.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit11.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit11.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.TextEdit11.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit11.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit11.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit11.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit11.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit11.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit11.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit11.Size = New System.Drawing.Size(80, 20)
        Me.TextEdit11.TabIndex = 4
        '
        'TextEdit12
        '
        Me.TextEdit12.EditValue = "ขนาด, ยี่ห้อ"
        Me.TextEdit12.Enabled = False
        Me.TextEdit12.Location = New System.Drawing.Point(276, 10)
        Me.TextEdit12.Name = "TextEdit12"
        Me.TextEdit12.Properties.Appearance.BackColor = System.Drawing.Color.Silver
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
        Me.TextEdit12.Size = New System.Drawing.Size(103, 20)
        Me.TextEdit12.TabIndex = 3
        '
        'TextEdit13
        '
        Me.TextEdit13.EditValue = "รายการสินค้า"
        Me.TextEdit13.Enabled = False
        Me.TextEdit13.Location = New System.Drawing.Point(174, 10)
        Me.TextEdit13.Name = "TextEdit13"
        Me.TextEdit13.Properties.Appearance.BackColor = System.Drawing.Color.Silver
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
        Me.TextEdit13.Size = New System.Drawing.Size(103, 20)
        Me.TextEdit13.TabIndex = 2
        '
        'tbxGACODE
        '
        Me.tbxGACODE.Enabled = False
        Me.tbxGACODE.EnterMoveNextControl = True
        Me.tbxGACODE.Location = New System.Drawing.Point(651, 30)
        Me.tbxGACODE.Name = "tbxGACODE"
        Me.tbxGACODE.Size = New System.Drawing.Size(74, 20)
        Me.tbxGACODE.TabIndex = 15
        '
        'tbxGQTY
        '
        Me.tbxGQTY.EnterMoveNextControl = True
        Me.tbxGQTY.Location = New System.Drawing.Point(457, 30)
        Me.tbxGQTY.Name = "tbxGQTY"
        Me.tbxGQTY.Properties.Appearance.Options.UseTextOptions = True
        Me.tbxGQTY.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.tbxGQTY.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.tbxGQTY.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.tbxGQTY.Properties.Mask.EditMask = "n"
        Me.tbxGQTY.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.tbxGQTY.Size = New System.Drawing.Size(65, 20)
        Me.tbxGQTY.TabIndex = 13
        '
        'tbxGPQTY
        '
        Me.tbxGPQTY.Enabled = False
        Me.tbxGPQTY.EnterMoveNextControl = True
        Me.tbxGPQTY.Location = New System.Drawing.Point(378, 30)
        Me.tbxGPQTY.Name = "tbxGPQTY"
        Me.tbxGPQTY.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.tbxGPQTY.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.tbxGPQTY.Properties.DisplayFormat.FormatString = "n2"
        Me.tbxGPQTY.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.tbxGPQTY.Properties.EditFormat.FormatString = "n2"
        Me.tbxGPQTY.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.tbxGPQTY.Properties.Mask.EditMask = "n"
        Me.tbxGPQTY.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.tbxGPQTY.Size = New System.Drawing.Size(80, 20)
        Me.tbxGPQTY.TabIndex = 12
        '
        'tbxGPSIZE
        '
        Me.tbxGPSIZE.Enabled = False
        Me.tbxGPSIZE.EnterMoveNextControl = True
        Me.tbxGPSIZE.Location = New System.Drawing.Point(276, 30)
        Me.tbxGPSIZE.Name = "tbxGPSIZE"
        Me.tbxGPSIZE.Size = New System.Drawing.Size(103, 20)
        Me.tbxGPSIZE.TabIndex = 11
        '
        'tbxGPNAME
        '
        Me.tbxGPNAME.Enabled = False
        Me.tbxGPNAME.EnterMoveNextControl = True
        Me.tbxGPNAME.Location = New System.Drawing.Point(174, 30)
        Me.tbxGPNAME.Name = "tbxGPNAME"
        Me.tbxGPNAME.Size = New System.Drawing.Size(103, 20)
        Me.tbxGPNAME.TabIndex = 10
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(0, 55)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(820, 246)
        Me.GridControl1.TabIndex = 19
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1, Me.DataTable3, Me.DataTable2})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn17, Me.DataColumn23, Me.DataColumn25, Me.DataColumn26})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "ITEM"
        Me.DataColumn8.DataType = GetType(Integer)
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "PCODE"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "PNAME"
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "PSIZE"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "QTY"
        Me.DataColumn12.DataType = GetType(Decimal)
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "PRC"
        Me.DataColumn13.DataType = GetType(Decimal)
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "ACODE"
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "RQTY"
        Me.DataColumn15.DataType = GetType(Decimal)
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "PQTY"
        Me.DataColumn17.DataType = GetType(Decimal)
        '
        'DataColumn23
        '
        Me.DataColumn23.ColumnName = "RECORD_NO"
        Me.DataColumn23.DataType = GetType(Integer)
        '
        'DataColumn25
        '
        Me.DataColumn25.ColumnName = "PUNIT"
        '
        'DataColumn26
        '
        Me.DataColumn26.ColumnName = "db_flag"
        '
        'DataTable3
        '
        Me.DataTable3.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn18, Me.DataColumn19, Me.DataColumn20, Me.DataColumn21})
        Me.DataTable3.TableName = "Table3"
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "REFNO"
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "ITEM"
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "PCODE"
        '
        'DataColumn21
        '
        Me.DataColumn21.ColumnName = "YEAR"
        '
        'DataTable2
        '
        Me.DataTable2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn16, Me.DataColumn22, Me.DataColumn24})
        Me.DataTable2.TableName = "Table2"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "ITEM"
        Me.DataColumn1.DataType = GetType(Integer)
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "PCODE"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "PNAME"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "PSIZE"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "QTY"
        Me.DataColumn5.DataType = GetType(Decimal)
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "PRC"
        Me.DataColumn6.DataType = GetType(Decimal)
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "ACODE"
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "RQTY"
        Me.DataColumn16.DataType = GetType(Decimal)
        '
        'DataColumn22
        '
        Me.DataColumn22.ColumnName = "PQTY"
        Me.DataColumn22.DataType = GetType(Decimal)
        '
        'DataColumn24
        '
        Me.DataColumn24.ColumnName = "RECORD_NO"
        Me.DataColumn24.DataType = GetType(Integer)
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colITEM, Me.colPCODE, Me.colPNAME, Me.colPSIZE, Me.colRQTY, Me.colQTY, Me.colPRC, Me.colACODE, Me.colPUNIT})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowDetailButtons = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        Me.GridView1.OptionsView.ShowPreviewLines = False
        '
        'colITEM
        '
        Me.colITEM.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.colITEM.AppearanceHeader.Options.UseFont = True
        Me.colITEM.AppearanceHeader.Options.UseTextOptions = True
        Me.colITEM.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colITEM.Caption = "ลำดับที่"
        Me.colITEM.FieldName = "ITEM"
        Me.colITEM.Name = "colITEM"
        Me.colITEM.OptionsColumn.AllowEdit = False
        Me.colITEM.Visible = True
        Me.colITEM.VisibleIndex = 0
        Me.colITEM.Width = 59
        '
        'colPCODE
        '
        Me.colPCODE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.colPCODE.AppearanceHeader.Options.UseFont = True
        Me.colPCODE.AppearanceHeader.Options.UseTextOptions = True
        Me.colPCODE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPCODE.Caption = "รหัสสินค้าแยกประเภท"
        Me.colPCODE.FieldName = "PCODE"
        Me.colPCODE.Name = "colPCODE"
        Me.colPCODE.OptionsColumn.AllowEdit = False
        Me.colPCODE.Visible = True
        Me.colPCODE.VisibleIndex = 1
        Me.colPCODE.Width = 131
        '
        'colPNAME
        '
        Me.colPNAME.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.colPNAME.AppearanceHeader.Options.UseFont = True
        Me.colPNAME.AppearanceHeader.Options.UseTextOptions = True
        Me.colPNAME.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPNAME.Caption = "รายการสินค้า"
        Me.colPNAME.FieldName = "PNAME"
        Me.colPNAME.Name = "colPNAME"
        Me.colPNAME.OptionsColumn.AllowEdit = False
        Me.colPNAME.Visible = True
        Me.colPNAME.VisibleIndex = 2
        Me.colPNAME.Width = 155
        '
        'colPSIZE
        '
        Me.colPSIZE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.colPSIZE.AppearanceHeader.Options.UseFont = True
        Me.colPSIZE.AppearanceHeader.Options.UseTextOptions = True
        Me.colPSIZE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPSIZE.Caption = "ขนาด, ยี่ห้อ"
        Me.colPSIZE.FieldName = "PSIZE"
        Me.colPSIZE.Name = "colPSIZE"
        Me.colPSIZE.OptionsColumn.AllowEdit = False
        Me.colPSIZE.Visible = True
        Me.colPSIZE.VisibleIndex = 3
        Me.colPSIZE.Width = 105
        '
        'colRQTY
        '
        Me.colRQTY.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.colRQTY.AppearanceHeader.Options.UseFont = True
        Me.colRQTY.AppearanceHeader.Options.UseTextOptions = True
        Me.colRQTY.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRQTY.Caption = "จำนวนคงคลัง"
        Me.colRQTY.DisplayFormat.FormatString = "n2"
        Me.colRQTY.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRQTY.FieldName = "PQTY"
        Me.colRQTY.Name = "colRQTY"
        Me.colRQTY.OptionsColumn.AllowEdit = False
        Me.colRQTY.Visible = True
        Me.colRQTY.VisibleIndex = 4
        Me.colRQTY.Width = 95
        '
        'colQTY
        '
        Me.colQTY.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.colQTY.AppearanceHeader.Options.UseFont = True
        Me.colQTY.AppearanceHeader.Options.UseTextOptions = True
        Me.colQTY.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colQTY.Caption = "จำนวนเบิก"
        Me.colQTY.DisplayFormat.FormatString = "n2"
        Me.colQTY.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colQTY.FieldName = "QTY"
        Me.colQTY.Name = "colQTY"
        Me.colQTY.OptionsColumn.AllowEdit = False
        Me.colQTY.Visible = True
        Me.colQTY.VisibleIndex = 5
        Me.colQTY.Width = 77
        '
        'colPRC
        '
        Me.colPRC.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.colPRC.AppearanceHeader.Options.UseFont = True
        Me.colPRC.AppearanceHeader.Options.UseTextOptions = True
        Me.colPRC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPRC.Caption = "ราคาต่อหน่วย"
        Me.colPRC.DisplayFormat.FormatString = "n6"
        Me.colPRC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPRC.FieldName = "PRC"
        Me.colPRC.Name = "colPRC"
        Me.colPRC.OptionsColumn.AllowEdit = False
        Me.colPRC.Visible = True
        Me.colPRC.VisibleIndex = 6
        Me.colPRC.Width = 98
        '
        'colACODE
        '
        Me.colACODE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.colACODE.AppearanceHeader.Options.UseFont = True
        Me.colACODE.AppearanceHeader.Options.UseTextOptions = True
        Me.colACODE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colACODE.Caption = "รหัสบัญชี"
        Me.colACODE.FieldName = "ACODE"
        Me.colACODE.Name = "colACODE"
        Me.colACODE.OptionsColumn.AllowEdit = False
        Me.colACODE.Visible = True
        Me.colACODE.VisibleIndex = 8
        Me.colACODE.Width = 96
        '
        'colPUNIT
        '
        Me.colPUNIT.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colPUNIT.AppearanceHeader.Options.UseFont = True
        Me.colPUNIT.AppearanceHeader.Options.UseTextOptions = True
        Me.colPUNIT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPUNIT.Caption = "หน่วย"
        Me.colPUNIT.FieldName = "PUNIT"
        Me.colPUNIT.Name = "colPUNIT"
        Me.colPUNIT.Visible = True
        Me.colPUNIT.VisibleIndex = 7
        '
        'STP06
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(824, 653)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.btnCLEAR)
        Me.Controls.Add(Me.btnCANCEL)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.btnSAVE)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "STP06"
        Me.Text = "STP06 รายการเบิกของใช้ทั่วไปใน STORE"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.tbxUPDATE_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxUSER_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.TbxRefno2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRealDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLastNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkSubmakerFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRefNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxGName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMCName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxJobNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxEmpName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPunit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit14.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxGRQTY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxGItem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxGPRC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit13.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxGACODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxGQTY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxGPQTY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxGPSIZE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxGPNAME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
