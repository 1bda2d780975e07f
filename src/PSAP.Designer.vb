<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PSAP
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim StyleFormatCondition1 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition
        Dim StyleFormatCondition2 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition
        Dim StyleFormatCondition3 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition
        Me.colSTATUS = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colAPPROVE_FLAG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colAPPROVE_ABLE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lblScreenName = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl
        Me.ChkNotApproveOnly = New DevExpress.XtraEditors.CheckEdit
        Me.CboMonth = New DevExpress.XtraEditors.ComboBoxEdit
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.TbxYear = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.ReportViewerMini1 = New EVREREX.ReportViewerMini
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.TbxApproveTime2 = New DevExpress.XtraEditors.TextEdit
        Me.TbxApproveTime = New DevExpress.XtraEditors.TextEdit
        Me.TbxApproveBy2 = New DevExpress.XtraEditors.TextEdit
        Me.Label4 = New System.Windows.Forms.Label
        Me.TbxApproveBy = New DevExpress.XtraEditors.TextEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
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
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colPO_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPURCHASE_AMOUNT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCURRENCY_TYPE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.BtnCancel = New DevExpress.XtraEditors.SimpleButton
        Me.BtnApprove2 = New DevExpress.XtraEditors.SimpleButton
        Me.BtnApprove = New DevExpress.XtraEditors.SimpleButton
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.ChkNotApproveOnly.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboMonth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxYear.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.TbxApproveTime2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxApproveTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxApproveBy2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxApproveBy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colSTATUS
        '
        Me.colSTATUS.Caption = "STATUS"
        Me.colSTATUS.FieldName = "STATUS"
        Me.colSTATUS.Name = "colSTATUS"
        '
        'colAPPROVE_FLAG
        '
        Me.colAPPROVE_FLAG.Caption = "APPROVE_FLAG"
        Me.colAPPROVE_FLAG.FieldName = "APPROVE_FLAG"
        Me.colAPPROVE_FLAG.Name = "colAPPROVE_FLAG"
        '
        'colAPPROVE_ABLE
        '
        Me.colAPPROVE_ABLE.Caption = "APPROVE_ABLE"
        Me.colAPPROVE_ABLE.FieldName = "APPROVE_ABLE"
        Me.colAPPROVE_ABLE.Name = "colAPPROVE_ABLE"
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = Global.EVREREX.My.Resources.Resources.header_bg
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.lblScreenName)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(907, 70)
        Me.Panel1.TabIndex = 1
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = Global.EVREREX.My.Resources.Resources.header_logo
        Me.PictureBox1.Location = New System.Drawing.Point(837, 0)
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
        Me.lblScreenName.Size = New System.Drawing.Size(235, 41)
        Me.lblScreenName.TabIndex = 0
        Me.lblScreenName.Text = "PSAP  สั่งอนุมัติใบสั่งซื้อ"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.PanelControl4)
        Me.PanelControl1.Controls.Add(Me.PanelControl3)
        Me.PanelControl1.Controls.Add(Me.ReportViewerMini1)
        Me.PanelControl1.Controls.Add(Me.PanelControl2)
        Me.PanelControl1.Controls.Add(Me.GridControl1)
        Me.PanelControl1.Controls.Add(Me.BtnCancel)
        Me.PanelControl1.Controls.Add(Me.BtnApprove2)
        Me.PanelControl1.Controls.Add(Me.BtnApprove)
        Me.PanelControl1.Controls.Add(Me.BtnClear)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 70)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(907, 593)
        Me.PanelControl1.TabIndex = 2
        Me.PanelControl1.Text = "PanelControl1"
        '
        'PanelControl4
        '
        Me.PanelControl4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl4.Controls.Add(Me.ChkNotApproveOnly)
        Me.PanelControl4.Controls.Add(Me.CboMonth)
        Me.PanelControl4.Controls.Add(Me.LabelControl10)
        Me.PanelControl4.Controls.Add(Me.TbxYear)
        Me.PanelControl4.Controls.Add(Me.LabelControl9)
        Me.PanelControl4.Location = New System.Drawing.Point(672, 100)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(230, 49)
        Me.PanelControl4.TabIndex = 18
        Me.PanelControl4.Text = "PanelControl4"
        '
        'ChkNotApproveOnly
        '
        Me.ChkNotApproveOnly.Location = New System.Drawing.Point(46, 28)
        Me.ChkNotApproveOnly.Name = "ChkNotApproveOnly"
        Me.ChkNotApproveOnly.Properties.Caption = "แสดงเฉพาะที่ยังไม่ได้อนุมัติ"
        Me.ChkNotApproveOnly.Size = New System.Drawing.Size(164, 19)
        Me.ChkNotApproveOnly.TabIndex = 51
        '
        'CboMonth
        '
        Me.CboMonth.Location = New System.Drawing.Point(151, 5)
        Me.CboMonth.Name = "CboMonth"
        Me.CboMonth.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboMonth.Properties.Appearance.Options.UseFont = True
        Me.CboMonth.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboMonth.Properties.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.CboMonth.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.CboMonth.Size = New System.Drawing.Size(71, 20)
        Me.CboMonth.TabIndex = 50
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseTextOptions = True
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl10.Location = New System.Drawing.Point(108, 9)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(37, 13)
        Me.LabelControl10.TabIndex = 49
        Me.LabelControl10.Text = "Month :"
        '
        'TbxYear
        '
        Me.TbxYear.Location = New System.Drawing.Point(48, 5)
        Me.TbxYear.Name = "TbxYear"
        Me.TbxYear.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxYear.Properties.Appearance.Options.UseFont = True
        Me.TbxYear.Properties.Mask.EditMask = "\d{4}"
        Me.TbxYear.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxYear.Properties.Mask.ShowPlaceHolders = False
        Me.TbxYear.Size = New System.Drawing.Size(54, 20)
        Me.TbxYear.TabIndex = 48
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseTextOptions = True
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl9.Location = New System.Drawing.Point(13, 9)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(29, 13)
        Me.LabelControl9.TabIndex = 47
        Me.LabelControl9.Text = "Year :"
        '
        'PanelControl3
        '
        Me.PanelControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl3.Controls.Add(Me.LabelControl8)
        Me.PanelControl3.Controls.Add(Me.LabelControl7)
        Me.PanelControl3.Controls.Add(Me.LabelControl6)
        Me.PanelControl3.Controls.Add(Me.LabelControl5)
        Me.PanelControl3.Controls.Add(Me.LabelControl4)
        Me.PanelControl3.Controls.Add(Me.LabelControl3)
        Me.PanelControl3.Controls.Add(Me.LabelControl2)
        Me.PanelControl3.Controls.Add(Me.LabelControl1)
        Me.PanelControl3.Location = New System.Drawing.Point(672, 528)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(230, 53)
        Me.PanelControl3.TabIndex = 17
        Me.PanelControl3.Text = "PanelControl3"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LabelControl8.Appearance.Options.UseBackColor = True
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl8.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl8.Location = New System.Drawing.Point(106, 28)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(16, 16)
        Me.LabelControl8.TabIndex = 1
        Me.LabelControl8.Text = " "
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl7.Appearance.Options.UseBackColor = True
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl7.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl7.Location = New System.Drawing.Point(106, 8)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(16, 16)
        Me.LabelControl7.TabIndex = 1
        Me.LabelControl7.Text = " "
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.LabelControl6.Appearance.Options.UseBackColor = True
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl6.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl6.Location = New System.Drawing.Point(5, 28)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(16, 16)
        Me.LabelControl6.TabIndex = 1
        Me.LabelControl6.Text = " "
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.BackColor = System.Drawing.Color.PaleGreen
        Me.LabelControl5.Appearance.Options.UseBackColor = True
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl5.Location = New System.Drawing.Point(5, 8)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(16, 16)
        Me.LabelControl5.TabIndex = 1
        Me.LabelControl5.Text = " "
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(128, 31)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(99, 13)
        Me.LabelControl4.TabIndex = 0
        Me.LabelControl4.Text = "ระดับล่างกว่าอนุมัติได้"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(128, 11)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(65, 13)
        Me.LabelControl3.TabIndex = 0
        Me.LabelControl3.Text = "ยังไม่ได้อนุมัติ"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(27, 31)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(73, 13)
        Me.LabelControl2.TabIndex = 0
        Me.LabelControl2.Text = "รออนุมัติขั้นสอง"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(27, 11)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(47, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "อนุมัติแล้ว"
        '
        'ReportViewerMini1
        '
        Me.ReportViewerMini1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReportViewerMini1.Location = New System.Drawing.Point(5, 6)
        Me.ReportViewerMini1.Name = "ReportViewerMini1"
        Me.ReportViewerMini1.Size = New System.Drawing.Size(661, 516)
        Me.ReportViewerMini1.TabIndex = 16
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.TbxApproveTime2)
        Me.PanelControl2.Controls.Add(Me.TbxApproveTime)
        Me.PanelControl2.Controls.Add(Me.TbxApproveBy2)
        Me.PanelControl2.Controls.Add(Me.Label4)
        Me.PanelControl2.Controls.Add(Me.TbxApproveBy)
        Me.PanelControl2.Controls.Add(Me.Label1)
        Me.PanelControl2.Controls.Add(Me.Label3)
        Me.PanelControl2.Controls.Add(Me.Label2)
        Me.PanelControl2.Location = New System.Drawing.Point(5, 528)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(661, 53)
        Me.PanelControl2.TabIndex = 15
        Me.PanelControl2.Text = "PanelControl2"
        '
        'TbxApproveTime2
        '
        Me.TbxApproveTime2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TbxApproveTime2.Location = New System.Drawing.Point(428, 28)
        Me.TbxApproveTime2.Name = "TbxApproveTime2"
        Me.TbxApproveTime2.Properties.ReadOnly = True
        Me.TbxApproveTime2.Size = New System.Drawing.Size(220, 20)
        Me.TbxApproveTime2.TabIndex = 6
        Me.TbxApproveTime2.TabStop = False
        '
        'TbxApproveTime
        '
        Me.TbxApproveTime.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TbxApproveTime.Location = New System.Drawing.Point(428, 5)
        Me.TbxApproveTime.Name = "TbxApproveTime"
        Me.TbxApproveTime.Properties.ReadOnly = True
        Me.TbxApproveTime.Size = New System.Drawing.Size(220, 20)
        Me.TbxApproveTime.TabIndex = 6
        Me.TbxApproveTime.TabStop = False
        '
        'TbxApproveBy2
        '
        Me.TbxApproveBy2.Location = New System.Drawing.Point(129, 28)
        Me.TbxApproveBy2.Name = "TbxApproveBy2"
        Me.TbxApproveBy2.Properties.ReadOnly = True
        Me.TbxApproveBy2.Size = New System.Drawing.Size(116, 20)
        Me.TbxApproveBy2.TabIndex = 6
        Me.TbxApproveBy2.TabStop = False
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(270, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(152, 16)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Second Approved Date Time :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxApproveBy
        '
        Me.TbxApproveBy.Location = New System.Drawing.Point(129, 5)
        Me.TbxApproveBy.Name = "TbxApproveBy"
        Me.TbxApproveBy.Properties.ReadOnly = True
        Me.TbxApproveBy.Size = New System.Drawing.Size(116, 20)
        Me.TbxApproveBy.TabIndex = 6
        Me.TbxApproveBy.TabStop = False
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(115, 16)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Second Approved By :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(279, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(143, 16)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Approved Date Time :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(31, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(92, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Approved By :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        '
        '
        '
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(672, 153)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(230, 369)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "PO_NO"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "APPROVE_FLAG"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "APPROVE_USER_ID"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "APPROVE_DATE"
        Me.DataColumn4.DataType = GetType(Date)
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "APPROVE_NAME"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "PURCHASE_AMOUNT"
        Me.DataColumn6.DataType = GetType(Decimal)
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "STATUS"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "UNIT_PRICE"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "APPROVE_FLAG2"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "APPROVE_USER_ID2"
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "APPROVE_DATE2"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "APPROVE_NAME2"
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPO_NO, Me.colPURCHASE_AMOUNT, Me.colAPPROVE_FLAG, Me.colAPPROVE_ABLE, Me.colCURRENCY_TYPE, Me.colSTATUS})
        StyleFormatCondition1.Appearance.BackColor = System.Drawing.Color.PaleGreen
        StyleFormatCondition1.Appearance.Options.UseBackColor = True
        StyleFormatCondition1.ApplyToRow = True
        StyleFormatCondition1.Column = Me.colSTATUS
        StyleFormatCondition1.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition1.Value1 = "1"
        StyleFormatCondition2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        StyleFormatCondition2.Appearance.Options.UseForeColor = True
        StyleFormatCondition2.ApplyToRow = True
        StyleFormatCondition2.Column = Me.colSTATUS
        StyleFormatCondition2.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition2.Value1 = "4"
        StyleFormatCondition3.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        StyleFormatCondition3.Appearance.Options.UseBackColor = True
        StyleFormatCondition3.ApplyToRow = True
        StyleFormatCondition3.Column = Me.colSTATUS
        StyleFormatCondition3.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition3.Value1 = "2"
        Me.GridView1.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition1, StyleFormatCondition2, StyleFormatCondition3})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsCustomization.AllowColumnMoving = False
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ShowDetailButtons = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'colPO_NO
        '
        Me.colPO_NO.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colPO_NO.AppearanceCell.Options.UseFont = True
        Me.colPO_NO.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colPO_NO.AppearanceHeader.Options.UseFont = True
        Me.colPO_NO.AppearanceHeader.Options.UseTextOptions = True
        Me.colPO_NO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPO_NO.Caption = "P/O No."
        Me.colPO_NO.FieldName = "PO_NO"
        Me.colPO_NO.Name = "colPO_NO"
        Me.colPO_NO.Visible = True
        Me.colPO_NO.VisibleIndex = 0
        Me.colPO_NO.Width = 96
        '
        'colPURCHASE_AMOUNT
        '
        Me.colPURCHASE_AMOUNT.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colPURCHASE_AMOUNT.AppearanceHeader.Options.UseFont = True
        Me.colPURCHASE_AMOUNT.AppearanceHeader.Options.UseTextOptions = True
        Me.colPURCHASE_AMOUNT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPURCHASE_AMOUNT.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colPURCHASE_AMOUNT.Caption = "Amount"
        Me.colPURCHASE_AMOUNT.FieldName = "PURCHASE_AMOUNT"
        Me.colPURCHASE_AMOUNT.Name = "colPURCHASE_AMOUNT"
        Me.colPURCHASE_AMOUNT.Visible = True
        Me.colPURCHASE_AMOUNT.VisibleIndex = 1
        Me.colPURCHASE_AMOUNT.Width = 93
        '
        'colCURRENCY_TYPE
        '
        Me.colCURRENCY_TYPE.FieldName = "CURRENCY_TYPE"
        Me.colCURRENCY_TYPE.Name = "colCURRENCY_TYPE"
        Me.colCURRENCY_TYPE.Visible = True
        Me.colCURRENCY_TYPE.VisibleIndex = 2
        Me.colCURRENCY_TYPE.Width = 33
        '
        'BtnCancel
        '
        Me.BtnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCancel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancel.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnCancel.Appearance.Options.UseFont = True
        Me.BtnCancel.Appearance.Options.UseForeColor = True
        Me.BtnCancel.Appearance.Options.UseTextOptions = True
        Me.BtnCancel.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.BtnCancel.Image = Global.EVREREX.My.Resources.Resources.button_cancel20
        Me.BtnCancel.Location = New System.Drawing.Point(792, 55)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(110, 43)
        Me.BtnCancel.TabIndex = 13
        Me.BtnCancel.Text = "CANCEL  APPROVE"
        Me.BtnCancel.Visible = False
        '
        'BtnApprove2
        '
        Me.BtnApprove2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnApprove2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnApprove2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnApprove2.Appearance.Options.UseFont = True
        Me.BtnApprove2.Appearance.Options.UseForeColor = True
        Me.BtnApprove2.Appearance.Options.UseTextOptions = True
        Me.BtnApprove2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.BtnApprove2.Image = Global.EVREREX.My.Resources.Resources.button_ok20
        Me.BtnApprove2.Location = New System.Drawing.Point(792, 6)
        Me.BtnApprove2.Name = "BtnApprove2"
        Me.BtnApprove2.Size = New System.Drawing.Size(110, 43)
        Me.BtnApprove2.TabIndex = 12
        Me.BtnApprove2.Text = "SECOND APPROVE"
        '
        'BtnApprove
        '
        Me.BtnApprove.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnApprove.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnApprove.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnApprove.Appearance.Options.UseFont = True
        Me.BtnApprove.Appearance.Options.UseForeColor = True
        Me.BtnApprove.Image = Global.EVREREX.My.Resources.Resources.button_ok20
        Me.BtnApprove.Location = New System.Drawing.Point(672, 6)
        Me.BtnApprove.Name = "BtnApprove"
        Me.BtnApprove.Size = New System.Drawing.Size(110, 43)
        Me.BtnApprove.TabIndex = 12
        Me.BtnApprove.Text = "APPROVE"
        '
        'BtnClear
        '
        Me.BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.Location = New System.Drawing.Point(672, 55)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(110, 43)
        Me.BtnClear.TabIndex = 14
        Me.BtnClear.Text = "CLEAR"
        '
        'PSAP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(907, 663)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "PSAP"
        Me.Text = "PSAP"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        Me.PanelControl4.PerformLayout()
        CType(Me.ChkNotApproveOnly.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboMonth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxYear.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.TbxApproveTime2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxApproveTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxApproveBy2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxApproveBy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblScreenName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colPO_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPURCHASE_AMOUNT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAPPROVE_FLAG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAPPROVE_ABLE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCURRENCY_TYPE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BtnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnApprove As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ReportViewerMini1 As EVREREX.ReportViewerMini
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxApproveTime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxApproveBy As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DataSet1 As System.Data.DataSet
    Friend WithEvents DataTable1 As System.Data.DataTable
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents DataColumn3 As System.Data.DataColumn
    Friend WithEvents DataColumn4 As System.Data.DataColumn
    Friend WithEvents DataColumn5 As System.Data.DataColumn
    Friend WithEvents DataColumn6 As System.Data.DataColumn
    Friend WithEvents DataColumn7 As System.Data.DataColumn
    Friend WithEvents DataColumn8 As System.Data.DataColumn
    Friend WithEvents colSTATUS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BtnApprove2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DataColumn9 As System.Data.DataColumn
    Friend WithEvents DataColumn10 As System.Data.DataColumn
    Friend WithEvents DataColumn11 As System.Data.DataColumn
    Friend WithEvents DataColumn12 As System.Data.DataColumn
    Friend WithEvents TbxApproveTime2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxApproveBy2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxYear As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CboMonth As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ChkNotApproveOnly As DevExpress.XtraEditors.CheckEdit
End Class
