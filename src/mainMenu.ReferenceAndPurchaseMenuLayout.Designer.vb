Partial Class mainMenu
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'mnuSTF01
        '
        Me.mnuSTF01.Caption = "STF01 Special Store Reference (แฟ้มอ้างอิงทะเบียนสโตร์พิเศษ)"
        Me.mnuSTF01.Id = 29
        Me.mnuSTF01.Name = "mnuSTF01"
        Me.mnuSTF01.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTF01.UseOwnFont = True
        '
        'mnuSTF02
        '
        Me.mnuSTF02.Caption = "STF02 Special Store Reference (แฟ้มอ้างอิงประเภททะเบียนสโตร์พิเศษ)"
        Me.mnuSTF02.Id = 30
        Me.mnuSTF02.Name = "mnuSTF02"
        Me.mnuSTF02.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTF02.UseOwnFont = True
        '
        'mnuRER02
        '
        Me.mnuRER02.Caption = "RER02   รายงานแฟ้มเครื่องจักร"
        Me.mnuRER02.Id = 140
        Me.mnuRER02.Name = "mnuRER02"
        Me.mnuRER02.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuRER02.UseOwnFont = True
        Me.mnuRER02.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'mnuRER04
        '
        Me.mnuRER04.Caption = "RER04 Special Store Report (รายงานทะเบียนสโตร์พิเศษ)"
        Me.mnuRER04.Id = 141
        Me.mnuRER04.Name = "mnuRER04"
        Me.mnuRER04.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuRER04.UseOwnFont = True
        '
        'mnuAPR00
        '
        Me.mnuAPR00.Caption = "APR00  รายงานรหัสบัญชี"
        Me.mnuAPR00.Id = 130
        Me.mnuAPR00.Name = "mnuAPR00"
        Me.mnuAPR00.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuAPR00.UseOwnFont = True
        Me.mnuAPR00.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'mnuSTICKER
        '
        Me.mnuSTICKER.Caption = "STICKER Print Sticker (พิมพ์ STICKER)"
        Me.mnuSTICKER.Id = 134
        Me.mnuSTICKER.Name = "mnuSTICKER"
        Me.mnuSTICKER.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTICKER.UseOwnFont = True
        Me.mnuSTICKER.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'mnuCOST12
        '
        Me.mnuCOST12.Caption = "COST12   รายงานลำดับของเสีย"
        Me.mnuCOST12.Id = 138
        Me.mnuCOST12.Name = "mnuCOST12"
        Me.mnuCOST12.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuCOST12.UseOwnFont = True
        Me.mnuCOST12.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Caption = "Reference Data Report (พิมพ์แฟ้มข้อมูลอ้างอิง)"
        Me.BarSubItem1.Id = 245
        Me.BarSubItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTR01), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTR01A), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTR01B), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTR02), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTR12), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTR22C), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTR35)})
        Me.BarSubItem1.Name = "BarSubItem1"
        Me.BarSubItem1.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarSubItem1.UseOwnFont = True
        '
        'mnuSTR01
        '
        Me.mnuSTR01.Caption = "STR01   รายงานรหัสสินค้า"
        Me.mnuSTR01.Id = 132
        Me.mnuSTR01.Name = "mnuSTR01"
        Me.mnuSTR01.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTR01.UseOwnFont = True
        '
        'mnuSTR01A
        '
        Me.mnuSTR01A.Caption = "STR01A   รายงานรหัสสินค้าแบบไว้อ้างอิง"
        Me.mnuSTR01A.Id = 133
        Me.mnuSTR01A.Name = "mnuSTR01A"
        Me.mnuSTR01A.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTR01A.UseOwnFont = True
        '
        'mnuSTR01B
        '
        Me.mnuSTR01B.Caption = "STR01B รายงานรหัสสินค้าไว้อ้างอิง"
        Me.mnuSTR01B.Id = 269
        Me.mnuSTR01B.Name = "mnuSTR01B"
        Me.mnuSTR01B.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTR01B.UseOwnFont = True
        '
        'mnuSTR02
        '
        Me.mnuSTR02.Caption = "STR02   รายงานรหัสกลุ่มสินค้า"
        Me.mnuSTR02.Id = 131
        Me.mnuSTR02.Name = "mnuSTR02"
        Me.mnuSTR02.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTR02.UseOwnFont = True
        '
        'mnuSTR12
        '
        Me.mnuSTR12.Caption = "STR12   รายงานแฟ้มรับเหมา"
        Me.mnuSTR12.Id = 136
        Me.mnuSTR12.Name = "mnuSTR12"
        Me.mnuSTR12.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTR12.UseOwnFont = True
        '
        'mnuSTR22C
        '
        Me.mnuSTR22C.Caption = "STR22C   รายงานบัญชีของหายหรือเสีย"
        Me.mnuSTR22C.Id = 139
        Me.mnuSTR22C.Name = "mnuSTR22C"
        Me.mnuSTR22C.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTR22C.UseOwnFont = True
        '
        'mnuSTR35
        '
        Me.mnuSTR35.Caption = "STR35   รายงานรหัสสินค้าทำตรายาง"
        Me.mnuSTR35.Id = 137
        Me.mnuSTR35.Name = "mnuSTR35"
        Me.mnuSTR35.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTR35.UseOwnFont = True
        '
        'BarSubItem28
        '
        Me.BarSubItem28.Caption = "Ungroup"
        Me.BarSubItem28.Id = 233
        Me.BarSubItem28.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuREF03), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuREF05), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuREF06), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuREF07), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuREF13), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuREF17)})
        Me.BarSubItem28.Name = "BarSubItem28"
        Me.BarSubItem28.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'mnuREF03
        '
        Me.mnuREF03.Caption = "REF03  แฟ้มรหัสวัสดุ"
        Me.mnuREF03.Id = 15
        Me.mnuREF03.Name = "mnuREF03"
        Me.mnuREF03.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuREF03.UseOwnFont = True
        '
        'mnuREF05
        '
        Me.mnuREF05.Caption = "REF05  แฟ้มรุ่นต่างๆ"
        Me.mnuREF05.Id = 16
        Me.mnuREF05.Name = "mnuREF05"
        Me.mnuREF05.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuREF05.UseOwnFont = True
        '
        'mnuREF06
        '
        Me.mnuREF06.Caption = "REF06  โปรแกรมกรอกชิ้นส่วนงานปั๊ม"
        Me.mnuREF06.Id = 17
        Me.mnuREF06.Name = "mnuREF06"
        Me.mnuREF06.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuREF06.UseOwnFont = True
        '
        'mnuREF07
        '
        Me.mnuREF07.Caption = "REF07  แฟ้ม PRODUCT STRUCTURE"
        Me.mnuREF07.Id = 18
        Me.mnuREF07.Name = "mnuREF07"
        Me.mnuREF07.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuREF07.UseOwnFont = True
        '
        'mnuREF13
        '
        Me.mnuREF13.Caption = "REF13  แฟ้มอ้างอิง Project"
        Me.mnuREF13.Id = 19
        Me.mnuREF13.Name = "mnuREF13"
        Me.mnuREF13.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuREF13.UseOwnFont = True
        '
        'mnuREF17
        '
        Me.mnuREF17.Caption = "REF17  แฟ้มอ้างอิงรหัสสินค้า"
        Me.mnuREF17.Id = 20
        Me.mnuREF17.Name = "mnuREF17"
        Me.mnuREF17.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuREF17.UseOwnFont = True
        '
        'BarSubItem11
        '
        Me.BarSubItem11.Caption = "Purchase-Vat System (ระบบงาน PURCHASE && VAT)"
        Me.BarSubItem11.Id = 123
        Me.BarSubItem11.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPERIOD), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPAYTABLE), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPSF01), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPSF02), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPSF03), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPSF04), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPSF05), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPSF06), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPSD01), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPSD02), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPSD03), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPSD04), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPSD05), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPSD06), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPSD08), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPSP02A), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem14), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem15)})
        Me.BarSubItem11.Name = "BarSubItem11"
        Me.BarSubItem11.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarSubItem11.UseOwnFont = True
        '
        'mnuPERIOD
        '
        Me.mnuPERIOD.Caption = "PERIOD Define Payment Date (แฟ้มกำหนดวันที่จ่ายเงิน )"
        Me.mnuPERIOD.Id = 108
        Me.mnuPERIOD.Name = "mnuPERIOD"
        Me.mnuPERIOD.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuPERIOD.UseOwnFont = True
        '
        'mnuPAYTABLE
        '
        Me.mnuPAYTABLE.Caption = "PAYTABLE 3.2.2" & Global.Microsoft.VisualBasic.ChrW(9) & "Payment Date Reference (ตารางวันที่นัดจ่ายเงิน ระบ" & _
            "บเจ้าหนี้ (ทั่วไป))"
        Me.mnuPAYTABLE.Id = 107
        Me.mnuPAYTABLE.Name = "mnuPAYTABLE"
        Me.mnuPAYTABLE.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuPAYTABLE.UseOwnFont = True
        '
        'mnuPSF01
        '
        Me.mnuPSF01.Caption = "PSF01 Purchase Order Type Reference (แฟ้มอ้างอิงประเภทเอกสารซื้อ)"
        Me.mnuPSF01.Id = 117
        Me.mnuPSF01.Name = "mnuPSF01"
        Me.mnuPSF01.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuPSF01.UseOwnFont = True
        '
        'mnuPSF02
        '
        Me.mnuPSF02.Caption = "PSF02 Supplier Reference (แฟ้มอ้างอิงผู้ขาย)"
        Me.mnuPSF02.Id = 118
        Me.mnuPSF02.Name = "mnuPSF02"
        Me.mnuPSF02.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuPSF02.UseOwnFont = True
        '
        'mnuPSF03
        '
        Me.mnuPSF03.Caption = "PSF03 Account Code Reference (แฟ้มรหัสบัญชี)"
        Me.mnuPSF03.Id = 56
        Me.mnuPSF03.Name = "mnuPSF03"
        Me.mnuPSF03.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuPSF03.UseOwnFont = True
        '
        'mnuPSF04
        '
        Me.mnuPSF04.Caption = "PSF04   รหัสพนักงาน"
        Me.mnuPSF04.Id = 142
        Me.mnuPSF04.Name = "mnuPSF04"
        Me.mnuPSF04.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuPSF04.UseOwnFont = True
        Me.mnuPSF04.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'mnuPSF05
        '
        Me.mnuPSF05.Caption = "PSF05   รหัสหน่วยงาน"
        Me.mnuPSF05.Id = 143
        Me.mnuPSF05.Name = "mnuPSF05"
        Me.mnuPSF05.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuPSF05.UseOwnFont = True
        Me.mnuPSF05.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'mnuPSF06
        '
        Me.mnuPSF06.Caption = "PSF06 Product Group Reference (แฟ้มกลุ่มสินค้า)"
        Me.mnuPSF06.Id = 120
        Me.mnuPSF06.Name = "mnuPSF06"
        Me.mnuPSF06.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuPSF06.UseOwnFont = True
        '
        'mnuPSD01
        '
        Me.mnuPSD01.Caption = "PSD01 Purchase Order Reference (แฟ้มใบสั่งซื้อสินค้า)"
        Me.mnuPSD01.Id = 110
        Me.mnuPSD01.Name = "mnuPSD01"
        Me.mnuPSD01.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuPSD01.UseOwnFont = True
        '
        'mnuPSD02
        '
        Me.mnuPSD02.Caption = "PSD02 Purchase Order header Reference header (แฟ้มซื้อ(HEADER))"
        Me.mnuPSD02.Id = 111
        Me.mnuPSD02.Name = "mnuPSD02"
        Me.mnuPSD02.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuPSD02.UseOwnFont = True
        '
        'mnuPSD03
        '
        Me.mnuPSD03.Caption = "PSD03 Purchase Order header Reference Detail (แฟ้มรายการซื้อ(DETAIL))"
        Me.mnuPSD03.Id = 112
        Me.mnuPSD03.Name = "mnuPSD03"
        Me.mnuPSD03.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuPSD03.UseOwnFont = True
        '
        'mnuPSD04
        '
        Me.mnuPSD04.Caption = "PSD04 Purchase Order header Reference Detail (Continue) (แฟ้มเก็บยอดซื้อ)"
        Me.mnuPSD04.Id = 113
        Me.mnuPSD04.Name = "mnuPSD04"
        Me.mnuPSD04.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuPSD04.UseOwnFont = True
        '
        'mnuPSD05
        '
        Me.mnuPSD05.Caption = "PSD05 Edit Account Reference Data (แฟ้มเก็บรายการปรับปรุงบัญชี)"
        Me.mnuPSD05.Id = 114
        Me.mnuPSD05.Name = "mnuPSD05"
        Me.mnuPSD05.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuPSD05.UseOwnFont = True
        '
        'mnuPSD06
        '
        Me.mnuPSD06.Caption = "PSD06 Vat Number Reference (แฟ้มเลขที่ VAT ซื้อ)"
        Me.mnuPSD06.Id = 115
        Me.mnuPSD06.Name = "mnuPSD06"
        Me.mnuPSD06.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuPSD06.UseOwnFont = True
        '
        'mnuPSD08
        '
        Me.mnuPSD08.Caption = "PSD08 Purchase Order header Reference header (แฟ้มซื้อ(HEADER) (หน้า 2) )"
        Me.mnuPSD08.Id = 116
        Me.mnuPSD08.Name = "mnuPSD08"
        Me.mnuPSD08.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuPSD08.UseOwnFont = True
        '
        'mnuPSP02A
        '
        Me.mnuPSP02A.Caption = "PSP02A  Product Description and Account Code (แฟ้มอ้างอิงรายการสินค้าและรหัสบัญ" & _
            "ชี)"
        Me.mnuPSP02A.Id = 266
        Me.mnuPSP02A.Name = "mnuPSP02A"
        Me.mnuPSP02A.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuPSP02A.UseOwnFont = True
        '
        'BarSubItem14
        '
        Me.BarSubItem14.Caption = "จัดการแฟ้มข้อมูลอ้างอิง"
        Me.BarSubItem14.Id = 126
        Me.BarSubItem14.Name = "BarSubItem14"
        Me.BarSubItem14.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarSubItem14.UseOwnFont = True
        Me.BarSubItem14.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarSubItem15
        '
        Me.BarSubItem15.Caption = "พิมพ์แฟ้มข้อมูลอ้างอิง"
        Me.BarSubItem15.Id = 127
        Me.BarSubItem15.Name = "BarSubItem15"
        Me.BarSubItem15.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarSubItem15.UseOwnFont = True
        Me.BarSubItem15.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'mnuPED00
        '
        Me.mnuPED00.Caption = "PED00 Department Code Reference (แฟ้มอ้างอิงรหัสหน่วยงาน)"
        Me.mnuPED00.Id = 2
        Me.mnuPED00.Name = "mnuPED00"
        Me.mnuPED00.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuPED00.UseOwnFont = True
        '
        'mnuPED01
        '
        Me.mnuPED01.Caption = "PED01 Employee Reference (แฟ้มประวัติพนักงาน)"
        Me.mnuPED01.Id = 10
        Me.mnuPED01.Name = "mnuPED01"
        Me.mnuPED01.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuPED01.UseOwnFont = True
        '
        'mnuGroupPurchase
        '
        Me.mnuGroupPurchase.Caption = "PURCHASE"
        Me.mnuGroupPurchase.Id = 95
        Me.mnuGroupPurchase.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem16), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem17), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem18), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem19), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem20), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem21)})
        Me.mnuGroupPurchase.Name = "mnuGroupPurchase"
        Me.mnuGroupPurchase.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuGroupPurchase.UseOwnFont = True
        '
        'BarSubItem16
        '
        Me.BarSubItem16.Caption = "Purchase Ordering System (การสั่งซื้อสินค้า)"
        Me.BarSubItem16.Id = 146
        Me.BarSubItem16.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTP16), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPSP01), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPSAP), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPSP01B), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPSR15), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPSR16), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPSR17)})
        Me.BarSubItem16.Name = "BarSubItem16"
        Me.BarSubItem16.OwnFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarSubItem16.UseOwnFont = True
        '
        'mnuSTP16
        '
        Me.mnuSTP16.Caption = "STP16 Input Request Order (กรอกใบขอซื้อ)"
        Me.mnuSTP16.Id = 94
        Me.mnuSTP16.Name = "mnuSTP16"
        Me.mnuSTP16.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTP16.UseOwnFont = True
        '
        'mnuPSP01
        '
        Me.mnuPSP01.Caption = "PSP01 Input Purchase Order (กรอกใบสั่งซื้อ,สั่งซ่อม)"
        Me.mnuPSP01.Id = 121
        Me.mnuPSP01.Name = "mnuPSP01"
        Me.mnuPSP01.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuPSP01.UseOwnFont = True
        '
        'mnuPSAP
        '
        Me.mnuPSAP.Caption = "PSAP Purchase Order Approval (สั่งอนุมัติใบสั่งของ)"
        Me.mnuPSAP.Id = 251
        Me.mnuPSAP.Name = "mnuPSAP"
        Me.mnuPSAP.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuPSAP.UseOwnFont = True
        '
        'mnuPSP01B
        '
        Me.mnuPSP01B.Caption = "PSP01B   สั่งซื้อสินค้า"
        Me.mnuPSP01B.Id = 153
        Me.mnuPSP01B.Name = "mnuPSP01B"
        Me.mnuPSP01B.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuPSP01B.UseOwnFont = True
        Me.mnuPSP01B.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'mnuPSR15
        '
        Me.mnuPSR15.Caption = "PSR15 Purchase Order By Department Report (รายงานตรวจเช็คใบสั่งซื้อตามแผนก)"
        Me.mnuPSR15.Id = 154
        Me.mnuPSR15.Name = "mnuPSR15"
        Me.mnuPSR15.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuPSR15.UseOwnFont = True
        '
        'mnuPSR16
        '
        Me.mnuPSR16.Caption = "PSR16 Purchase Order By Supplier Report  (รายงานตรวจเช็คใบสั่งซื้อตาม supplier)"
        Me.mnuPSR16.Id = 155
        Me.mnuPSR16.Name = "mnuPSR16"
        Me.mnuPSR16.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuPSR16.UseOwnFont = True
        '
        'mnuPSR17
        '
        Me.mnuPSR17.Caption = "PSR17 Purchase Order By P/O No. Report (รายงานตรวจเช็คใบสั่งซื้อตามเลขที่)"
        Me.mnuPSR17.Id = 156
        Me.mnuPSR17.Name = "mnuPSR17"
        Me.mnuPSR17.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuPSR17.UseOwnFont = True
        '
        'BarSubItem17
        '
        Me.BarSubItem17.Caption = "Input Purchase Order Receiving Data (รับจากการซื้อสินค้า)"
        Me.BarSubItem17.Id = 147
        Me.BarSubItem17.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPSP02), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPSP03), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPSP08), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPSR11), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPSR12), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPSR12B), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPSR19)})
        Me.BarSubItem17.Name = "BarSubItem17"
        Me.BarSubItem17.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarSubItem17.UseOwnFont = True
        '
        'mnuPSP02
        '
        Me.mnuPSP02.Caption = "PSP02 Input Purchase Order Receiving Data ( กรอกรับจากการซื้อสินค้า)"
        Me.mnuPSP02.Id = 157
        Me.mnuPSP02.Name = "mnuPSP02"
        Me.mnuPSP02.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuPSP02.UseOwnFont = True
        '
        'mnuPSP03
        '
        Me.mnuPSP03.Caption = "PSP03 Vat Number Rearrangement  เรียงลำดับเลขที่ภาษีซื้อ(VAT)ใหม่"
        Me.mnuPSP03.Id = 235
        Me.mnuPSP03.Name = "mnuPSP03"
        Me.mnuPSP03.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuPSP03.UseOwnFont = True
        '
        'mnuPSP08
        '
        Me.mnuPSP08.Caption = "PSP08 Input Debit Note/Credit Note (กรอกใบลดหนี้เพิ่มหนี้ร้านค้า)"
        Me.mnuPSP08.Id = 158
        Me.mnuPSP08.Name = "mnuPSP08"
        Me.mnuPSP08.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuPSP08.UseOwnFont = True
        '
        'mnuPSR11
        '
        Me.mnuPSR11.Caption = "PSR11 Purchase Order Summary Report (รายงานสรุปการซื้อเทียบกับใบสั่งประจำวัน)"
        Me.mnuPSR11.Id = 159
        Me.mnuPSR11.Name = "mnuPSR11"
        Me.mnuPSR11.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuPSR11.UseOwnFont = True
        '
        'mnuPSR12
        '
        Me.mnuPSR12.Caption = "PSR12 Daily Receive Report (รายงานการซื้อประจำวัน)"
        Me.mnuPSR12.Id = 160
        Me.mnuPSR12.Name = "mnuPSR12"
        Me.mnuPSR12.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuPSR12.UseOwnFont = True
        '
        'mnuPSR12B
        '
        Me.mnuPSR12B.Caption = "PSR12B Daily Receive Report (II) (รายงานผลการซื้อประจำวัน)"
        Me.mnuPSR12B.Id = 161
        Me.mnuPSR12B.Name = "mnuPSR12B"
        Me.mnuPSR12B.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuPSR12B.UseOwnFont = True
        '
        'mnuPSR19
        '
        Me.mnuPSR19.Caption = "PSR19 Receive Report By Input No. (รายงานการรับตามออร์เดอร์)"
        Me.mnuPSR19.Id = 162
        Me.mnuPSR19.Name = "mnuPSR19"
        Me.mnuPSR19.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuPSR19.UseOwnFont = True
        '
        'BarSubItem18
        '
        Me.BarSubItem18.Caption = "Processing Lock - Unlock(ประมวลผลและปลดล็อค)"
        Me.BarSubItem18.Id = 148
        Me.BarSubItem18.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPSD00), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPSP07)})
        Me.BarSubItem18.Name = "BarSubItem18"
        Me.BarSubItem18.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarSubItem18.UseOwnFont = True
        '
        'mnuPSD00
        '
        Me.mnuPSD00.Caption = "PSD00 Processing Lock - Unlock (แฟ้มแก้ไขเดือนที่ LOCK แล้ว)"
        Me.mnuPSD00.Id = 109
        Me.mnuPSD00.Name = "mnuPSD00"
        Me.mnuPSD00.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuPSD00.UseOwnFont = True
        '
        'mnuPSP07
        '
        Me.mnuPSP07.Caption = "PSP07 Summay Purchase Order Data (ประมวลผลก่อนสรุปยอดการซื้อ)"
        Me.mnuPSP07.Id = 164
        Me.mnuPSP07.Name = "mnuPSP07"
        Me.mnuPSP07.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuPSP07.UseOwnFont = True
        '
        'BarSubItem19
        '
        Me.BarSubItem19.Caption = "Reports (รายงาน)"
        Me.BarSubItem19.Id = 149
        Me.BarSubItem19.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPSR02), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPSR03), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPSR13), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPSR14A), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPSR14B), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPSR14D), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPSR14C), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPSR20A), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPSR22), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPSR24), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPSR26), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPSR27), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPSR28), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPSR28A), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPSR28B)})
        Me.BarSubItem19.Name = "BarSubItem19"
        Me.BarSubItem19.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarSubItem19.UseOwnFont = True
        '
        'mnuPSR02
        '
        Me.mnuPSR02.Caption = "PSR02   รายงานแฟ้มอ้างอิงผู้ขาย"
        Me.mnuPSR02.Id = 144
        Me.mnuPSR02.Name = "mnuPSR02"
        Me.mnuPSR02.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuPSR02.UseOwnFont = True
        '
        'mnuPSR03
        '
        Me.mnuPSR03.Caption = "PSR03   รายงานรหัสบัญชี"
        Me.mnuPSR03.Id = 145
        Me.mnuPSR03.Name = "mnuPSR03"
        Me.mnuPSR03.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuPSR03.UseOwnFont = True
        '
        'mnuPSR13
        '
        Me.mnuPSR13.Caption = "PSR13   รายงานการซื้อประจำเดือน"
        Me.mnuPSR13.Id = 165
        Me.mnuPSR13.Name = "mnuPSR13"
        Me.mnuPSR13.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuPSR13.UseOwnFont = True
        '
        'mnuPSR14A
        '
        Me.mnuPSR14A.Caption = "PSR14A   รายงานตรวจสอบภาษีซื้อ"
        Me.mnuPSR14A.Id = 166
        Me.mnuPSR14A.Name = "mnuPSR14A"
        Me.mnuPSR14A.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuPSR14A.UseOwnFont = True
        '
        'mnuPSR14B
        '
        Me.mnuPSR14B.Caption = "PSR14B   รายงานภาษีซื้อส่งสรรพากร ประจำวัน vat ขอคืนได้"
        Me.mnuPSR14B.Id = 169
        Me.mnuPSR14B.Name = "mnuPSR14B"
        Me.mnuPSR14B.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuPSR14B.UseOwnFont = True
        '
        'mnuPSR14D
        '
        Me.mnuPSR14D.Caption = "PSR14D  รายงานภาษีซื้อส่งสรรพากร ประจำวัน vat ขอคืนไม่ได้"
        Me.mnuPSR14D.Id = 243
        Me.mnuPSR14D.Name = "mnuPSR14D"
        Me.mnuPSR14D.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuPSR14D.UseOwnFont = True
        '
        'mnuPSR14C
        '
        Me.mnuPSR14C.Caption = "PSR14C   รายงานตรวจสอบภาษีซื้อ"
        Me.mnuPSR14C.Id = 170
        Me.mnuPSR14C.Name = "mnuPSR14C"
        Me.mnuPSR14C.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuPSR14C.UseOwnFont = True
        '
        'mnuPSR20A
        '
        Me.mnuPSR20A.Caption = "PSR20A   รายงานการซื้อเชื่อตามรหัสบัญชี ประจำเดือน"
        Me.mnuPSR20A.Id = 172
        Me.mnuPSR20A.Name = "mnuPSR20A"
        Me.mnuPSR20A.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuPSR20A.UseOwnFont = True
        '
        'mnuPSR22
        '
        Me.mnuPSR22.Caption = "PSR22   รายงานสรุปภาษีซื้อตามรหัสบัญชี"
        Me.mnuPSR22.Id = 171
        Me.mnuPSR22.Name = "mnuPSR22"
        Me.mnuPSR22.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuPSR22.UseOwnFont = True
        '
        'mnuPSR24
        '
        Me.mnuPSR24.Caption = "PSR24   รายงานสรุปการซื้อตามกลุ่มสินค้า"
        Me.mnuPSR24.Id = 174
        Me.mnuPSR24.Name = "mnuPSR24"
        Me.mnuPSR24.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuPSR24.UseOwnFont = True
        '
        'mnuPSR26
        '
        Me.mnuPSR26.Caption = "PSR26   รายงานบัญชีทรัพย์สิน ประจำเดือน"
        Me.mnuPSR26.Id = 173
        Me.mnuPSR26.Name = "mnuPSR26"
        Me.mnuPSR26.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuPSR26.UseOwnFont = True
        '
        'mnuPSR27
        '
        Me.mnuPSR27.Caption = "PSR27   รายงานการเป็นหนี้ตามเจ้าหนี้"
        Me.mnuPSR27.Id = 175
        Me.mnuPSR27.Name = "mnuPSR27"
        Me.mnuPSR27.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuPSR27.UseOwnFont = True
        '
        'mnuPSR28
        '
        Me.mnuPSR28.Caption = "PSR28   รายงานภาษีซื้อส่งสรรพากร ประจำเดือน"
        Me.mnuPSR28.Id = 168
        Me.mnuPSR28.Name = "mnuPSR28"
        Me.mnuPSR28.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuPSR28.UseOwnFont = True
        '
        'mnuPSR28A
        '
        Me.mnuPSR28A.Caption = "PSR28A   รายงานภาษีซื้อส่งสรรพากร ประจำเดือน vat7%"
        Me.mnuPSR28A.Id = 247
        Me.mnuPSR28A.Name = "mnuPSR28A"
        Me.mnuPSR28A.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuPSR28A.UseOwnFont = True
        '
        'mnuPSR28B
        '
        Me.mnuPSR28B.Caption = "PSR28B   รายงานภาษีซื้อส่งสรรพากร ประจำเดือน vat10%"
        Me.mnuPSR28B.Id = 248
        Me.mnuPSR28B.Name = "mnuPSR28B"
        Me.mnuPSR28B.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuPSR28B.UseOwnFont = True
        '
        'BarSubItem20
        '
        Me.BarSubItem20.Caption = "Account Editing (ปรับปรุงบัญชี)"
        Me.BarSubItem20.Id = 151
        Me.BarSubItem20.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPSP09)})
        Me.BarSubItem20.Name = "BarSubItem20"
        Me.BarSubItem20.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarSubItem20.UseOwnFont = True
        '
        'mnuPSP09
        '
        Me.mnuPSP09.Caption = "PSP09 Edit Account Data (กรอกปรับปรุงบัญชี)"
        Me.mnuPSP09.Id = 176
        Me.mnuPSP09.Name = "mnuPSP09"
        Me.mnuPSP09.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuPSP09.UseOwnFont = True
        '
        'BarSubItem21
        '
        Me.BarSubItem21.Caption = "Data Transfering To Store (โอนข้อมูลไป STORE)"
        Me.BarSubItem21.Id = 152
        Me.BarSubItem21.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPSP04), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPSR18), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPSP05, True)})
        Me.BarSubItem21.Name = "BarSubItem21"
        Me.BarSubItem21.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarSubItem21.UseOwnFont = True
        '
        'mnuPSP04
        '
        Me.mnuPSP04.Caption = "PSP04 Input Product Code (โปรแกรมกรอกรหัสบัญชีแยกประเภทสินค้า)"
        Me.mnuPSP04.Id = 122
        Me.mnuPSP04.Name = "mnuPSP04"
    End Sub

End Class
