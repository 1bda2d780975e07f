Partial Class mainMenu
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mainMenu))
        '
        'mnuCOST02
        '
        Me.mnuCOST02.Caption = "COST02  โปรแกรมอ่านข้อมูลจากแฟ้ม COST -> DATA FILE"
        Me.mnuCOST02.Id = 48
        Me.mnuCOST02.Name = "mnuCOST02"
        Me.mnuCOST02.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuCOST02.UseOwnFont = True
        '
        'mnuCOST10
        '
        Me.mnuCOST10.Caption = "COST10  โปรแกรมเก็บข้อมูลพนักงานทำของชำรุด"
        Me.mnuCOST10.Id = 52
        Me.mnuCOST10.Name = "mnuCOST10"
        Me.mnuCOST10.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuCOST10.UseOwnFont = True
        '
        'mnuCOSTX
        '
        Me.mnuCOSTX.Caption = "COSTX  โปรแกรมกรอกรหัสวัสดุในต้นทุนชั่วคราว"
        Me.mnuCOSTX.Id = 51
        Me.mnuCOSTX.Name = "mnuCOSTX"
        Me.mnuCOSTX.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuCOSTX.UseOwnFont = True
        '
        'BarSubItem27
        '
        Me.BarSubItem27.Caption = "PAYMENT"
        Me.BarSubItem27.Id = 232
        Me.BarSubItem27.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAPD02), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAPD03), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAPD04), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAPD05), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAPP02), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAPP03), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAPP04), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAPP05), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAPP07), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAPP11), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAPP12), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuBEGIN), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem3)})
        Me.BarSubItem27.Name = "BarSubItem27"
        Me.BarSubItem27.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarSubItem27.UseOwnFont = True
        '
        'mnuAPD02
        '
        Me.mnuAPD02.Caption = "APD02 แฟ้มเก็บรายการชำระหนี้"
        Me.mnuAPD02.Id = 97
        Me.mnuAPD02.Name = "mnuAPD02"
        Me.mnuAPD02.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuAPD02.UseOwnFont = True
        '
        'mnuAPD03
        '
        Me.mnuAPD03.Caption = "APD03 แฟ้มพิมพ์ CHEQUE "
        Me.mnuAPD03.Id = 98
        Me.mnuAPD03.Name = "mnuAPD03"
        Me.mnuAPD03.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuAPD03.UseOwnFont = True
        '
        'mnuAPD04
        '
        Me.mnuAPD04.Caption = "APD04 แฟ้ม LEDGER เจ้าหนี้"
        Me.mnuAPD04.Id = 99
        Me.mnuAPD04.Name = "mnuAPD04"
        Me.mnuAPD04.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuAPD04.UseOwnFont = True
        '
        'mnuAPD05
        '
        Me.mnuAPD05.Caption = "APD05 ใบหักภาษี ณ ที่จ่าย"
        Me.mnuAPD05.Id = 276
        Me.mnuAPD05.Name = "mnuAPD05"
        Me.mnuAPD05.OwnFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuAPD05.UseOwnFont = True
        '
        'mnuAPP02
        '
        Me.mnuAPP02.Caption = "APP02 โปรแกรมกรอกหักภาษี ณ.ที่จ่าย "
        Me.mnuAPP02.Id = 100
        Me.mnuAPP02.Name = "mnuAPP02"
        Me.mnuAPP02.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuAPP02.UseOwnFont = True
        '
        'mnuAPP03
        '
        Me.mnuAPP03.Caption = "APP03 โปรแกรมประมวลผลการวางบิล"
        Me.mnuAPP03.Id = 101
        Me.mnuAPP03.Name = "mnuAPP03"
        Me.mnuAPP03.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuAPP03.UseOwnFont = True
        '
        'mnuAPP04
        '
        Me.mnuAPP04.Caption = "APP04 โปรแกรมบันทึกรายการหนี้ที่จ่ายแล้ว"
        Me.mnuAPP04.Id = 102
        Me.mnuAPP04.Name = "mnuAPP04"
        Me.mnuAPP04.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuAPP04.UseOwnFont = True
        '
        'mnuAPP05
        '
        Me.mnuAPP05.Caption = "APP05 โปรแกรมกรอกจ่ายเจ้าหนี้และหักภาษี ณ.ที่จ่าย"
        Me.mnuAPP05.Id = 103
        Me.mnuAPP05.Name = "mnuAPP05"
        Me.mnuAPP05.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuAPP05.UseOwnFont = True
        '
        'mnuAPP07
        '
        Me.mnuAPP07.Caption = "APP07 แฟ้มพิมพ์ CHEQUE"
        Me.mnuAPP07.Id = 104
        Me.mnuAPP07.Name = "mnuAPP07"
        Me.mnuAPP07.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuAPP07.UseOwnFont = True
        '
        'mnuAPP11
        '
        Me.mnuAPP11.Caption = "APP11 ประมวลผลเจ้าหนี้ประจำเดือน "
        Me.mnuAPP11.Id = 105
        Me.mnuAPP11.Name = "mnuAPP11"
        Me.mnuAPP11.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuAPP11.UseOwnFont = True
        '
        'mnuAPP12
        '
        Me.mnuAPP12.Caption = "APP12 โปรแกรมโอนยอดปีก่อนมายังปีปัจจุบัน"
        Me.mnuAPP12.Id = 106
        Me.mnuAPP12.Name = "mnuAPP12"
        Me.mnuAPP12.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuAPP12.UseOwnFont = True
        '
        'mnuBEGIN
        '
        Me.mnuBEGIN.Caption = "BEGIN โปรแกรมกรอกงวดวันที่จ่าย"
        Me.mnuBEGIN.Id = 267
        Me.mnuBEGIN.Name = "mnuBEGIN"
        Me.mnuBEGIN.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuBEGIN.UseOwnFont = True
        '
        'BarSubItem3
        '
        Me.BarSubItem3.Caption = "รายงาน PAYMENT"
        Me.BarSubItem3.Id = 252
        Me.BarSubItem3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAPR03), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAPR03_1), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAPR04), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAPR05), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAPR06), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAPR07), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAPR07B), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAPR08), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAPR08B), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAPR09), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAPR09A), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAPR11), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAPR16A), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAPR16B), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAPR17), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAPR19), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAPR26), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAPR27B)})
        Me.BarSubItem3.Name = "BarSubItem3"
        Me.BarSubItem3.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarSubItem3.UseOwnFont = True
        '
        'mnuAPR03
        '
        Me.mnuAPR03.Caption = "APR03  ประมาณการ ชำระเจ้าหนี้"
        Me.mnuAPR03.Id = 257
        Me.mnuAPR03.Name = "mnuAPR03"
        Me.mnuAPR03.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuAPR03.UseOwnFont = True
        '
        'mnuAPR03_1
        '
        Me.mnuAPR03_1.Caption = "APR03_1 A/P AGING"
        Me.mnuAPR03_1.Id = 272
        Me.mnuAPR03_1.Name = "mnuAPR03_1"
        Me.mnuAPR03_1.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuAPR03_1.UseOwnFont = True
        '
        'mnuAPR04
        '
        Me.mnuAPR04.Caption = "APR04  สรุปการเป็นหนี้ ตามเจ้าหนี้"
        Me.mnuAPR04.Id = 258
        Me.mnuAPR04.Name = "mnuAPR04"
        Me.mnuAPR04.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuAPR04.UseOwnFont = True
        '
        'mnuAPR05
        '
        Me.mnuAPR05.Caption = "APR05  สรุปการเป็นหนี้ ตามรหัสบัญชี"
        Me.mnuAPR05.Id = 259
        Me.mnuAPR05.Name = "mnuAPR05"
        Me.mnuAPR05.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuAPR05.UseOwnFont = True
        '
        'mnuAPR06
        '
        Me.mnuAPR06.Caption = "APR06  รายงานยอดจ่าย ตามใบสำคัญจ่าย"
        Me.mnuAPR06.Id = 260
        Me.mnuAPR06.Name = "mnuAPR06"
        Me.mnuAPR06.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuAPR06.UseOwnFont = True
        '
        'mnuAPR07
        '
        Me.mnuAPR07.Caption = "APR07  บัญชีเจ้าหนี้รายตัว"
        Me.mnuAPR07.Id = 253
        Me.mnuAPR07.Name = "mnuAPR07"
        Me.mnuAPR07.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuAPR07.UseOwnFont = True
        '
        'mnuAPR07B
        '
        Me.mnuAPR07B.Caption = "APR07B บัญชีเจ้าหนี้คงเหลือ"
        Me.mnuAPR07B.Id = 261
        Me.mnuAPR07B.Name = "mnuAPR07B"
        Me.mnuAPR07B.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuAPR07B.UseOwnFont = True
        '
        'mnuAPR08
        '
        Me.mnuAPR08.Caption = "APR08  สรุปรายการชำระหนี้ร้านค้า"
        Me.mnuAPR08.Id = 262
        Me.mnuAPR08.Name = "mnuAPR08"
        Me.mnuAPR08.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuAPR08.UseOwnFont = True
        '
        'mnuAPR08B
        '
        Me.mnuAPR08B.Caption = "APR08B สรุปรายการชำระหนี้"
        Me.mnuAPR08B.Id = 271
        Me.mnuAPR08B.Name = "mnuAPR08B"
        Me.mnuAPR08B.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuAPR08B.UseOwnFont = True
        '
        'mnuAPR09
        '
        Me.mnuAPR09.Caption = "APR09  รายละเอียดการวางบิล"
        Me.mnuAPR09.Id = 263
        Me.mnuAPR09.Name = "mnuAPR09"
        Me.mnuAPR09.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuAPR09.UseOwnFont = True
        '
        'mnuAPR09A
        '
        Me.mnuAPR09A.Caption = "APR09A ตรวจสอบการวางบิล"
        Me.mnuAPR09A.Id = 264
        Me.mnuAPR09A.Name = "mnuAPR09A"
        Me.mnuAPR09A.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuAPR09A.UseOwnFont = True
        '
        'mnuAPR11
        '
        Me.mnuAPR11.Caption = "APR11 รายละเอียดเจ้าหนี้คงเหลือ"
        Me.mnuAPR11.Id = 270
        Me.mnuAPR11.Name = "mnuAPR11"
        Me.mnuAPR11.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuAPR11.UseOwnFont = True
        '
        'mnuAPR16A
        '
        Me.mnuAPR16A.Caption = "APR16A ใบสำคัญจ่าย"
        Me.mnuAPR16A.Id = 254
        Me.mnuAPR16A.Name = "mnuAPR16A"
        Me.mnuAPR16A.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuAPR16A.UseOwnFont = True
        '
        'mnuAPR17
        '
        Me.mnuAPR17.Caption = "APR17  ใบส่งสินค้าแนบใบจ่าย"
        Me.mnuAPR17.Id = 255
        Me.mnuAPR17.Name = "mnuAPR17"
        Me.mnuAPR17.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuAPR17.UseOwnFont = True
        '
        'mnuAPR19
        '
        Me.mnuAPR19.Caption = "APR19  รายงานการเป็นหนี้ ตามเจ้าหนี้"
        Me.mnuAPR19.Id = 265
        Me.mnuAPR19.Name = "mnuAPR19"
        Me.mnuAPR19.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuAPR19.UseOwnFont = True
        '
        'mnuAPR26
        '
        Me.mnuAPR26.Caption = "APR26  ใบแสดงยอดซื้อ,ยอดชำระเดือนก่อน"
        Me.mnuAPR26.Id = 256
        Me.mnuAPR26.Name = "mnuAPR26"
        Me.mnuAPR26.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuAPR26.UseOwnFont = True
        '
        'mnuAPR27B
        '
        Me.mnuAPR27B.Caption = "APR27B พิมพ์ใบหักภาษี ณ ที่จ่าย จากเลขที่หัก ณ ที่จ่าย"
        Me.mnuAPR27B.Id = 277
        Me.mnuAPR27B.Name = "mnuAPR27B"
        Me.mnuAPR27B.OwnFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.mnuAPR27B.UseOwnFont = True
        '
        'mnuGroupOption
        '
        Me.mnuGroupOption.Caption = "Options"
        Me.mnuGroupOption.Id = 3
        Me.mnuGroupOption.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCHG_MY), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuINIT), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuChangeServer)})
        Me.mnuGroupOption.Name = "mnuGroupOption"
        Me.mnuGroupOption.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuGroupOption.UseOwnFont = True
        '
        'mnuCHG_MY
        '
        Me.mnuCHG_MY.Caption = "Setting Month-Year (โปรแกรมเปลี่ยนแปลงเดือน/ปี)"
        Me.mnuCHG_MY.Id = 34
        Me.mnuCHG_MY.Name = "mnuCHG_MY"
        Me.mnuCHG_MY.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuCHG_MY.UseOwnFont = True
        '
        'mnuINIT
        '
        Me.mnuINIT.Caption = "INIT  กำหนดค่าเริ่มต้นให้ระบบ"
        Me.mnuINIT.Id = 53
        Me.mnuINIT.Name = "mnuINIT"
        Me.mnuINIT.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuINIT.UseOwnFont = True
        Me.mnuINIT.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'mnuChangeServer
        '
        Me.mnuChangeServer.Caption = "Change server ..."
        Me.mnuChangeServer.Id = 4
        Me.mnuChangeServer.Name = "mnuChangeServer"
        Me.mnuChangeServer.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuChangeServer.UseOwnFont = True
        Me.mnuChangeServer.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'Bar3
        '
        Me.Bar3.BarName = "Custom 4"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.Width, Me.cmbTheme, "", False, True, True, 100), New DevExpress.XtraBars.LinkPersistInfo(Me.BarStaticItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.BarStaticItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.barLblSlctServer), New DevExpress.XtraBars.LinkPersistInfo(Me.BarStaticItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.barLblLoginUser), New DevExpress.XtraBars.LinkPersistInfo(Me.BarStaticItem8), New DevExpress.XtraBars.LinkPersistInfo(Me.barLblversion)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Custom 4"
        '
        'cmbTheme
        '
        Me.cmbTheme.Edit = Me.RepositoryItemComboBox3
        Me.cmbTheme.Hint = "เปลี่ยนรูปลักษณ์หน้าจอ"
        Me.cmbTheme.Id = 22
        Me.cmbTheme.Name = "cmbTheme"
        Me.cmbTheme.Width = 100
        '
        'RepositoryItemComboBox3
        '
        Me.RepositoryItemComboBox3.AutoHeight = False
        Me.RepositoryItemComboBox3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox3.DropDownRows = 4
        Me.RepositoryItemComboBox3.Items.AddRange(New Object() {"iMaginary", "Money Twins", "Lilian", "Caramel", "The Asphalt World", "Black", "Blue"})
        Me.RepositoryItemComboBox3.Name = "RepositoryItemComboBox3"
        Me.RepositoryItemComboBox3.NullText = "iMaginary"
        Me.RepositoryItemComboBox3.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'BarStaticItem3
        '
        Me.BarStaticItem3.AutoSize = DevExpress.XtraBars.BarStaticItemSize.Spring
        Me.BarStaticItem3.Id = 14
        Me.BarStaticItem3.Name = "BarStaticItem3"
        Me.BarStaticItem3.TextAlignment = System.Drawing.StringAlignment.Near
        Me.BarStaticItem3.Width = 32
        '
        'BarStaticItem2
        '
        Me.BarStaticItem2.Caption = "Server :"
        Me.BarStaticItem2.Id = 9
        Me.BarStaticItem2.Name = "BarStaticItem2"
        Me.BarStaticItem2.OwnFont = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarStaticItem2.TextAlignment = System.Drawing.StringAlignment.Far
        Me.BarStaticItem2.UseOwnFont = True
        '
        'barLblSlctServer
        '
        Me.barLblSlctServer.Caption = "Selected Server"
        Me.barLblSlctServer.Id = 5
        Me.barLblSlctServer.Name = "barLblSlctServer"
        Me.barLblSlctServer.OwnFont = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.barLblSlctServer.TextAlignment = System.Drawing.StringAlignment.Near
        Me.barLblSlctServer.UseOwnFont = True
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Caption = "User :"
        Me.BarStaticItem1.Id = 8
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.OwnFont = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Far
        Me.BarStaticItem1.UseOwnFont = True
        '
        'barLblLoginUser
        '
        Me.barLblLoginUser.Caption = "Login User"
        Me.barLblLoginUser.Id = 7
        Me.barLblLoginUser.Name = "barLblLoginUser"
        Me.barLblLoginUser.OwnFont = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.barLblLoginUser.TextAlignment = System.Drawing.StringAlignment.Near
        Me.barLblLoginUser.UseOwnFont = True
        '
        'BarStaticItem8
        '
        Me.BarStaticItem8.Caption = "Version :"
        Me.BarStaticItem8.Id = 273
        Me.BarStaticItem8.Name = "BarStaticItem8"
        Me.BarStaticItem8.OwnFont = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarStaticItem8.TextAlignment = System.Drawing.StringAlignment.Near
        Me.BarStaticItem8.UseOwnFont = True
        '
        'barLblversion
        '
        Me.barLblversion.Caption = "BarStaticItem9"
        Me.barLblversion.Id = 274
        Me.barLblversion.Name = "barLblversion"
        Me.barLblversion.OwnFont = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.barLblversion.TextAlignment = System.Drawing.StringAlignment.Near
        Me.barLblversion.UseOwnFont = True
        '
        'Bar1
        '
        Me.Bar1.BarName = "barInfo"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 1
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarStaticItem7), New DevExpress.XtraBars.LinkPersistInfo(Me.barLblMonth), New DevExpress.XtraBars.LinkPersistInfo(Me.BarStaticItem6), New DevExpress.XtraBars.LinkPersistInfo(Me.barLblYear)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.AllowRename = True
        Me.Bar1.OptionsBar.DisableClose = True
        Me.Bar1.OptionsBar.DisableCustomization = True
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "barInfo"
        '
        'BarStaticItem7
        '
        Me.BarStaticItem7.Caption = "  เดือนและปีที่ใช้งานอยู่ :"
        Me.BarStaticItem7.Id = 46
        Me.BarStaticItem7.Name = "BarStaticItem7"
        Me.BarStaticItem7.OwnFont = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BarStaticItem7.TextAlignment = System.Drawing.StringAlignment.Far
        Me.BarStaticItem7.UseOwnFont = True
        '
        'barLblMonth
        '
        Me.barLblMonth.Caption = "Month"
        Me.barLblMonth.Id = 42
        Me.barLblMonth.Name = "barLblMonth"
        Me.barLblMonth.OwnFont = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
        Me.barLblMonth.TextAlignment = System.Drawing.StringAlignment.Near
        Me.barLblMonth.UseOwnFont = True
        '
        'BarStaticItem6
        '
        Me.BarStaticItem6.Caption = "/"
        Me.BarStaticItem6.Id = 47
        Me.BarStaticItem6.Name = "BarStaticItem6"
        Me.BarStaticItem6.OwnFont = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
        Me.BarStaticItem6.TextAlignment = System.Drawing.StringAlignment.Near
        Me.BarStaticItem6.UseOwnFont = True
        '
        'barLblYear
        '
        Me.barLblYear.Caption = "Year"
        Me.barLblYear.Id = 43
        Me.barLblYear.Name = "barLblYear"
        Me.barLblYear.OwnFont = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.barLblYear.TextAlignment = System.Drawing.StringAlignment.Near
        Me.barLblYear.UseOwnFont = True
        '
        'imgColSmall
        '
        Me.imgColSmall.ImageStream = CType(resources.GetObject("imgColSmall.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        '
        'BarEditItem1
        '
        Me.BarEditItem1.Caption = "Change theme ..."
        Me.BarEditItem1.Edit = Me.RepositoryItemComboBox1
        Me.BarEditItem1.Id = 11
        Me.BarEditItem1.Name = "BarEditItem1"
        '
        'RepositoryItemComboBox1
        '
        Me.RepositoryItemComboBox1.AutoHeight = False
        Me.RepositoryItemComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox1.Items.AddRange(New Object() {"The Asphalt World", "Lilian", "Black", "Blue", "Twin Money"})
        Me.RepositoryItemComboBox1.Name = "RepositoryItemComboBox1"
        Me.RepositoryItemComboBox1.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'BarListItem1
        '
        Me.BarListItem1.Caption = "BarListItem1"
        Me.BarListItem1.Id = 21
        Me.BarListItem1.Name = "BarListItem1"
        '
        'mnuExit
        '
        Me.mnuExit.Caption = "Exit"
        Me.mnuExit.Id = 24
        Me.mnuExit.ImageIndex = 0
        Me.mnuExit.Name = "mnuExit"
        '
        'BarStaticItem4
        '
        Me.BarStaticItem4.Caption = "-"
        Me.BarStaticItem4.Id = 25
        Me.BarStaticItem4.Name = "BarStaticItem4"
        Me.BarStaticItem4.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BarLinkContainerItem1
        '
        Me.BarLinkContainerItem1.Caption = "BarLinkContainerItem1"
        Me.BarLinkContainerItem1.Id = 26
        Me.BarLinkContainerItem1.Name = "BarLinkContainerItem1"
        '
        'BarLargeButtonItem1
        '
        Me.BarLargeButtonItem1.Caption = "BarLargeButtonItem1"
        Me.BarLargeButtonItem1.Id = 27
        Me.BarLargeButtonItem1.Name = "BarLargeButtonItem1"
        '
        'BarStaticItem5
        '
        Me.BarStaticItem5.Caption = "------"
        Me.BarStaticItem5.Id = 28
        Me.BarStaticItem5.Name = "BarStaticItem5"
        Me.BarStaticItem5.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BarSubItem5
        '
        Me.BarSubItem5.Caption = "System"
        Me.BarSubItem5.Id = 33
        Me.BarSubItem5.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuExit)})
        Me.BarSubItem5.Name = "BarSubItem5"
        '
        'BarEditItem2
        '
        Me.BarEditItem2.Caption = "BarEditItem2"
        Me.BarEditItem2.Edit = Me.RepositoryItemTextEdit1
        Me.BarEditItem2.Id = 35
        Me.BarEditItem2.Name = "BarEditItem2"
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'BarSubItem7
        '
        Me.BarSubItem7.Caption = "Manage Store Data 1"
        Me.BarSubItem7.Id = 78
        Me.BarSubItem7.Name = "BarSubItem7"
        '
        'BarSubItem8
        '
        Me.BarSubItem8.Caption = "Manage Store Data 2"
        Me.BarSubItem8.Id = 79
        Me.BarSubItem8.Name = "BarSubItem8"
        '
        'BarSubItem10
        '
        Me.BarSubItem10.Caption = "PAYMENT"
        Me.BarSubItem10.Id = 96
        Me.BarSubItem10.Name = "BarSubItem10"
        '
        'mnuPSF03A
        '
        Me.mnuPSF03A.Caption = "PSF03A แฟ้มรหัสบัญชี"
        Me.mnuPSF03A.Id = 119
        Me.mnuPSF03A.Name = "mnuPSF03A"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "STR02   รายงานรหัสกลุ่มสินค้า"
        Me.BarButtonItem8.Id = 135
        Me.BarButtonItem8.Name = "BarButtonItem8"
        '
        'BarButtonItem19
        '
        Me.BarButtonItem19.Caption = "ปรับปรุงบัญชี"
        Me.BarButtonItem19.Id = 150
        Me.BarButtonItem19.Name = "BarButtonItem19"
        '
        'BarButtonItem30
        '
        Me.BarButtonItem30.Caption = "PSP03   ออกเลขที่ VAT ใหม่"
        Me.BarButtonItem30.Id = 163
        Me.BarButtonItem30.Name = "BarButtonItem30"
        '
        'BarCheckItem1
        '
        Me.BarCheckItem1.Caption = "BarCheckItem1"
        Me.BarCheckItem1.Id = 167
        Me.BarCheckItem1.Name = "BarCheckItem1"
        '
        'BarButtonItem45
        '
        Me.BarButtonItem45.Caption = "จ่ายสินค้าประจำวัน"
        Me.BarButtonItem45.Id = 181
        Me.BarButtonItem45.Name = "BarButtonItem45"
        '
        'BarButtonItem92
        '
        Me.BarButtonItem92.Caption = "Other"
        Me.BarButtonItem92.Id = 231
        Me.BarButtonItem92.Name = "BarButtonItem92"
        '
        'BarSubItem29
        '
        Me.BarSubItem29.Caption = "Ungroup"
        Me.BarSubItem29.Id = 234
        Me.BarSubItem29.Name = "BarSubItem29"
        '
        'mnuSubStore4
        '
        Me.mnuSubStore4.Caption = "รายงานทั่วไป 1"
        Me.mnuSubStore4.Id = 236
        Me.mnuSubStore4.Name = "mnuSubStore4"
        Me.mnuSubStore4.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSubStore4.UseOwnFont = True
        '
        'mnuHelp
        '
        Me.mnuHelp.Caption = "User Manual (คู่มือการใช้งานโปรแกรม)"
        Me.mnuHelp.Id = 241
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuHelp.UseOwnFont = True
        Me.mnuHelp.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'RepositoryItemComboBox2
        '
        Me.RepositoryItemComboBox2.AutoHeight = False
        Me.RepositoryItemComboBox2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox2.Name = "RepositoryItemComboBox2"
        '
        'RepositoryItemTextEdit2
        '
        Me.RepositoryItemTextEdit2.AutoHeight = False
        Me.RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
        '
        'RepositoryItemTextEdit3
        '
        Me.RepositoryItemTextEdit3.AutoHeight = False
        Me.RepositoryItemTextEdit3.Name = "RepositoryItemTextEdit3"
        '
        'XtraTabbedMdiManager1
        '
        Me.XtraTabbedMdiManager1.MdiParent = Me
        '
        'mnuAPR16B
        '
        Me.mnuAPR16B.Caption = "APR16B ใบสำคัญจ่าย"
        Me.mnuAPR16B.Id = 278
        Me.mnuAPR16B.Name = "mnuAPR16B"
        Me.mnuAPR16B.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuAPR16B.UseOwnFont = True
        '
        'mainMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(922, 605)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.IsMdiContainer = True
        Me.Name = "mainMenu"
        Me.Text = "LORROZA PURCHASE"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgColSmall, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabbedMdiManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub


End Class
