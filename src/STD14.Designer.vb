<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class STD14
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
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblScreenName = New DevExpress.XtraEditors.LabelControl
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.XtraScrollableControl1 = New DevExpress.XtraEditors.XtraScrollableControl
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.TbxYear = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.BtnNewItem = New DevExpress.XtraEditors.SimpleButton
        Me.cmbItem = New DevExpress.XtraEditors.ComboBoxEdit
        Me.TbxCompleteDate = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl
        Me.ChkCompleteFlag = New DevExpress.XtraEditors.CheckEdit
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl
        Me.ChkCashFlag = New DevExpress.XtraEditors.CheckEdit
        Me.TbxMonth = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl
        Me.TbxACode = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl
        Me.TbxPUnit = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl
        Me.TbxGName = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl
        Me.TbxPPrc = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl
        Me.TbxPercent = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl
        Me.TbxBAmt = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.TbxRemainQTY = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.TbxPQTY = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.TbxPSize = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl
        Me.TbxPName = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl
        Me.TbxVName = New DevExpress.XtraEditors.TextEdit
        Me.TbxVCode = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl
        Me.TbxINVDate = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl
        Me.ChkCancelled = New DevExpress.XtraEditors.CheckEdit
        Me.TbxPCode = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl
        Me.TbxGCode = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.ChkPayoutFlag = New DevExpress.XtraEditors.CheckEdit
        Me.TbxINVNo = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.TbxRefNo = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.TbxNewYear = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.btnCLEAR = New DevExpress.XtraEditors.SimpleButton
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton
        Me.btnSAVE = New DevExpress.XtraEditors.SimpleButton
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.tbxUpdateDate = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.tbxUserID = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.SqlConn = New System.Data.SqlClient.SqlConnection
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraScrollableControl1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.TbxYear.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbItem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCompleteDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkCompleteFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkCashFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMonth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxACode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPUnit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxGName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPPrc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPercent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBAmt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRemainQTY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPQTY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxINVDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkCancelled.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxGCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkPayoutFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxINVNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRefNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxNewYear.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.tbxUpdateDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxUserID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = Global.EVREREX.My.Resources.Resources.header_bg
        Me.Panel1.Controls.Add(Me.lblScreenName)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(914, 70)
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
        Me.lblScreenName.Size = New System.Drawing.Size(438, 41)
        Me.lblScreenName.TabIndex = 0
        Me.lblScreenName.Text = "STD14  แฟ้มเก็บของสั่งซื้อพิเศษยกมาปลายปี"
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = Global.EVREREX.My.Resources.Resources.header_logo
        Me.PictureBox1.Location = New System.Drawing.Point(844, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'XtraScrollableControl1
        '
        Me.XtraScrollableControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraScrollableControl1.Controls.Add(Me.GroupControl1)
        Me.XtraScrollableControl1.Location = New System.Drawing.Point(6, 76)
        Me.XtraScrollableControl1.Name = "XtraScrollableControl1"
        Me.XtraScrollableControl1.Size = New System.Drawing.Size(902, 385)
        Me.XtraScrollableControl1.TabIndex = 24
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.TbxYear)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.BtnNewItem)
        Me.GroupControl1.Controls.Add(Me.cmbItem)
        Me.GroupControl1.Controls.Add(Me.TbxCompleteDate)
        Me.GroupControl1.Controls.Add(Me.LabelControl30)
        Me.GroupControl1.Controls.Add(Me.LabelControl29)
        Me.GroupControl1.Controls.Add(Me.ChkCompleteFlag)
        Me.GroupControl1.Controls.Add(Me.LabelControl28)
        Me.GroupControl1.Controls.Add(Me.ChkCashFlag)
        Me.GroupControl1.Controls.Add(Me.TbxMonth)
        Me.GroupControl1.Controls.Add(Me.LabelControl13)
        Me.GroupControl1.Controls.Add(Me.TbxACode)
        Me.GroupControl1.Controls.Add(Me.LabelControl27)
        Me.GroupControl1.Controls.Add(Me.LabelControl25)
        Me.GroupControl1.Controls.Add(Me.TbxPUnit)
        Me.GroupControl1.Controls.Add(Me.LabelControl26)
        Me.GroupControl1.Controls.Add(Me.TbxGName)
        Me.GroupControl1.Controls.Add(Me.LabelControl24)
        Me.GroupControl1.Controls.Add(Me.LabelControl23)
        Me.GroupControl1.Controls.Add(Me.TbxPPrc)
        Me.GroupControl1.Controls.Add(Me.LabelControl22)
        Me.GroupControl1.Controls.Add(Me.TbxPercent)
        Me.GroupControl1.Controls.Add(Me.LabelControl21)
        Me.GroupControl1.Controls.Add(Me.LabelControl20)
        Me.GroupControl1.Controls.Add(Me.TbxBAmt)
        Me.GroupControl1.Controls.Add(Me.LabelControl11)
        Me.GroupControl1.Controls.Add(Me.TbxRemainQTY)
        Me.GroupControl1.Controls.Add(Me.LabelControl10)
        Me.GroupControl1.Controls.Add(Me.TbxPQTY)
        Me.GroupControl1.Controls.Add(Me.LabelControl9)
        Me.GroupControl1.Controls.Add(Me.TbxPSize)
        Me.GroupControl1.Controls.Add(Me.LabelControl19)
        Me.GroupControl1.Controls.Add(Me.TbxPName)
        Me.GroupControl1.Controls.Add(Me.LabelControl18)
        Me.GroupControl1.Controls.Add(Me.TbxVName)
        Me.GroupControl1.Controls.Add(Me.TbxVCode)
        Me.GroupControl1.Controls.Add(Me.LabelControl17)
        Me.GroupControl1.Controls.Add(Me.TbxINVDate)
        Me.GroupControl1.Controls.Add(Me.LabelControl16)
        Me.GroupControl1.Controls.Add(Me.LabelControl15)
        Me.GroupControl1.Controls.Add(Me.ChkCancelled)
        Me.GroupControl1.Controls.Add(Me.TbxPCode)
        Me.GroupControl1.Controls.Add(Me.LabelControl14)
        Me.GroupControl1.Controls.Add(Me.TbxGCode)
        Me.GroupControl1.Controls.Add(Me.LabelControl12)
        Me.GroupControl1.Controls.Add(Me.ChkPayoutFlag)
        Me.GroupControl1.Controls.Add(Me.TbxINVNo)
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.TbxRefNo)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.TbxNewYear)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(894, 379)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "GroupControl1"
        '
        'TbxYear
        '
        Me.TbxYear.EnterMoveNextControl = True
        Me.TbxYear.Location = New System.Drawing.Point(446, 14)
        Me.TbxYear.Name = "TbxYear"
        Me.TbxYear.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxYear.Properties.Appearance.Options.UseFont = True
        Me.TbxYear.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.TbxYear.Size = New System.Drawing.Size(117, 24)
        Me.TbxYear.TabIndex = 3
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.Location = New System.Drawing.Point(395, 19)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(45, 16)
        Me.LabelControl3.TabIndex = 2
        Me.LabelControl3.Text = "ปีที่ซื้อ :"
        '
        'BtnNewItem
        '
        Me.BtnNewItem.Location = New System.Drawing.Point(544, 46)
        Me.BtnNewItem.Name = "BtnNewItem"
        Me.BtnNewItem.Size = New System.Drawing.Size(87, 20)
        Me.BtnNewItem.TabIndex = 11
        Me.BtnNewItem.Text = "เพิ่มรายการใหม่"
        Me.BtnNewItem.Visible = False
        '
        'cmbItem
        '
        Me.cmbItem.EditValue = ""
        Me.cmbItem.EnterMoveNextControl = True
        Me.cmbItem.Location = New System.Drawing.Point(446, 46)
        Me.cmbItem.Name = "cmbItem"
        Me.cmbItem.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbItem.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbItem.Size = New System.Drawing.Size(56, 20)
        Me.cmbItem.TabIndex = 9
        '
        'TbxCompleteDate
        '
        Me.TbxCompleteDate.EnterMoveNextControl = True
        Me.TbxCompleteDate.Location = New System.Drawing.Point(446, 339)
        Me.TbxCompleteDate.Name = "TbxCompleteDate"
        Me.TbxCompleteDate.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.TbxCompleteDate.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxCompleteDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxCompleteDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxCompleteDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxCompleteDate.Size = New System.Drawing.Size(117, 22)
        Me.TbxCompleteDate.TabIndex = 54
        '
        'LabelControl30
        '
        Me.LabelControl30.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl30.Appearance.Options.UseFont = True
        Me.LabelControl30.Appearance.Options.UseTextOptions = True
        Me.LabelControl30.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl30.Location = New System.Drawing.Point(368, 342)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl30.TabIndex = 53
        Me.LabelControl30.Text = "วันที่เบิกไป :"
        '
        'LabelControl29
        '
        Me.LabelControl29.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl29.Appearance.Options.UseFont = True
        Me.LabelControl29.Appearance.Options.UseTextOptions = True
        Me.LabelControl29.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl29.Location = New System.Drawing.Point(31, 341)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(123, 16)
        Me.LabelControl29.TabIndex = 51
        Me.LabelControl29.Text = "เบิกไปเรียบร้อยแล้ว :"
        '
        'ChkCompleteFlag
        '
        Me.ChkCompleteFlag.Location = New System.Drawing.Point(160, 339)
        Me.ChkCompleteFlag.Name = "ChkCompleteFlag"
        Me.ChkCompleteFlag.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkCompleteFlag.Properties.Appearance.Options.UseFont = True
        Me.ChkCompleteFlag.Properties.Caption = "เบิกแล้ว"
        Me.ChkCompleteFlag.Size = New System.Drawing.Size(67, 21)
        Me.ChkCompleteFlag.TabIndex = 52
        '
        'LabelControl28
        '
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl28.Appearance.Options.UseFont = True
        Me.LabelControl28.Appearance.Options.UseTextOptions = True
        Me.LabelControl28.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl28.Location = New System.Drawing.Point(332, 315)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(108, 16)
        Me.LabelControl28.TabIndex = 49
        Me.LabelControl28.Text = "เป็นเงินสดหรือไม่ :"
        '
        'ChkCashFlag
        '
        Me.ChkCashFlag.Location = New System.Drawing.Point(444, 312)
        Me.ChkCashFlag.Name = "ChkCashFlag"
        Me.ChkCashFlag.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkCashFlag.Properties.Appearance.Options.UseFont = True
        Me.ChkCashFlag.Properties.Caption = "เงินสด"
        Me.ChkCashFlag.Size = New System.Drawing.Size(67, 21)
        Me.ChkCashFlag.TabIndex = 50
        '
        'TbxMonth
        '
        Me.TbxMonth.EnterMoveNextControl = True
        Me.TbxMonth.Location = New System.Drawing.Point(162, 310)
        Me.TbxMonth.Name = "TbxMonth"
        Me.TbxMonth.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxMonth.Properties.Appearance.Options.UseFont = True
        Me.TbxMonth.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.TbxMonth.Size = New System.Drawing.Size(29, 24)
        Me.TbxMonth.TabIndex = 48
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseTextOptions = True
        Me.LabelControl13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl13.Location = New System.Drawing.Point(117, 315)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(39, 16)
        Me.LabelControl13.TabIndex = 47
        Me.LabelControl13.Text = "เดือน :"
        '
        'TbxACode
        '
        Me.TbxACode.EnterMoveNextControl = True
        Me.TbxACode.Location = New System.Drawing.Point(446, 280)
        Me.TbxACode.Name = "TbxACode"
        Me.TbxACode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxACode.Properties.Appearance.Options.UseFont = True
        Me.TbxACode.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.TbxACode.Size = New System.Drawing.Size(117, 24)
        Me.TbxACode.TabIndex = 46
        '
        'LabelControl27
        '
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl27.Appearance.Options.UseFont = True
        Me.LabelControl27.Appearance.Options.UseTextOptions = True
        Me.LabelControl27.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl27.Location = New System.Drawing.Point(286, 285)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(154, 16)
        Me.LabelControl27.TabIndex = 45
        Me.LabelControl27.Text = "รหัสบัญชีของแผนกบัญชี :"
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl25.Appearance.Options.UseFont = True
        Me.LabelControl25.Appearance.Options.UseTextOptions = True
        Me.LabelControl25.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl25.Location = New System.Drawing.Point(282, 255)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(57, 16)
        Me.LabelControl25.TabIndex = 42
        Me.LabelControl25.Text = "(ช/ก/ส/อ)"
        '
        'TbxPUnit
        '
        Me.TbxPUnit.EnterMoveNextControl = True
        Me.TbxPUnit.Location = New System.Drawing.Point(162, 250)
        Me.TbxPUnit.Name = "TbxPUnit"
        Me.TbxPUnit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxPUnit.Properties.Appearance.Options.UseFont = True
        Me.TbxPUnit.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.TbxPUnit.Size = New System.Drawing.Size(117, 24)
        Me.TbxPUnit.TabIndex = 41
        '
        'LabelControl26
        '
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl26.Appearance.Options.UseFont = True
        Me.LabelControl26.Appearance.Options.UseTextOptions = True
        Me.LabelControl26.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl26.Location = New System.Drawing.Point(97, 255)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(59, 16)
        Me.LabelControl26.TabIndex = 40
        Me.LabelControl26.Text = "หน่วยวัด :"
        '
        'TbxGName
        '
        Me.TbxGName.EnterMoveNextControl = True
        Me.TbxGName.Location = New System.Drawing.Point(574, 229)
        Me.TbxGName.Name = "TbxGName"
        Me.TbxGName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxGName.Properties.Appearance.Options.UseFont = True
        Me.TbxGName.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.TbxGName.Properties.ReadOnly = True
        Me.TbxGName.Size = New System.Drawing.Size(287, 24)
        Me.TbxGName.TabIndex = 39
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl24.Appearance.Options.UseFont = True
        Me.LabelControl24.Appearance.Options.UseTextOptions = True
        Me.LabelControl24.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl24.Location = New System.Drawing.Point(350, 234)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(90, 16)
        Me.LabelControl24.TabIndex = 37
        Me.LabelControl24.Text = "หน่วยงานที่สั่ง :"
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.Appearance.Options.UseTextOptions = True
        Me.LabelControl23.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl23.Location = New System.Drawing.Point(838, 201)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(23, 16)
        Me.LabelControl23.TabIndex = 34
        Me.LabelControl23.Text = "บาท"
        '
        'TbxPPrc
        '
        Me.TbxPPrc.EnterMoveNextControl = True
        Me.TbxPPrc.Location = New System.Drawing.Point(715, 196)
        Me.TbxPPrc.Name = "TbxPPrc"
        Me.TbxPPrc.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxPPrc.Properties.Appearance.Options.UseFont = True
        Me.TbxPPrc.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.TbxPPrc.Properties.Mask.EditMask = "n"
        Me.TbxPPrc.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxPPrc.Size = New System.Drawing.Size(117, 24)
        Me.TbxPPrc.TabIndex = 33
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Appearance.Options.UseTextOptions = True
        Me.LabelControl22.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl22.Location = New System.Drawing.Point(621, 201)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(88, 16)
        Me.LabelControl22.TabIndex = 32
        Me.LabelControl22.Text = "ราคาที่ลดแล้ว :"
        '
        'TbxPercent
        '
        Me.TbxPercent.EnterMoveNextControl = True
        Me.TbxPercent.Location = New System.Drawing.Point(446, 199)
        Me.TbxPercent.Name = "TbxPercent"
        Me.TbxPercent.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxPercent.Properties.Appearance.Options.UseFont = True
        Me.TbxPercent.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.TbxPercent.Properties.Mask.EditMask = "n"
        Me.TbxPercent.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxPercent.Size = New System.Drawing.Size(117, 24)
        Me.TbxPercent.TabIndex = 31
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Appearance.Options.UseTextOptions = True
        Me.LabelControl21.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl21.Location = New System.Drawing.Point(387, 204)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(53, 16)
        Me.LabelControl21.TabIndex = 30
        Me.LabelControl21.Text = "% ที่ลด :"
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Appearance.Options.UseTextOptions = True
        Me.LabelControl20.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl20.Location = New System.Drawing.Point(286, 199)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(23, 16)
        Me.LabelControl20.TabIndex = 29
        Me.LabelControl20.Text = "บาท"
        '
        'TbxBAmt
        '
        Me.TbxBAmt.EnterMoveNextControl = True
        Me.TbxBAmt.Location = New System.Drawing.Point(162, 194)
        Me.TbxBAmt.Name = "TbxBAmt"
        Me.TbxBAmt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxBAmt.Properties.Appearance.Options.UseFont = True
        Me.TbxBAmt.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.TbxBAmt.Properties.Mask.EditMask = "n"
        Me.TbxBAmt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxBAmt.Size = New System.Drawing.Size(117, 24)
        Me.TbxBAmt.TabIndex = 28
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseTextOptions = True
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl11.Location = New System.Drawing.Point(71, 199)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(85, 16)
        Me.LabelControl11.TabIndex = 27
        Me.LabelControl11.Text = "มูลค่าก่อนลด :"
        '
        'TbxRemainQTY
        '
        Me.TbxRemainQTY.EnterMoveNextControl = True
        Me.TbxRemainQTY.Location = New System.Drawing.Point(446, 168)
        Me.TbxRemainQTY.Name = "TbxRemainQTY"
        Me.TbxRemainQTY.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxRemainQTY.Properties.Appearance.Options.UseFont = True
        Me.TbxRemainQTY.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.TbxRemainQTY.Properties.Mask.EditMask = "n"
        Me.TbxRemainQTY.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxRemainQTY.Size = New System.Drawing.Size(117, 24)
        Me.TbxRemainQTY.TabIndex = 26
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseTextOptions = True
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl10.Location = New System.Drawing.Point(347, 173)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(94, 16)
        Me.LabelControl10.TabIndex = 25
        Me.LabelControl10.Text = "จำนวนคงเหลือ :"
        '
        'TbxPQTY
        '
        Me.TbxPQTY.EnterMoveNextControl = True
        Me.TbxPQTY.Location = New System.Drawing.Point(162, 164)
        Me.TbxPQTY.Name = "TbxPQTY"
        Me.TbxPQTY.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxPQTY.Properties.Appearance.Options.UseFont = True
        Me.TbxPQTY.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.TbxPQTY.Properties.Mask.EditMask = "n"
        Me.TbxPQTY.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxPQTY.Size = New System.Drawing.Size(117, 24)
        Me.TbxPQTY.TabIndex = 24
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseTextOptions = True
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl9.Location = New System.Drawing.Point(74, 169)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(82, 16)
        Me.LabelControl9.TabIndex = 23
        Me.LabelControl9.Text = "จำนวนสินค้า :"
        '
        'TbxPSize
        '
        Me.TbxPSize.EnterMoveNextControl = True
        Me.TbxPSize.Location = New System.Drawing.Point(446, 134)
        Me.TbxPSize.Name = "TbxPSize"
        Me.TbxPSize.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxPSize.Properties.Appearance.Options.UseFont = True
        Me.TbxPSize.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.TbxPSize.Size = New System.Drawing.Size(117, 24)
        Me.TbxPSize.TabIndex = 22
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Appearance.Options.UseTextOptions = True
        Me.LabelControl19.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl19.Location = New System.Drawing.Point(368, 139)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(73, 16)
        Me.LabelControl19.TabIndex = 21
        Me.LabelControl19.Text = "ขนาด ยี่ห้อ :"
        '
        'TbxPName
        '
        Me.TbxPName.EnterMoveNextControl = True
        Me.TbxPName.Location = New System.Drawing.Point(162, 134)
        Me.TbxPName.Name = "TbxPName"
        Me.TbxPName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxPName.Properties.Appearance.Options.UseFont = True
        Me.TbxPName.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.TbxPName.Size = New System.Drawing.Size(187, 24)
        Me.TbxPName.TabIndex = 20
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Appearance.Options.UseTextOptions = True
        Me.LabelControl18.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl18.Location = New System.Drawing.Point(97, 139)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl18.TabIndex = 19
        Me.LabelControl18.Text = "ชื่อสินค้า :"
        '
        'TbxVName
        '
        Me.TbxVName.EnterMoveNextControl = True
        Me.TbxVName.Location = New System.Drawing.Point(287, 102)
        Me.TbxVName.Name = "TbxVName"
        Me.TbxVName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxVName.Properties.Appearance.Options.UseFont = True
        Me.TbxVName.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.TbxVName.Properties.ReadOnly = True
        Me.TbxVName.Size = New System.Drawing.Size(574, 24)
        Me.TbxVName.TabIndex = 18
        '
        'TbxVCode
        '
        Me.TbxVCode.EnterMoveNextControl = True
        Me.TbxVCode.Location = New System.Drawing.Point(162, 102)
        Me.TbxVCode.Name = "TbxVCode"
        Me.TbxVCode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxVCode.Properties.Appearance.Options.UseFont = True
        Me.TbxVCode.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.TbxVCode.Size = New System.Drawing.Size(117, 24)
        Me.TbxVCode.TabIndex = 17
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Appearance.Options.UseTextOptions = True
        Me.LabelControl17.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl17.Location = New System.Drawing.Point(90, 107)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(67, 16)
        Me.LabelControl17.TabIndex = 16
        Me.LabelControl17.Text = "รหัสผู้ขาย :"
        '
        'TbxINVDate
        '
        Me.TbxINVDate.EnterMoveNextControl = True
        Me.TbxINVDate.Location = New System.Drawing.Point(162, 74)
        Me.TbxINVDate.Name = "TbxINVDate"
        Me.TbxINVDate.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.TbxINVDate.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TbxINVDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxINVDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxINVDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxINVDate.Size = New System.Drawing.Size(117, 22)
        Me.TbxINVDate.TabIndex = 13
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Appearance.Options.UseTextOptions = True
        Me.LabelControl16.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl16.Location = New System.Drawing.Point(508, 48)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(30, 16)
        Me.LabelControl16.TabIndex = 10
        Me.LabelControl16.Text = "(1-A)"
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Appearance.Options.UseTextOptions = True
        Me.LabelControl15.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl15.Location = New System.Drawing.Point(376, 48)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(64, 16)
        Me.LabelControl15.TabIndex = 8
        Me.LabelControl15.Text = "รายการที่ :"
        '
        'ChkCancelled
        '
        Me.ChkCancelled.Location = New System.Drawing.Point(745, 19)
        Me.ChkCancelled.Name = "ChkCancelled"
        Me.ChkCancelled.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkCancelled.Properties.Appearance.Options.UseFont = True
        Me.ChkCancelled.Properties.Caption = "CANCEL FLAG"
        Me.ChkCancelled.Size = New System.Drawing.Size(111, 21)
        Me.ChkCancelled.TabIndex = 4
        Me.ChkCancelled.TabStop = False
        '
        'TbxPCode
        '
        Me.TbxPCode.EnterMoveNextControl = True
        Me.TbxPCode.Location = New System.Drawing.Point(162, 280)
        Me.TbxPCode.Name = "TbxPCode"
        Me.TbxPCode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxPCode.Properties.Appearance.Options.UseFont = True
        Me.TbxPCode.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.TbxPCode.Size = New System.Drawing.Size(105, 24)
        Me.TbxPCode.TabIndex = 44
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Appearance.Options.UseTextOptions = True
        Me.LabelControl14.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl14.Location = New System.Drawing.Point(22, 285)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(134, 16)
        Me.LabelControl14.TabIndex = 43
        Me.LabelControl14.Text = "รหัสบัญชีแยกประเภท :"
        '
        'TbxGCode
        '
        Me.TbxGCode.EnterMoveNextControl = True
        Me.TbxGCode.Location = New System.Drawing.Point(446, 229)
        Me.TbxGCode.Name = "TbxGCode"
        Me.TbxGCode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxGCode.Properties.Appearance.Options.UseFont = True
        Me.TbxGCode.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.TbxGCode.Size = New System.Drawing.Size(117, 24)
        Me.TbxGCode.TabIndex = 38
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseTextOptions = True
        Me.LabelControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl12.Location = New System.Drawing.Point(58, 226)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(96, 16)
        Me.LabelControl12.TabIndex = 35
        Me.LabelControl12.Text = "จ่ายแล้วหรือยัง :"
        '
        'ChkPayoutFlag
        '
        Me.ChkPayoutFlag.Location = New System.Drawing.Point(162, 223)
        Me.ChkPayoutFlag.Name = "ChkPayoutFlag"
        Me.ChkPayoutFlag.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkPayoutFlag.Properties.Appearance.Options.UseFont = True
        Me.ChkPayoutFlag.Properties.Caption = "จ่ายแล้ว"
        Me.ChkPayoutFlag.Size = New System.Drawing.Size(119, 21)
        Me.ChkPayoutFlag.TabIndex = 36
        '
        'TbxINVNo
        '
        Me.TbxINVNo.EnterMoveNextControl = True
        Me.TbxINVNo.Location = New System.Drawing.Point(446, 73)
        Me.TbxINVNo.Name = "TbxINVNo"
        Me.TbxINVNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxINVNo.Properties.Appearance.Options.UseFont = True
        Me.TbxINVNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.TbxINVNo.Size = New System.Drawing.Size(117, 24)
        Me.TbxINVNo.TabIndex = 15
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseTextOptions = True
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl8.Location = New System.Drawing.Point(347, 76)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(93, 16)
        Me.LabelControl8.TabIndex = 14
        Me.LabelControl8.Text = "เลขที่ใบส่งของ :"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseTextOptions = True
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl5.Location = New System.Drawing.Point(74, 77)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(83, 16)
        Me.LabelControl5.TabIndex = 12
        Me.LabelControl5.Text = "วันที่รับสินค้า :"
        '
        'TbxRefNo
        '
        Me.TbxRefNo.EnterMoveNextControl = True
        Me.TbxRefNo.Location = New System.Drawing.Point(162, 44)
        Me.TbxRefNo.Name = "TbxRefNo"
        Me.TbxRefNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxRefNo.Properties.Appearance.Options.UseFont = True
        Me.TbxRefNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.TbxRefNo.Size = New System.Drawing.Size(117, 24)
        Me.TbxRefNo.TabIndex = 6
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.Location = New System.Drawing.Point(71, 48)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(88, 16)
        Me.LabelControl4.TabIndex = 5
        Me.LabelControl4.Text = "เลขที่รับสินค้า :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.Location = New System.Drawing.Point(282, 48)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(67, 16)
        Me.LabelControl2.TabIndex = 7
        Me.LabelControl2.Text = "(MMDD999)"
        '
        'TbxNewYear
        '
        Me.TbxNewYear.EnterMoveNextControl = True
        Me.TbxNewYear.Location = New System.Drawing.Point(162, 14)
        Me.TbxNewYear.Name = "TbxNewYear"
        Me.TbxNewYear.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbxNewYear.Properties.Appearance.Options.UseFont = True
        Me.TbxNewYear.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.TbxNewYear.Size = New System.Drawing.Size(117, 24)
        Me.TbxNewYear.TabIndex = 1
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.Location = New System.Drawing.Point(58, 18)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(101, 16)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "ปียกมา (ปีใหม่) :"
        '
        'btnCLEAR
        '
        Me.btnCLEAR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCLEAR.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnCLEAR.Appearance.Options.UseFont = True
        Me.btnCLEAR.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.btnCLEAR.Image = Global.EVREREX.My.Resources.Resources.refresh_32
        Me.btnCLEAR.Location = New System.Drawing.Point(813, 466)
        Me.btnCLEAR.Name = "btnCLEAR"
        Me.btnCLEAR.Size = New System.Drawing.Size(95, 42)
        Me.btnCLEAR.TabIndex = 4
        Me.btnCLEAR.Text = "Clear"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.btnCancel.Image = Global.EVREREX.My.Resources.Resources.Critical32
        Me.btnCancel.Location = New System.Drawing.Point(712, 466)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(95, 42)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.Visible = False
        '
        'btnSAVE
        '
        Me.btnSAVE.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSAVE.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnSAVE.Appearance.Options.UseFont = True
        Me.btnSAVE.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.btnSAVE.Image = Global.EVREREX.My.Resources.Resources.diskette_32_Green
        Me.btnSAVE.Location = New System.Drawing.Point(611, 466)
        Me.btnSAVE.Name = "btnSAVE"
        Me.btnSAVE.Size = New System.Drawing.Size(95, 42)
        Me.btnSAVE.TabIndex = 2
        Me.btnSAVE.Text = "Save"
        Me.btnSAVE.Visible = False
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.tbxUpdateDate)
        Me.GroupControl2.Controls.Add(Me.LabelControl7)
        Me.GroupControl2.Controls.Add(Me.tbxUserID)
        Me.GroupControl2.Controls.Add(Me.LabelControl6)
        Me.GroupControl2.Location = New System.Drawing.Point(6, 466)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.ShowCaption = False
        Me.GroupControl2.Size = New System.Drawing.Size(546, 42)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "GroupControl2"
        '
        'tbxUpdateDate
        '
        Me.tbxUpdateDate.Enabled = False
        Me.tbxUpdateDate.Location = New System.Drawing.Point(317, 10)
        Me.tbxUpdateDate.Name = "tbxUpdateDate"
        Me.tbxUpdateDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxUpdateDate.Properties.Appearance.Options.UseFont = True
        Me.tbxUpdateDate.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tbxUpdateDate.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxUpdateDate.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbxUpdateDate.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.tbxUpdateDate.Properties.AppearanceDisabled.Options.UseFont = True
        Me.tbxUpdateDate.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.tbxUpdateDate.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.tbxUpdateDate.Size = New System.Drawing.Size(107, 24)
        Me.tbxUpdateDate.TabIndex = 3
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
        'tbxUserID
        '
        Me.tbxUserID.Enabled = False
        Me.tbxUserID.Location = New System.Drawing.Point(80, 10)
        Me.tbxUserID.Name = "tbxUserID"
        Me.tbxUserID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxUserID.Properties.Appearance.Options.UseFont = True
        Me.tbxUserID.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tbxUserID.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxUserID.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbxUserID.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.tbxUserID.Properties.AppearanceDisabled.Options.UseFont = True
        Me.tbxUserID.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.tbxUserID.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.tbxUserID.Size = New System.Drawing.Size(107, 24)
        Me.tbxUserID.TabIndex = 1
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
        'SqlConn
        '
        Me.SqlConn.FireInfoMessageEventOnUserErrors = False
        '
        'STD14
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(914, 515)
        Me.Controls.Add(Me.XtraScrollableControl1)
        Me.Controls.Add(Me.btnCLEAR)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSAVE)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "STD14"
        Me.Text = "STD14"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraScrollableControl1.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.TbxYear.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbItem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCompleteDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkCompleteFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkCashFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMonth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxACode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPUnit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxGName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPPrc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPercent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBAmt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRemainQTY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPQTY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxINVDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkCancelled.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxGCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkPayoutFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxINVNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRefNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxNewYear.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.tbxUpdateDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxUserID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblScreenName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents XtraScrollableControl1 As DevExpress.XtraEditors.XtraScrollableControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents BtnNewItem As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmbItem As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TbxCompleteDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl30 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl29 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ChkCompleteFlag As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl28 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ChkCashFlag As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents TbxMonth As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxACode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxPUnit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl26 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxGName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxPPrc As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxPercent As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxBAmt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxRemainQTY As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxPQTY As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxPSize As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxPName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxVName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxVCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxINVDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ChkCancelled As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents TbxPCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxGCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ChkPayoutFlag As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents TbxINVNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxRefNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxNewYear As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnCLEAR As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSAVE As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents tbxUpdateDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tbxUserID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SqlConn As System.Data.SqlClient.SqlConnection
    Friend WithEvents TbxYear As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
End Class
