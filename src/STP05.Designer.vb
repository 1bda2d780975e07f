Partial Class STP05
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
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.tbxPCODE = New DevExpress.XtraEditors.TextEdit
        Me.tbxOBJECT_NO = New DevExpress.XtraEditors.TextEdit
        Me.TbxRefNo = New DevExpress.XtraEditors.TextEdit
        Me.TbxSDate = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.TbxACODE = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.TbxOBJECT_PRC = New DevExpress.XtraEditors.TextEdit
        Me.TbxOBJECT_SIZE = New DevExpress.XtraEditors.TextEdit
        Me.TbxOBJECT_NAME = New DevExpress.XtraEditors.TextEdit
        Me.TbxQTY = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl
        Me.TbxLastNo = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit
        Me.ChkGSec = New DevExpress.XtraEditors.CheckEdit
        Me.tbxGItem = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit3 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit15 = New DevExpress.XtraEditors.TextEdit
        Me.tbxGOBJECT_NO = New DevExpress.XtraEditors.TextEdit
        Me.BtnGUpdate = New DevExpress.XtraEditors.SimpleButton
        Me.btnGDelete = New DevExpress.XtraEditors.SimpleButton
        Me.btnGAdd = New DevExpress.XtraEditors.SimpleButton
        Me.TextEdit4 = New DevExpress.XtraEditors.TextEdit
        Me.tbxGGCode = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit9 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit5 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit13 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit14 = New DevExpress.XtraEditors.TextEdit
        Me.tbxGGName = New DevExpress.XtraEditors.TextEdit
        Me.tbxGEmpName = New DevExpress.XtraEditors.TextEdit
        Me.tbxGEmpCode = New DevExpress.XtraEditors.TextEdit
        Me.tbxGNo = New DevExpress.XtraEditors.TextEdit
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.DataSet1 = New System.Data.DataSet
        Me.DataTable1 = New System.Data.DataTable
        Me.DataColumn4 = New System.Data.DataColumn
        Me.DataColumn8 = New System.Data.DataColumn
        Me.DataColumn9 = New System.Data.DataColumn
        Me.DataColumn10 = New System.Data.DataColumn
        Me.DataColumn11 = New System.Data.DataColumn
        Me.DataColumn13 = New System.Data.DataColumn
        Me.DataColumn14 = New System.Data.DataColumn
        Me.DataColumn15 = New System.Data.DataColumn
        Me.DataColumn17 = New System.Data.DataColumn
        Me.DataTable2 = New System.Data.DataTable
        Me.DataColumn1 = New System.Data.DataColumn
        Me.DataColumn2 = New System.Data.DataColumn
        Me.DataColumn3 = New System.Data.DataColumn
        Me.DataColumn5 = New System.Data.DataColumn
        Me.DataColumn6 = New System.Data.DataColumn
        Me.DataColumn7 = New System.Data.DataColumn
        Me.DataColumn12 = New System.Data.DataColumn
        Me.DataColumn16 = New System.Data.DataColumn
        Me.DataColumn18 = New System.Data.DataColumn
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colITEM = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colOBJ = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colGNO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colEMP_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colEMP_NAME = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colGCODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colGNAME = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colGSEC = New DevExpress.XtraGrid.Columns.GridColumn
        Me.rptGSec = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.colRECORD_NO = New DevExpress.XtraGrid.Columns.GridColumn
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.tbxUPDATE_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxUSER_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.tbxPCODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxOBJECT_NO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRefNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxACODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOBJECT_PRC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOBJECT_SIZE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOBJECT_NAME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxQTY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLastNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkGSec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxGItem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit15.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxGOBJECT_NO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxGGCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit14.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxGGName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxGEmpName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxGEmpCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxGNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptGSec, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCLEAR
        '
        Me.btnCLEAR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCLEAR.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnCLEAR.Appearance.Options.UseFont = True
        Me.btnCLEAR.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnCLEAR.Image = My.Resources.Resources.refresh_32
        Me.btnCLEAR.Location = New System.Drawing.Point(750, 600)
        Me.btnCLEAR.Name = "btnCLEAR"
        Me.btnCLEAR.Size = New System.Drawing.Size(115, 42)
        Me.btnCLEAR.TabIndex = 45
        Me.btnCLEAR.Text = "Clear"
        '
        'btnCANCEL
        '
        Me.btnCANCEL.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCANCEL.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnCANCEL.Appearance.Options.UseFont = True
        Me.btnCANCEL.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnCANCEL.Image = My.Resources.Resources.Critical32
        Me.btnCANCEL.Location = New System.Drawing.Point(12, 600)
        Me.btnCANCEL.Name = "btnCANCEL"
        Me.btnCANCEL.Size = New System.Drawing.Size(115, 42)
        Me.btnCANCEL.TabIndex = 44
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
        Me.GroupControl1.Location = New System.Drawing.Point(133, 600)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(486, 42)
        Me.GroupControl1.TabIndex = 42
        Me.GroupControl1.Text = "GroupControl1"
        '
        'tbxUPDATE_DATE
        '
        Me.tbxUPDATE_DATE.Enabled = False
        Me.tbxUPDATE_DATE.Location = New System.Drawing.Point(284, 10)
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
        Me.tbxUPDATE_DATE.TabIndex = 1
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseTextOptions = True
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl7.Location = New System.Drawing.Point(197, 13)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(81, 16)
        Me.LabelControl7.TabIndex = 15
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
        Me.tbxUSER_ID.TabIndex = 0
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
        Me.LabelControl6.TabIndex = 13
        Me.LabelControl6.Text = "User ID :"
        '
        'btnSAVE
        '
        Me.btnSAVE.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSAVE.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnSAVE.Appearance.Options.UseFont = True
        Me.btnSAVE.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnSAVE.Image = My.Resources.Resources.diskette_32_Green
        Me.btnSAVE.Location = New System.Drawing.Point(625, 600)
        Me.btnSAVE.Name = "btnSAVE"
        Me.btnSAVE.Size = New System.Drawing.Size(115, 42)
        Me.btnSAVE.TabIndex = 43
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
        Me.Panel1.Size = New System.Drawing.Size(877, 70)
        Me.Panel1.TabIndex = 41
        '
        'lblScreenName
        '
        Me.lblScreenName.Appearance.Font = New System.Drawing.Font("Browallia New", 24.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScreenName.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblScreenName.Appearance.Options.UseFont = True
        Me.lblScreenName.Appearance.Options.UseForeColor = True
        Me.lblScreenName.Location = New System.Drawing.Point(23, 16)
        Me.lblScreenName.Name = "lblScreenName"
        Me.lblScreenName.Size = New System.Drawing.Size(461, 41)
        Me.lblScreenName.TabIndex = 0
        Me.lblScreenName.Text = "STP05  รายการเบิกของใช้ส่วนตัวจากการสั่งซื้อ"
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = My.Resources.Resources.header_logo
        Me.PictureBox1.Location = New System.Drawing.Point(807, 0)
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
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 76)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl8)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.tbxPCODE)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.tbxOBJECT_NO)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.TbxRefNo)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.TbxSDate)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl12)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.TbxACODE)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl11)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl5)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.TbxOBJECT_PRC)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.TbxOBJECT_SIZE)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.TbxOBJECT_NAME)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.TbxQTY)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl10)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl9)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl4)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl3)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl2)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl1)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LabelControl16)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.TbxLastNo)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.TextEdit1)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.ChkGSec)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.tbxGItem)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.TextEdit3)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.TextEdit15)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.tbxGOBJECT_NO)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.BtnGUpdate)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.btnGDelete)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.btnGAdd)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.TextEdit4)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.tbxGGCode)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.TextEdit9)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.TextEdit5)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.TextEdit13)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.TextEdit14)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.tbxGGName)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.tbxGEmpName)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.tbxGEmpCode)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.tbxGNo)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GridControl1)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(877, 519)
        Me.SplitContainerControl1.SplitterPosition = 161
        Me.SplitContainerControl1.TabIndex = 47
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseTextOptions = True
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl8.Location = New System.Drawing.Point(236, 38)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(255, 16)
        Me.LabelControl8.TabIndex = 48
        Me.LabelControl8.Text = "[MMDDNNN -ถ้ากรอกใหม่เว้นว่างที่ช่องเลขที่รับ]"
        '
        'tbxPCODE
        '
        Me.tbxPCODE.Enabled = False
        Me.tbxPCODE.EnterMoveNextControl = True
        Me.tbxPCODE.Location = New System.Drawing.Point(389, 64)
        Me.tbxPCODE.Name = "tbxPCODE"
        Me.tbxPCODE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbxPCODE.Properties.Appearance.Options.UseFont = True
        Me.tbxPCODE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.tbxPCODE.Properties.ReadOnly = True
        Me.tbxPCODE.Size = New System.Drawing.Size(102, 24)
        Me.tbxPCODE.TabIndex = 69
        '
        'tbxOBJECT_NO
        '
        Me.tbxOBJECT_NO.EnterMoveNextControl = True
        Me.tbxOBJECT_NO.Location = New System.Drawing.Point(136, 64)
        Me.tbxOBJECT_NO.Name = "tbxOBJECT_NO"
        Me.tbxOBJECT_NO.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbxOBJECT_NO.Properties.Appearance.Options.UseFont = True
        Me.tbxOBJECT_NO.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.tbxOBJECT_NO.Size = New System.Drawing.Size(95, 24)
        Me.tbxOBJECT_NO.TabIndex = 68
        '
        'TbxRefNo
        '
        Me.TbxRefNo.EnterMoveNextControl = True
        Me.TbxRefNo.Location = New System.Drawing.Point(136, 34)
        Me.TbxRefNo.Name = "TbxRefNo"
        Me.TbxRefNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxRefNo.Properties.Appearance.Options.UseFont = True
        Me.TbxRefNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxRefNo.Properties.Mask.EditMask = "[A-Z0-9][0-9]{6,7}"
        Me.TbxRefNo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxRefNo.Size = New System.Drawing.Size(95, 24)
        Me.TbxRefNo.TabIndex = 67
        '
        'TbxSDate
        '
        Me.TbxSDate.EnterMoveNextControl = True
        Me.TbxSDate.Location = New System.Drawing.Point(136, 4)
        Me.TbxSDate.Name = "TbxSDate"
        Me.TbxSDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxSDate.Properties.Appearance.Options.UseFont = True
        Me.TbxSDate.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxSDate.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Strong
        Me.TbxSDate.Properties.Mask.EditMask = "([012]?[1-9]|[123]0|31)/(0?[1-9]|1[012])/([123][0-9])?[0-9][0-9]"
        Me.TbxSDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxSDate.Size = New System.Drawing.Size(95, 24)
        Me.TbxSDate.TabIndex = 66
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.DarkRed
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseForeColor = True
        Me.LabelControl12.Location = New System.Drawing.Point(237, 128)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(370, 16)
        Me.LabelControl12.TabIndex = 65
        Me.LabelControl12.Text = "(12310,12410,12610,41430..)   * = เบิกเข้าแผนกหรือหน่วย "
        '
        'TbxACODE
        '
        Me.TbxACODE.Location = New System.Drawing.Point(136, 124)
        Me.TbxACODE.Name = "TbxACODE"
        Me.TbxACODE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxACODE.Properties.Appearance.Options.UseFont = True
        Me.TbxACODE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxACODE.Size = New System.Drawing.Size(95, 24)
        Me.TbxACODE.TabIndex = 64
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseTextOptions = True
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl11.Location = New System.Drawing.Point(44, 128)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(86, 16)
        Me.LabelControl11.TabIndex = 63
        Me.LabelControl11.Text = "รหัสบัญชีเบิก :"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseTextOptions = True
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl5.Location = New System.Drawing.Point(754, 98)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(25, 16)
        Me.LabelControl5.TabIndex = 62
        Me.LabelControl5.Text = "บาท"
        '
        'TbxOBJECT_PRC
        '
        Me.TbxOBJECT_PRC.Location = New System.Drawing.Point(653, 94)
        Me.TbxOBJECT_PRC.Name = "TbxOBJECT_PRC"
        Me.TbxOBJECT_PRC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxOBJECT_PRC.Properties.Appearance.Options.UseFont = True
        Me.TbxOBJECT_PRC.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxOBJECT_PRC.Properties.ReadOnly = True
        Me.TbxOBJECT_PRC.Size = New System.Drawing.Size(95, 24)
        Me.TbxOBJECT_PRC.TabIndex = 61
        '
        'TbxOBJECT_SIZE
        '
        Me.TbxOBJECT_SIZE.Location = New System.Drawing.Point(237, 94)
        Me.TbxOBJECT_SIZE.Name = "TbxOBJECT_SIZE"
        Me.TbxOBJECT_SIZE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxOBJECT_SIZE.Properties.Appearance.Options.UseFont = True
        Me.TbxOBJECT_SIZE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxOBJECT_SIZE.Properties.ReadOnly = True
        Me.TbxOBJECT_SIZE.Size = New System.Drawing.Size(410, 24)
        Me.TbxOBJECT_SIZE.TabIndex = 60
        '
        'TbxOBJECT_NAME
        '
        Me.TbxOBJECT_NAME.Location = New System.Drawing.Point(136, 94)
        Me.TbxOBJECT_NAME.Name = "TbxOBJECT_NAME"
        Me.TbxOBJECT_NAME.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxOBJECT_NAME.Properties.Appearance.Options.UseFont = True
        Me.TbxOBJECT_NAME.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxOBJECT_NAME.Properties.ReadOnly = True
        Me.TbxOBJECT_NAME.Size = New System.Drawing.Size(95, 24)
        Me.TbxOBJECT_NAME.TabIndex = 59
        '
        'TbxQTY
        '
        Me.TbxQTY.Location = New System.Drawing.Point(653, 64)
        Me.TbxQTY.Name = "TbxQTY"
        Me.TbxQTY.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxQTY.Properties.Appearance.Options.UseFont = True
        Me.TbxQTY.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxQTY.Properties.ReadOnly = True
        Me.TbxQTY.Size = New System.Drawing.Size(95, 24)
        Me.TbxQTY.TabIndex = 58
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseTextOptions = True
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl10.Location = New System.Drawing.Point(576, 68)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(71, 16)
        Me.LabelControl10.TabIndex = 57
        Me.LabelControl10.Text = "จำนวนเบิก :"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseTextOptions = True
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl9.Location = New System.Drawing.Point(280, 67)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(103, 16)
        Me.LabelControl9.TabIndex = 56
        Me.LabelControl9.Text = "รหัสแยกประเภท :"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.Location = New System.Drawing.Point(42, 98)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(88, 16)
        Me.LabelControl4.TabIndex = 55
        Me.LabelControl4.Text = "รายการสินค้า :"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.Location = New System.Drawing.Point(41, 68)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(89, 16)
        Me.LabelControl3.TabIndex = 54
        Me.LabelControl3.Text = "เลขที่วัสดุหลัก :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.Location = New System.Drawing.Point(54, 39)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(76, 16)
        Me.LabelControl2.TabIndex = 53
        Me.LabelControl2.Text = "เลขที่ใบเบิก :"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.Location = New System.Drawing.Point(59, 8)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(71, 16)
        Me.LabelControl1.TabIndex = 52
        Me.LabelControl1.Text = "ประจำวันที่ :"
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Appearance.Options.UseTextOptions = True
        Me.LabelControl16.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl16.Location = New System.Drawing.Point(507, 38)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(140, 16)
        Me.LabelControl16.TabIndex = 2
        Me.LabelControl16.Text = "เลขที่ใบเบิกครั้งหลังสุด :"
        '
        'TbxLastNo
        '
        Me.TbxLastNo.Enabled = False
        Me.TbxLastNo.EnterMoveNextControl = True
        Me.TbxLastNo.Location = New System.Drawing.Point(653, 33)
        Me.TbxLastNo.Name = "TbxLastNo"
        Me.TbxLastNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxLastNo.Properties.Appearance.Options.UseFont = True
        Me.TbxLastNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TbxLastNo.Size = New System.Drawing.Size(95, 24)
        Me.TbxLastNo.TabIndex = 3
        '
        'TextEdit1
        '
        Me.TextEdit1.EditValue = "เบิกเข้าแผนก/หน่วย"
        Me.TextEdit1.Enabled = False
        Me.TextEdit1.Location = New System.Drawing.Point(664, 10)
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
        Me.TextEdit1.Size = New System.Drawing.Size(108, 20)
        Me.TextEdit1.TabIndex = 19
        '
        'ChkGSec
        '
        Me.ChkGSec.Location = New System.Drawing.Point(710, 30)
        Me.ChkGSec.Name = "ChkGSec"
        Me.ChkGSec.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkGSec.Properties.Appearance.Options.UseFont = True
        Me.ChkGSec.Properties.Caption = ""
        Me.ChkGSec.Size = New System.Drawing.Size(28, 21)
        Me.ChkGSec.TabIndex = 18
        '
        'tbxGItem
        '
        Me.tbxGItem.EnterMoveNextControl = True
        Me.tbxGItem.Location = New System.Drawing.Point(21, 29)
        Me.tbxGItem.Name = "tbxGItem"
        Me.tbxGItem.Properties.Mask.EditMask = "[1-9]|[1-9][0-9]+"
        Me.tbxGItem.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.tbxGItem.Properties.ReadOnly = True
        Me.tbxGItem.Size = New System.Drawing.Size(50, 20)
        Me.tbxGItem.TabIndex = 7
        '
        'TextEdit3
        '
        Me.TextEdit3.EditValue = "ลำดับที่"
        Me.TextEdit3.Enabled = False
        Me.TextEdit3.Location = New System.Drawing.Point(21, 10)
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
        Me.TextEdit3.Size = New System.Drawing.Size(50, 20)
        Me.TextEdit3.TabIndex = 0
        '
        'TextEdit15
        '
        Me.TextEdit15.EditValue = "เล่ม/เลข"
        Me.TextEdit15.Enabled = False
        Me.TextEdit15.Location = New System.Drawing.Point(185, 10)
        Me.TextEdit15.Name = "TextEdit15"
        Me.TextEdit15.Properties.Appearance.BackColor = System.Drawing.Color.Silver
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
        Me.TextEdit15.Size = New System.Drawing.Size(72, 20)
        Me.TextEdit15.TabIndex = 2
        '
        'tbxGOBJECT_NO
        '
        Me.tbxGOBJECT_NO.Enabled = False
        Me.tbxGOBJECT_NO.EnterMoveNextControl = True
        Me.tbxGOBJECT_NO.Location = New System.Drawing.Point(70, 29)
        Me.tbxGOBJECT_NO.Name = "tbxGOBJECT_NO"
        Me.tbxGOBJECT_NO.Size = New System.Drawing.Size(116, 20)
        Me.tbxGOBJECT_NO.TabIndex = 8
        '
        'BtnGUpdate
        '
        Me.BtnGUpdate.Image = My.Resources.Resources.button_ok20
        Me.BtnGUpdate.Location = New System.Drawing.Point(809, 25)
        Me.BtnGUpdate.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.BtnGUpdate.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BtnGUpdate.Name = "BtnGUpdate"
        Me.BtnGUpdate.Size = New System.Drawing.Size(30, 24)
        Me.BtnGUpdate.TabIndex = 15
        '
        'btnGDelete
        '
        Me.btnGDelete.Image = My.Resources.Resources.delete_16x16
        Me.btnGDelete.Location = New System.Drawing.Point(840, 25)
        Me.btnGDelete.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.btnGDelete.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnGDelete.Name = "btnGDelete"
        Me.btnGDelete.Size = New System.Drawing.Size(30, 24)
        Me.btnGDelete.TabIndex = 16
        Me.btnGDelete.Visible = False
        '
        'btnGAdd
        '
        Me.btnGAdd.Image = My.Resources.Resources.add_16x16
        Me.btnGAdd.Location = New System.Drawing.Point(778, 25)
        Me.btnGAdd.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.btnGAdd.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnGAdd.Name = "btnGAdd"
        Me.btnGAdd.Size = New System.Drawing.Size(30, 24)
        Me.btnGAdd.TabIndex = 14
        Me.btnGAdd.Visible = False
        '
        'TextEdit4
        '
        Me.TextEdit4.EditValue = "หน่วย"
        Me.TextEdit4.Enabled = False
        Me.TextEdit4.Location = New System.Drawing.Point(464, 10)
        Me.TextEdit4.Name = "TextEdit4"
        Me.TextEdit4.Properties.Appearance.BackColor = System.Drawing.Color.Silver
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
        Me.TextEdit4.Size = New System.Drawing.Size(79, 20)
        Me.TextEdit4.TabIndex = 5
        '
        'tbxGGCode
        '
        Me.tbxGGCode.EnterMoveNextControl = True
        Me.tbxGGCode.Location = New System.Drawing.Point(464, 29)
        Me.tbxGGCode.Name = "tbxGGCode"
        Me.tbxGGCode.Size = New System.Drawing.Size(79, 20)
        Me.tbxGGCode.TabIndex = 12
        '
        'TextEdit9
        '
        Me.TextEdit9.EditValue = "ชื่อหน่วย"
        Me.TextEdit9.Enabled = False
        Me.TextEdit9.Location = New System.Drawing.Point(542, 10)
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
        Me.TextEdit9.Size = New System.Drawing.Size(123, 20)
        Me.TextEdit9.TabIndex = 6
        '
        'TextEdit5
        '
        Me.TextEdit5.EditValue = "ชื่อ"
        Me.TextEdit5.Enabled = False
        Me.TextEdit5.Location = New System.Drawing.Point(327, 10)
        Me.TextEdit5.Name = "TextEdit5"
        Me.TextEdit5.Properties.Appearance.BackColor = System.Drawing.Color.Silver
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
        Me.TextEdit5.Size = New System.Drawing.Size(138, 20)
        Me.TextEdit5.TabIndex = 4
        '
        'TextEdit13
        '
        Me.TextEdit13.EditValue = "ผู้เบิก"
        Me.TextEdit13.Enabled = False
        Me.TextEdit13.Location = New System.Drawing.Point(256, 10)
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
        Me.TextEdit13.Size = New System.Drawing.Size(72, 20)
        Me.TextEdit13.TabIndex = 3
        '
        'TextEdit14
        '
        Me.TextEdit14.EditValue = "เลขที่วัสดุ"
        Me.TextEdit14.Enabled = False
        Me.TextEdit14.Location = New System.Drawing.Point(70, 10)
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
        'tbxGGName
        '
        Me.tbxGGName.EnterMoveNextControl = True
        Me.tbxGGName.Location = New System.Drawing.Point(542, 29)
        Me.tbxGGName.Name = "tbxGGName"
        Me.tbxGGName.Size = New System.Drawing.Size(123, 20)
        Me.tbxGGName.TabIndex = 13
        '
        'tbxGEmpName
        '
        Me.tbxGEmpName.EnterMoveNextControl = True
        Me.tbxGEmpName.Location = New System.Drawing.Point(327, 29)
        Me.tbxGEmpName.Name = "tbxGEmpName"
        Me.tbxGEmpName.Size = New System.Drawing.Size(138, 20)
        Me.tbxGEmpName.TabIndex = 11
        '
        'tbxGEmpCode
        '
        Me.tbxGEmpCode.EnterMoveNextControl = True
        Me.tbxGEmpCode.Location = New System.Drawing.Point(256, 29)
        Me.tbxGEmpCode.Name = "tbxGEmpCode"
        Me.tbxGEmpCode.Size = New System.Drawing.Size(72, 20)
        Me.tbxGEmpCode.TabIndex = 10
        '
        'tbxGNo
        '
        Me.tbxGNo.EnterMoveNextControl = True
        Me.tbxGNo.Location = New System.Drawing.Point(185, 29)
        Me.tbxGNo.Name = "tbxGNo"
        Me.tbxGNo.Size = New System.Drawing.Size(72, 20)
        Me.tbxGNo.TabIndex = 9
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
        Me.GridControl1.Location = New System.Drawing.Point(0, 55)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.rptGSec})
        Me.GridControl1.Size = New System.Drawing.Size(873, 285)
        Me.GridControl1.TabIndex = 17
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1, Me.DataTable2})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn4, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn17})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "ITEM"
        Me.DataColumn4.DataType = GetType(Integer)
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "OBJECT_NO"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "GNO"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "EMP_CODE"
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "EMP_NAME"
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "GCODE"
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "GNAME"
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "GSEC"
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "RECORD_NO"
        Me.DataColumn17.DataType = GetType(Integer)
        '
        'DataTable2
        '
        Me.DataTable2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn12, Me.DataColumn16, Me.DataColumn18})
        Me.DataTable2.TableName = "Table2"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "ITEM"
        Me.DataColumn1.DataType = GetType(Integer)
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "OBJECT_NO"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "GNO"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "EMP_CODE"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "EMP_NAME"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "GCODE"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "GNAME"
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "GSEC"
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "RECORD_NO"
        Me.DataColumn18.DataType = GetType(Integer)
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colITEM, Me.colOBJ, Me.colGNO, Me.colEMP_CODE, Me.colEMP_NAME, Me.colGCODE, Me.colGNAME, Me.colGSEC, Me.colRECORD_NO})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colITEM
        '
        Me.colITEM.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colITEM.AppearanceHeader.Options.UseFont = True
        Me.colITEM.AppearanceHeader.Options.UseTextOptions = True
        Me.colITEM.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colITEM.Caption = "ที่"
        Me.colITEM.FieldName = "ITEM"
        Me.colITEM.Name = "colITEM"
        Me.colITEM.OptionsColumn.AllowEdit = False
        Me.colITEM.Visible = True
        Me.colITEM.VisibleIndex = 0
        Me.colITEM.Width = 48
        '
        'colOBJ
        '
        Me.colOBJ.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colOBJ.AppearanceHeader.Options.UseFont = True
        Me.colOBJ.AppearanceHeader.Options.UseTextOptions = True
        Me.colOBJ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOBJ.Caption = "เลขที่วัสดุ"
        Me.colOBJ.FieldName = "OBJECT_NO"
        Me.colOBJ.Name = "colOBJ"
        Me.colOBJ.OptionsColumn.AllowEdit = False
        Me.colOBJ.Visible = True
        Me.colOBJ.VisibleIndex = 1
        Me.colOBJ.Width = 104
        '
        'colGNO
        '
        Me.colGNO.Caption = "เล่ม/เลขที่"
        Me.colGNO.FieldName = "GNO"
        Me.colGNO.Name = "colGNO"
        Me.colGNO.Visible = True
        Me.colGNO.VisibleIndex = 2
        '
        'colEMP_CODE
        '
        Me.colEMP_CODE.Caption = "ผู้เบิก"
        Me.colEMP_CODE.FieldName = "EMP_CODE"
        Me.colEMP_CODE.Name = "colEMP_CODE"
        Me.colEMP_CODE.Visible = True
        Me.colEMP_CODE.VisibleIndex = 3
        '
        'colEMP_NAME
        '
        Me.colEMP_NAME.Caption = "ชื่อ"
        Me.colEMP_NAME.FieldName = "EMP_NAME"
        Me.colEMP_NAME.Name = "colEMP_NAME"
        Me.colEMP_NAME.Visible = True
        Me.colEMP_NAME.VisibleIndex = 4
        '
        'colGCODE
        '
        Me.colGCODE.Caption = "หน่วย"
        Me.colGCODE.FieldName = "GCODE"
        Me.colGCODE.Name = "colGCODE"
        Me.colGCODE.Visible = True
        Me.colGCODE.VisibleIndex = 5
        '
        'colGNAME
        '
        Me.colGNAME.Caption = "ชื่อหน่วย"
        Me.colGNAME.FieldName = "GNAME"
        Me.colGNAME.Name = "colGNAME"
        Me.colGNAME.Visible = True
        Me.colGNAME.VisibleIndex = 6
        '
        'colGSEC
        '
        Me.colGSEC.Caption = "เบิกเข้าแผนก/หน่วย"
        Me.colGSEC.ColumnEdit = Me.rptGSec
        Me.colGSEC.FieldName = "GSEC"
        Me.colGSEC.Name = "colGSEC"
        Me.colGSEC.Visible = True
        Me.colGSEC.VisibleIndex = 7
        '
        'rptGSec
        '
        Me.rptGSec.AutoHeight = False
        Me.rptGSec.Name = "rptGSec"
        Me.rptGSec.ValueChecked = "*"
        Me.rptGSec.ValueUnchecked = Nothing
        '
        'colRECORD_NO
        '
        Me.colRECORD_NO.Caption = "RECORD_NO"
        Me.colRECORD_NO.FieldName = "RECORD_NO"
        Me.colRECORD_NO.Name = "colRECORD_NO"
        Me.colRECORD_NO.Visible = True
        Me.colRECORD_NO.VisibleIndex = 8
        '
        'STP05
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(877, 645)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.btnCLEAR)
        Me.Controls.Add(Me.btnCANCEL)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.btnSAVE)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "STP05"
        Me.Text = "STP05  รายการเบิกของใช้ส่วนตัวจากการสั่งซื้อ"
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
        CType(Me.tbxPCODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxOBJECT_NO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRefNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxACODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOBJECT_PRC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOBJECT_SIZE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOBJECT_NAME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxQTY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLastNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkGSec.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxGItem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit15.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxGOBJECT_NO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxGGCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit13.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit14.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxGGName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxGEmpName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxGEmpCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxGNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rptGSec, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
