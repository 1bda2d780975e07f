Partial Class mainMenu
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.mnuPSP04.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuPSP04.UseOwnFont = True
        Me.mnuPSR18.Caption = "PSR18  Store Data Checking Before Transfer Data to Store (รายงานตรวจสอบก่อนโอน" & _
            "ไป STORE)"
        Me.mnuPSR18.Id = 177
        Me.mnuPSR18.Name = "mnuPSR18"
        Me.mnuPSR18.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuPSR18.UseOwnFont = True
        Me.mnuPSP05.Caption = "PSP05 Transfer Data To Store Program (โอนข้อมูลไป STORE)"
        Me.mnuPSP05.Id = 178
        Me.mnuPSP05.Name = "mnuPSP05"
        Me.mnuPSP05.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuPSP05.UseOwnFont = True
        '
        'mnuGroupStore
        '
        Me.mnuGroupStore.Caption = "STORE"
        Me.mnuGroupStore.Id = 32
        Me.mnuGroupStore.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSubStore1), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSubStore2), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSubStore3), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSubStore5), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSubStore6), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSubStore7, True)})
        Me.mnuGroupStore.Name = "mnuGroupStore"
        Me.mnuGroupStore.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuGroupStore.UseOwnFont = True
        '
        'mnuSubStore1
        '
        Me.mnuSubStore1.Caption = "Daily Receive Products (รับสินค้าประจำวัน)"
        Me.mnuSubStore1.Id = 180
        Me.mnuSubStore1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTP01), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTP02), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTP03), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTR03), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTR03X), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTR04), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTR06), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTR07), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTR08), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTICKER1), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTR54), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTR05), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTR05B)})
        Me.mnuSubStore1.Name = "mnuSubStore1"
        Me.mnuSubStore1.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSubStore1.UseOwnFont = True
        '
        'mnuSTP01
        '
        Me.mnuSTP01.Caption = "STP01 Daily Receive Products (รายการรับสินค้าประจำวัน)"
        Me.mnuSTP01.Id = 81
        Me.mnuSTP01.Name = "mnuSTP01"
        Me.mnuSTP01.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTP01.UseOwnFont = True
        '
        'mnuSTP02
        '
        Me.mnuSTP02.Caption = "STP02 Input Product Code (โปรแกรมกรอกรหัสบัญชีแยกประเภทสินค้า)"
        Me.mnuSTP02.Id = 82
        Me.mnuSTP02.Name = "mnuSTP02"
        Me.mnuSTP02.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTP02.UseOwnFont = True
        '
        'mnuSTP03
        '
        Me.mnuSTP03.Caption = "STP03 Transfer Data To General Or Personal Supplys (โปรแกรมรับของเข้า STORE)"
        Me.mnuSTP03.Id = 83
        Me.mnuSTP03.Name = "mnuSTP03"
        Me.mnuSTP03.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTP03.UseOwnFont = True
        '
        'mnuSTR03
        '
        Me.mnuSTR03.Caption = "STR03   รายงานตรวจสอบการกรอกรับสินค้าประจำวัน"
        Me.mnuSTR03.Id = 189
        Me.mnuSTR03.Name = "mnuSTR03"
        Me.mnuSTR03.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTR03.UseOwnFont = True
        Me.mnuSTR03.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'mnuSTR03X
        '
        Me.mnuSTR03X.Caption = "STR03   รายงานตรวจสอบการรับสินค้าตามเลขที่รับ"
        Me.mnuSTR03X.Id = 196
        Me.mnuSTR03X.Name = "mnuSTR03X"
        Me.mnuSTR03X.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTR03X.UseOwnFont = True
        '
        'mnuSTR04
        '
        Me.mnuSTR04.Caption = "STR04   รายงานตรวจสอบการกรอกบัญชีแยกประเภท"
        Me.mnuSTR04.Id = 190
        Me.mnuSTR04.Name = "mnuSTR04"
        Me.mnuSTR04.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTR04.UseOwnFont = True
        '
        'mnuSTR06
        '
        Me.mnuSTR06.Caption = "STR06   รายงานของใช้ส่วนตัว พนักงานสั่ง"
        Me.mnuSTR06.Id = 193
        Me.mnuSTR06.Name = "mnuSTR06"
        Me.mnuSTR06.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTR06.UseOwnFont = True
        Me.mnuSTR06.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'mnuSTR07
        '
        Me.mnuSTR07.Caption = "STR07   รายงานของใช้ทั่วไปเข้า STORE"
        Me.mnuSTR07.Id = 194
        Me.mnuSTR07.Name = "mnuSTR07"
        Me.mnuSTR07.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTR07.UseOwnFont = True
        '
        'mnuSTR08
        '
        Me.mnuSTR08.Caption = "STR08   รายงานของใช้ส่วนตัวเข้า STORE"
        Me.mnuSTR08.Id = 195
        Me.mnuSTR08.Name = "mnuSTR08"
        Me.mnuSTR08.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTR08.UseOwnFont = True
        '
        'mnuSTICKER1
        '
        Me.mnuSTICKER1.Caption = "STICKER พิมพ์สติ๊กเกอร์"
        Me.mnuSTICKER1.Id = 237
        Me.mnuSTICKER1.Name = "mnuSTICKER1"
        Me.mnuSTICKER1.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTICKER1.UseOwnFont = True
        '
        'mnuSTR54
        '
        Me.mnuSTR54.Caption = "STR54  รายงานการขอซื้อแต่ละหน่วยงาน"
        Me.mnuSTR54.Id = 246
        Me.mnuSTR54.Name = "mnuSTR54"
        Me.mnuSTR54.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTR54.UseOwnFont = True
        '
        'mnuSTR05
        '
        Me.mnuSTR05.Caption = "STR05   รายงานของทั่วไป พนักงานสั่งซื้อ"
        Me.mnuSTR05.Id = 191
        Me.mnuSTR05.Name = "mnuSTR05"
        Me.mnuSTR05.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTR05.UseOwnFont = True
        Me.mnuSTR05.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'mnuSTR05B
        '
        Me.mnuSTR05B.Caption = "STR05B  รายงานของทั่วไป พนักงานสั่ง (ฝ่าย)"
        Me.mnuSTR05B.Id = 192
        Me.mnuSTR05B.Name = "mnuSTR05B"
        Me.mnuSTR05B.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTR05B.UseOwnFont = True
        Me.mnuSTR05B.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'mnuSubStore2
        '
        Me.mnuSubStore2.Caption = "Daily Product Withdraw (จ่ายสินค้าประจำวัน)"
        Me.mnuSubStore2.Id = 182
        Me.mnuSubStore2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTP04), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTP05), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTP06), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTP07), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTP08S), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTR09), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTR09_1), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTR11), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTR10)})
        Me.mnuSubStore2.Name = "mnuSubStore2"
        Me.mnuSubStore2.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSubStore2.UseOwnFont = True
        '
        'mnuSTP04
        '
        Me.mnuSTP04.Caption = "STP04 Daily General Supply Withdraw Not From Store (รายการเบิกของใช้ทั่วไปจากการ" & _
            "สั่งซื้อ)"
        Me.mnuSTP04.Id = 84
        Me.mnuSTP04.Name = "mnuSTP04"
        Me.mnuSTP04.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTP04.UseOwnFont = True
        Me.mnuSTP04.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'mnuSTP05
        '
        Me.mnuSTP05.Caption = "STP05 รายการเบิกของใช้ส่วนตัวจากการสั่งซื้อ"
        Me.mnuSTP05.Id = 85
        Me.mnuSTP05.Name = "mnuSTP05"
        Me.mnuSTP05.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTP05.UseOwnFont = True
        Me.mnuSTP05.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'mnuSTP06
        '
        Me.mnuSTP06.Caption = "STP06 Daily General Supply Withdraw From Store (รายการเบิกของใช้ทั่วไปใน STORE)"
        Me.mnuSTP06.Id = 86
        Me.mnuSTP06.Name = "mnuSTP06"
        Me.mnuSTP06.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTP06.UseOwnFont = True
        '
        'mnuSTP07
        '
        Me.mnuSTP07.Caption = "STP07 Personal Supply Withdraw From Store (รายการเบิกของใช้ส่วนตัวใน STORE)"
        Me.mnuSTP07.Id = 87
        Me.mnuSTP07.Name = "mnuSTP07"
        Me.mnuSTP07.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTP07.UseOwnFont = True
        '
        'mnuSTP08S
        '
        Me.mnuSTP08S.Caption = "STP08 Return Personal Supply To Store (รายการคืนของใช้ส่วนตัวเข้า STORE)"
        Me.mnuSTP08S.Id = 88
        Me.mnuSTP08S.Name = "mnuSTP08S"
        Me.mnuSTP08S.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTP08S.UseOwnFont = True
        '
        'mnuSTR09
        '
        Me.mnuSTR09.Caption = "STR09  General Withdraw From Store Report (รายงานการจ่ายทั่วไปใน STORE ประจำวัน" & _
            ")"
        Me.mnuSTR09.Id = 197
        Me.mnuSTR09.Name = "mnuSTR09"
        Me.mnuSTR09.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTR09.UseOwnFont = True
        '
        'mnuSTR09_1
        '
        Me.mnuSTR09_1.Caption = "STR09_1 Personal Withdraw Report (รายงานการจ่ายของใช้ส่วนตัวประจำวัน)"
        Me.mnuSTR09_1.Id = 244
        Me.mnuSTR09_1.Name = "mnuSTR09_1"
        Me.mnuSTR09_1.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTR09_1.UseOwnFont = True
        '
        'mnuSTR11
        '
        Me.mnuSTR11.Caption = "STR11 Return Personal Supply To Store Report (รายงานการคืนของใช้ส่วนตัว)"
        Me.mnuSTR11.Id = 199
        Me.mnuSTR11.Name = "mnuSTR11"
        Me.mnuSTR11.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTR11.UseOwnFont = True
        '
        'mnuSTR10
        '
        Me.mnuSTR10.Caption = "STR10 General Withdraw Not From Store Report (รายงานการจ่ายของจากการสั่งซื้อ ปร" & _
            "ะจำวัน)"
        Me.mnuSTR10.Id = 198
        Me.mnuSTR10.Name = "mnuSTR10"
        Me.mnuSTR10.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTR10.UseOwnFont = True
        Me.mnuSTR10.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'mnuSubStore3
        '
        Me.mnuSubStore3.Caption = "Report I (รายงาน STORE)"
        Me.mnuSubStore3.Id = 183
        Me.mnuSubStore3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTR16), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTR31), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTR19), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTR21), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPAIB), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTR04A), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTR17), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTR18)})
        Me.mnuSubStore3.Name = "mnuSubStore3"
        Me.mnuSubStore3.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSubStore3.UseOwnFont = True
        '
        'mnuSTR16
        '
        Me.mnuSTR16.Caption = "STR16  รายงานของซื้อตามบัญชีแยกประเภท"
        Me.mnuSTR16.Id = 200
        Me.mnuSTR16.Name = "mnuSTR16"
        Me.mnuSTR16.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTR16.UseOwnFont = True
        '
        'mnuSTR31
        '
        Me.mnuSTR31.Caption = "STR31   รายงานรายละเอียดสินค้าของผู้ขาย"
        Me.mnuSTR31.Id = 205
        Me.mnuSTR31.Name = "mnuSTR31"
        Me.mnuSTR31.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTR31.UseOwnFont = True
        '
        'mnuSTR19
        '
        Me.mnuSTR19.Caption = "STR19  รายงานจำนวนยอดคงเหลือของใช้ส่วนตัว"
        Me.mnuSTR19.Id = 203
        Me.mnuSTR19.Name = "mnuSTR19"
        Me.mnuSTR19.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTR19.UseOwnFont = True
        Me.mnuSTR19.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'mnuSTR21
        '
        Me.mnuSTR21.Caption = "STR21   รายงานบัญชีของใช้ส่วนตัวพนักงาน"
        Me.mnuSTR21.Id = 204
        Me.mnuSTR21.Name = "mnuSTR21"
        Me.mnuSTR21.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTR21.UseOwnFont = True
        Me.mnuSTR21.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'mnuPAIB
        '
        Me.mnuPAIB.Caption = "PAIB   รายงานแฟ้มชั่วคราวของใช้ส่วนตัว"
        Me.mnuPAIB.Id = 206
        Me.mnuPAIB.Name = "mnuPAIB"
        Me.mnuPAIB.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuPAIB.UseOwnFont = True
        Me.mnuPAIB.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'mnuSTR04A
        '
        Me.mnuSTR04A.Caption = "STR04A   รายงานตรวจสอบการกรอกบัญชี"
        Me.mnuSTR04A.Id = 207
        Me.mnuSTR04A.Name = "mnuSTR04A"
        Me.mnuSTR04A.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTR04A.UseOwnFont = True
        Me.mnuSTR04A.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'mnuSTR17
        '
        Me.mnuSTR17.Caption = "STR17  รายงานยอดคงเหลือของใช้ทั่วไป"
        Me.mnuSTR17.Id = 201
        Me.mnuSTR17.Name = "mnuSTR17"
        Me.mnuSTR17.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTR17.UseOwnFont = True
        Me.mnuSTR17.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'mnuSTR18
        '
        Me.mnuSTR18.Caption = "STR18  รายงานยอดคงเหลือของใช้ส่วนตัว"
        Me.mnuSTR18.Id = 202
        Me.mnuSTR18.Name = "mnuSTR18"
        Me.mnuSTR18.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTR18.UseOwnFont = True
        Me.mnuSTR18.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'mnuSubStore5
        '
        Me.mnuSubStore5.Caption = "Report II (รายงานทั่วไป)"
        Me.mnuSubStore5.Id = 184
        Me.mnuSubStore5.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTR13), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTR14), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTR15), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTR20), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTR22), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTR23), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTR25), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTR25A), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTR26), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTR27), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTR36), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTR38), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTR41), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTR49), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTR50), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTR51), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTR53), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTR03A), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTR24), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTR27B), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTR29_1), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTR32), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTR52), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTR28), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTR33), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTR39), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTR40)})
        Me.mnuSubStore5.Name = "mnuSubStore5"
        Me.mnuSubStore5.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSubStore5.UseOwnFont = True
        '
        'mnuSTR13
        '
        Me.mnuSTR13.Caption = "STR13   รายงานยอดคงเหลือของใช้ทั่วไป"
        Me.mnuSTR13.Id = 208
        Me.mnuSTR13.Name = "mnuSTR13"
        Me.mnuSTR13.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTR13.UseOwnFont = True
        '
        'mnuSTR14
        '
        Me.mnuSTR14.Caption = "STR14   รายงานยอดคงเหลือของใช้ส่วนตัว"
        Me.mnuSTR14.Id = 209
        Me.mnuSTR14.Name = "mnuSTR14"
        Me.mnuSTR14.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTR14.UseOwnFont = True
        '
        'mnuSTR15
        '
        Me.mnuSTR15.Caption = "STR15   รายงานรับจ่ายของสั่งซื้อแต่ละหน่วย"
        Me.mnuSTR15.Id = 210
        Me.mnuSTR15.Name = "mnuSTR15"
        Me.mnuSTR15.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTR15.UseOwnFont = True
        '
        'mnuSTR20
        '
        Me.mnuSTR20.Caption = "STR20   รายงาน STOCK CARD ของใช้ทั่วไป"
        Me.mnuSTR20.Id = 220
        Me.mnuSTR20.Name = "mnuSTR20"
        Me.mnuSTR20.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTR20.UseOwnFont = True
        '
        'mnuSTR22
        '
        Me.mnuSTR22.Caption = "STR22   รายงานบัญชีของใช้ส่วนตัวแต่ละหน่วย"
        Me.mnuSTR22.Id = 212
        Me.mnuSTR22.Name = "mnuSTR22"
        Me.mnuSTR22.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTR22.UseOwnFont = True
        '
        'mnuSTR23
        '
        Me.mnuSTR23.Caption = "STR23   รายงานบัญชีของซื้อเงินสดแต่ละแผนก"
        Me.mnuSTR23.Id = 213
        Me.mnuSTR23.Name = "mnuSTR23"
        Me.mnuSTR23.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTR23.UseOwnFont = True
        '
        'mnuSTR25
        '
        Me.mnuSTR25.Caption = "STR25   รายงานรับจ่ายทุกเดือนทั้งปี"
        Me.mnuSTR25.Id = 215
        Me.mnuSTR25.Name = "mnuSTR25"
        Me.mnuSTR25.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTR25.UseOwnFont = True
        '
        'mnuSTR25A
        '
        Me.mnuSTR25A.Caption = "STR25A รายงานค่าใช้จ่ายรับจ่ายทุกเดือนทั้งปี"
        Me.mnuSTR25A.Id = 275
        Me.mnuSTR25A.Name = "mnuSTR25A"
        Me.mnuSTR25A.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTR25A.UseOwnFont = True
        '
        'mnuSTR26
        '
        Me.mnuSTR26.Caption = "STR26   รายงานค่าใช้จ่ายแต่ละหน่วยงานประจำเดือน"
        Me.mnuSTR26.Id = 216
        Me.mnuSTR26.Name = "mnuSTR26"
        Me.mnuSTR26.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTR26.UseOwnFont = True
        '
        'mnuSTR27
        '
        Me.mnuSTR27.Caption = "STR27   รายงานการเบิกทั้งปีของแต่ละหน่วยงาน"
        Me.mnuSTR27.Id = 217
        Me.mnuSTR27.Name = "mnuSTR27"
        Me.mnuSTR27.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTR27.UseOwnFont = True
        '
        'mnuSTR36
        '
        Me.mnuSTR36.Caption = "STR36   รายงานแจ้งรายการของใช้ส่วนตัว"
        Me.mnuSTR36.Id = 226
        Me.mnuSTR36.Name = "mnuSTR36"
        Me.mnuSTR36.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTR36.UseOwnFont = True
        '
        'mnuSTR38
        '
        Me.mnuSTR38.Caption = "STR38   รายงานค่าใช้จ่ายของผู้รับเหมา"
        Me.mnuSTR38.Id = 227
        Me.mnuSTR38.Name = "mnuSTR38"
        Me.mnuSTR38.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTR38.UseOwnFont = True
        '
        'mnuSTR41
        '
        Me.mnuSTR41.Caption = "STR41   รายงานการเบิกสินค้าไปใช้ตามที่ต่างๆ"
        Me.mnuSTR41.Id = 230
        Me.mnuSTR41.Name = "mnuSTR41"
        Me.mnuSTR41.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTR41.UseOwnFont = True
        '
        'mnuSTR49
        '
        Me.mnuSTR49.Caption = "STR49  รายงาน STOCK CARD ของใช้ส่วนตัว"
        Me.mnuSTR49.Id = 221
        Me.mnuSTR49.Name = "mnuSTR49"
        Me.mnuSTR49.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTR49.UseOwnFont = True
        Me.mnuSTR49.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'mnuSTR50
        '
        Me.mnuSTR50.Caption = "STR50   รายงาน STOCK CARD ของสั่งพิเศษ"
        Me.mnuSTR50.Id = 222
        Me.mnuSTR50.Name = "mnuSTR50"
        Me.mnuSTR50.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTR50.UseOwnFont = True
        '
        'mnuSTR51
        '
        Me.mnuSTR51.Caption = "STR51 รายงานการสั่งสินค้าประจำเดือน"
        Me.mnuSTR51.Id = 238
        Me.mnuSTR51.Name = "mnuSTR51"
        Me.mnuSTR51.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTR51.UseOwnFont = True
        '
        'mnuSTR53
        '
        Me.mnuSTR53.Caption = "STR53 รายการของใช้ส่วนตัว ตามรหัสบัญชีแยกประเภท"
        Me.mnuSTR53.Id = 240
        Me.mnuSTR53.Name = "mnuSTR53"
        Me.mnuSTR53.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTR53.UseOwnFont = True
        '
        'mnuSTR03A
        '
        Me.mnuSTR03A.Caption = "STR03A   รายงานรับสินค้าประจำวัน หัวหน้าแผนกจัดซื้อ"
        Me.mnuSTR03A.Id = 211
        Me.mnuSTR03A.Name = "mnuSTR03A"
        Me.mnuSTR03A.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTR03A.UseOwnFont = True
        Me.mnuSTR03A.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'mnuSTR24
        '
        Me.mnuSTR24.Caption = "STR24   รายงานบัญชีของซื้อเงินสดประจำวัน"
        Me.mnuSTR24.Id = 214
        Me.mnuSTR24.Name = "mnuSTR24"
        Me.mnuSTR24.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTR24.UseOwnFont = True
        Me.mnuSTR24.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'mnuSTR27B
        '
        Me.mnuSTR27B.Caption = "STR27B   รายงานสั่งซื้อ, ซ่อมทั้งปีแต่ละหน่วย"
        Me.mnuSTR27B.Id = 224
        Me.mnuSTR27B.Name = "mnuSTR27B"
        Me.mnuSTR27B.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTR27B.UseOwnFont = True
        Me.mnuSTR27B.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'mnuSTR29_1
        '
        Me.mnuSTR29_1.Caption = "STR29    รายงานของใช้ทั่วไปคงเหลือประจำเดือน"
        Me.mnuSTR29_1.Id = 219
        Me.mnuSTR29_1.Name = "mnuSTR29_1"
        Me.mnuSTR29_1.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTR29_1.UseOwnFont = True
        Me.mnuSTR29_1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'mnuSTR32
        '
        Me.mnuSTR32.Caption = "STR32   รายงานการจ้างกลึงต่างๆ"
        Me.mnuSTR32.Id = 223
        Me.mnuSTR32.Name = "mnuSTR32"
        Me.mnuSTR32.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTR32.UseOwnFont = True
        Me.mnuSTR32.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'mnuSTR52
        '
        Me.mnuSTR52.Caption = "STR52 รายการของใช้ส่วนตัวแต่ละบุคคล"
        Me.mnuSTR52.Id = 239
        Me.mnuSTR52.Name = "mnuSTR52"
        Me.mnuSTR52.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTR52.UseOwnFont = True
        Me.mnuSTR52.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'mnuSTR28
        '
        Me.mnuSTR28.Caption = "STR28   รายงานเปรียบเทียบการเบิกวัสดุทั่วไป"
        Me.mnuSTR28.Id = 218
        Me.mnuSTR28.Name = "mnuSTR28"
        Me.mnuSTR28.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTR28.UseOwnFont = True
        Me.mnuSTR28.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'mnuSTR33
        '
        Me.mnuSTR33.Caption = "STR33   รายงานเปรียบเทียบราคาซื้อประจำวัน"
        Me.mnuSTR33.Id = 225
        Me.mnuSTR33.Name = "mnuSTR33"
        Me.mnuSTR33.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTR33.UseOwnFont = True
        Me.mnuSTR33.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'mnuSTR39
        '
        Me.mnuSTR39.Caption = "STR39   รายงานค่าใช้จ่ายเบิกของซ่อมฯประจำปี"
        Me.mnuSTR39.Id = 229
        Me.mnuSTR39.Name = "mnuSTR39"
        Me.mnuSTR39.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTR39.UseOwnFont = True
        Me.mnuSTR39.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'mnuSTR40
        '
        Me.mnuSTR40.Caption = "STR40   รายงานตรวจการเบิกของซ่อมฯประจำเดือน"
        Me.mnuSTR40.Id = 228
        Me.mnuSTR40.Name = "mnuSTR40"
        Me.mnuSTR40.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTR40.UseOwnFont = True
        Me.mnuSTR40.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'mnuSubStore6
        '
        Me.mnuSubStore6.Caption = "Monthly Program (การทำงานประจำเดือน)"
        Me.mnuSubStore6.Id = 179
        Me.mnuSubStore6.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTR29), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTP08), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTP09), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTP10), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTP13), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTP11), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTP11_1), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTR34), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSTP14)})
        Me.mnuSubStore6.Name = "mnuSubStore6"
        Me.mnuSubStore6.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSubStore6.UseOwnFont = True
        '
        'mnuSTR29
        '
        Me.mnuSTR29.Caption = "STR29 Keep End Of Month Remain QTY (เก็บยอดคงเหลือปลายเดือน)"
        Me.mnuSTR29.Id = 185
        Me.mnuSTR29.Name = "mnuSTR29"
        Me.mnuSTR29.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTR29.UseOwnFont = True
        '
        'mnuSTP08
        '
        Me.mnuSTP08.Caption = "STP08  โปรแกรมกรอกราคาของใช้ทั่วไป"
        Me.mnuSTP08.Id = 55
        Me.mnuSTP08.Name = "mnuSTP08"
        Me.mnuSTP08.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTP08.UseOwnFont = True
        Me.mnuSTP08.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'mnuSTP09
        '
        Me.mnuSTP09.Caption = "STP09 โปรแกรมเก็บยอดคงเหลือปลายเดือน "
        Me.mnuSTP09.Id = 89
        Me.mnuSTP09.Name = "mnuSTP09"
        Me.mnuSTP09.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTP09.UseOwnFont = True
        Me.mnuSTP09.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'mnuSTP10
        '
        Me.mnuSTP10.Caption = "STP10 Edit End Of Month Remain QTY (โปรแกรมปรับยอดคงเหลือใหม่)"
        Me.mnuSTP10.Id = 90
        Me.mnuSTP10.Name = "mnuSTP10"
        Me.mnuSTP10.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTP10.UseOwnFont = True
        '
        'mnuSTP13
        '
        Me.mnuSTP13.Caption = "STP13 Update to New Department Code for All Employee who Change Department (เปลี" & _
            "่ยนหน่วยแฟ้มของใช้ส่วนตัว)"
        Me.mnuSTP13.Id = 186
        Me.mnuSTP13.Name = "mnuSTP13"
        Me.mnuSTP13.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTP13.UseOwnFont = True
        '
        'mnuSTP11
        '
        Me.mnuSTP11.Caption = "STP11 Input End of Year Qty to Next Year (กรอกข้อมูลยกมาต้นปี)"
        Me.mnuSTP11.Id = 187
        Me.mnuSTP11.Name = "mnuSTP11"
        Me.mnuSTP11.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTP11.UseOwnFont = True
        '
        'mnuSTP11_1
        '
        Me.mnuSTP11_1.Caption = "STP11_1 Update Stock QTY (กรอกปรับยอดคงเหลือ)"
        Me.mnuSTP11_1.Id = 268
        Me.mnuSTP11_1.Name = "mnuSTP11_1"
        Me.mnuSTP11_1.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTP11_1.UseOwnFont = True
        '
        'mnuSTR34
        '
        Me.mnuSTR34.Caption = "STR34 Check Stock Report (รายงานสรุปการตรวจเช็คสต็อค)"
        Me.mnuSTR34.Id = 188
        Me.mnuSTR34.Name = "mnuSTR34"
        Me.mnuSTR34.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTR34.UseOwnFont = True
        '
        'mnuSTP14
        '
        Me.mnuSTP14.Caption = "STP14 โปรแกรมล้างข้อมูลปลายปีและยกยอดปีใหม่ "
        Me.mnuSTP14.Id = 93
        Me.mnuSTP14.Name = "mnuSTP14"
        Me.mnuSTP14.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSTP14.UseOwnFont = True
        Me.mnuSTP14.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'mnuSubStore7
        '
        Me.mnuSubStore7.Caption = "Manage Cost Data"
        Me.mnuSubStore7.Id = 77
        Me.mnuSubStore7.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCOP01), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCOST), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCOST01), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCOST02), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCOST10), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCOSTX)})
        Me.mnuSubStore7.Name = "mnuSubStore7"
        Me.mnuSubStore7.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSubStore7.UseOwnFont = True
        Me.mnuSubStore7.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'mnuCOP01
        '
        Me.mnuCOP01.Caption = "COP01  กรอกรหัสสินค้าที่ต้องการดูเปรียบเทียบในหน่วยงาน"
        Me.mnuCOP01.Id = 37
        Me.mnuCOP01.Name = "mnuCOP01"
        Me.mnuCOP01.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuCOP01.UseOwnFont = True
        '
        'mnuCOST
        '
        Me.mnuCOST.Caption = "COST  แฟ้มเก็บค่าใช้จ่าย"
        Me.mnuCOST.Id = 38
        Me.mnuCOST.Name = "mnuCOST"
        Me.mnuCOST.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuCOST.UseOwnFont = True
        '
        'mnuCOST01
        '
        Me.mnuCOST01.Caption = "COST01  โปรแกรมโอนข้อมูลค่าใช้จ่ายจากสโตร์ (STD06 -> COST)"
        Me.mnuCOST01.Id = 39
        Me.mnuCOST01.Name = "mnuCOST01"
        Me.mnuCOST01.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuCOST01.UseOwnFont = True
    End Sub

End Class
