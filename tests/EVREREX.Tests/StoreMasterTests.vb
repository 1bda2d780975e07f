' Store master files (STD00 .. STD18): each form's job through the form as the main menu opens it,
' then the rules its code checks.

''' <summary>Reference rows the store master tests share, and a grid row picked as they pick it.</summary>
Friend Module StoreData
    ''' <summary>An active ledger type (PS_ACCCODE_LEDGER), added when missing.</summary>
    Public Sub Ledger(ByVal actype As String)
        ' Ledger can be called before any form is open, so it starts the main window before
        ' running its query.
        App.Main()
        ' The row is inserted only when no row with that ACTYPE exists, so tests that share "91"
        ' or "92" add it once. ACNAME becomes "LEDGER " plus the type, for example "LEDGER 92",
        ' which the STD01A test reads back.
        App.Scalar("INSERT INTO PS_ACCCODE_LEDGER (ACTYPE, ACNAME) SELECT @p0, @p1 WHERE NOT EXISTS (SELECT 1 FROM PS_ACCCODE_LEDGER WHERE ACTYPE = @p0)", actype, "LEDGER " & actype)
    End Sub

    ''' <summary>Clicks the grid row whose column holds the value, as a user picks it (the grid takes focus).</summary>
    Public Sub PickRow(ByVal grid As DevExpress.XtraGrid.GridControl, ByVal view As DevExpress.XtraGrid.Views.Grid.GridView, ByVal column As String, ByVal value As String)
        ' The grid takes focus first so that the row change below arrives as a user's click would,
        ' while the grid is active.
        grid.Focus()
        ' h is the first row whose column text equals value. First throws when no row matches,
        ' which fails the calling test.
        Dim h = Enumerable.Range(0, view.RowCount).First(Function(i) view.GetRowCellValue(i, column).ToString() = value)
        ' When h already has focus, focus is moved away first, so that setting h is a real change
        ' the form reacts to. Focus goes to row 1 when h is 0, to row 0 otherwise, and to
        ' InvalidRowHandle when the grid has a single row. For example, with h = 0 in three rows,
        ' focus goes to row 1 and then back to row 0.
        If view.FocusedRowHandle = h Then view.FocusedRowHandle = If(view.RowCount = 1, DevExpress.XtraGrid.GridControl.InvalidRowHandle, If(h = 0, 1, 0))
        grid.Focus()
        ' This is the change the form reacts to. PickRow's callers then read the form's boxes,
        ' which must now show this row.
        view.FocusedRowHandle = h
    End Sub

    ''' <summary>An account code (PS_ACCCODE), added when missing.</summary>
    Public Sub Account(ByVal acode As String)
        App.Main()
        ' This is the same add-when-missing pattern, keyed on ACODE. ANAME becomes "ACCOUNT " plus
        ' the code.
        App.Scalar("INSERT INTO PS_ACCCODE (ACODE, ANAME) SELECT @p0, @p1 WHERE NOT EXISTS (SELECT 1 FROM PS_ACCCODE WHERE ACODE = @p0)", acode, "ACCOUNT " & acode)
    End Sub
End Module

Public Class STD01Tests
    <Fact>
    Public Sub NewProductIsSavedThenCancelledAndReused()
        ' Ledger type 91 and account 9100 must both exist, because the form checks the code's
        ' ledger part and the account box before it saves.
        StoreData.Ledger("91")
        StoreData.Account("9100")
        ' The code is "91-", then Digits(5), then "-01". The form must not know it yet, which the
        ' ADD caption below confirms.
        Dim code = "91-" & Digits(5) & "-01"
        Dim f = App.Open(Of STD01)(App.Main().mnuSTD01)
        Try
            UI.Run(Sub()
                       f.TbxPCODE.TakeKey(code)
                       Assert.Equal("ADD", f.btnSAVE.Text)
                       Assert.False(f.btnCANCEL.Visible)
                       ' The ledger type is taken from the code's first part, "91", without being
                       ' typed.
                       Assert.Equal("91", CStr(f.LueACCODE.EditValue))
                       f.CboPNAME.Focus()
                       f.CboPNAME.Text = "TEST PRODUCT"
                       f.TbxPUNIT.Text = "PCS"
                       f.TbxACODE.Text = "9100"
                       f.TbxREFER_PRC.Text = "12.50"
                       f.ChkEQUIPMENT_FLAG.Checked = True
                       UI.ClearSaid()
                       f.btnSAVE.PerformClick()
                       Assert.Equal("บันทึกข้อมูลเรียบร้อยแล้ว", UI.LastSaid())
                       Assert.Equal("UPDATE", f.btnSAVE.Text)
                       Assert.Equal("DELETE", f.btnCANCEL.Text)
                       Assert.Equal("ADMIN", f.tbxUSER_ID.Text)
                   End Sub)
            ' The saved row is read back as one string. The ticked equipment box is stored as '*',
            ' REFER_PRC converts to "12.50", and ACTYPE "91" is stored although it was never
            ' typed.
            Assert.Equal("TEST PRODUCT|PCS|9100|91|*|12.50", CStr(App.Scalar("SELECT PNAME + '|' + PUNIT + '|' + ACODE + '|' + ACTYPE + '|' + EQUIPMENT_FLAG + '|' + CONVERT(varchar(20), REFER_PRC) FROM PS_PRODUCT_CODE WHERE PCODE = @p0", code)))

            UI.Run(Sub()
                       ' After Clear, typing the code again reloads the saved row, so the checks
                       ' below read values from the table and not from the last entry.
                       f.btnCLEAR.PerformClick()
                       f.TbxPCODE.TakeKey(code)
                       Assert.Equal("TEST PRODUCT", f.CboPNAME.Text)
                       Assert.True(f.ChkEQUIPMENT_FLAG.Checked)
                       ' On a saved, active code, the first Cancel click marks it cancelled, sets
                       ' the cancel date to today in dd/MM/yyyy, and changes the button to RE-USE.
                       f.btnCANCEL.PerformClick()
                       Assert.Equal("ยกเลิกข้อมูลเรียบร้อยแล้ว", UI.LastSaid())
                       Assert.True(f.ChkCANCEL_FLAG.Checked)
                       Assert.Equal(Date.Today.ToString("dd/MM/yyyy", Globalization.CultureInfo.InvariantCulture), f.TbxCANCEL_DATE.Text)
                       Assert.Equal("RE-USE", f.btnCANCEL.Text)
                       ' The second click re-uses the code: the flag is cleared and the button
                       ' goes back to DELETE.
                       f.btnCANCEL.PerformClick()
                       Assert.Equal("เรียกข้อมูลกลับเรียบร้อยแล้ว", UI.LastSaid())
                       Assert.False(f.ChkCANCEL_FLAG.Checked)
                       Assert.Equal("DELETE", f.btnCANCEL.Text)
                   End Sub)
            ' Re-use stores CANCEL_FLAG as NULL, not as an empty string.
            Assert.True(IsDBNull(App.Scalar("SELECT CANCEL_FLAG FROM PS_PRODUCT_CODE WHERE PCODE = @p0", code)))
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub

    <Fact>
    Public Sub SaveRefusesAMissingNameOrLedgerTypeAndAUsedCodeIsLocked()
        StoreData.Ledger("91")
        Dim code = "91-" & Digits(5) & "-02"
        ' This test does not add the ledger part "0X", and the form refuses the code as an unknown
        ' ledger type.
        Dim noLedger = "0X-" & Digits(5) & "-01"
        Dim used = "91-" & Digits(5) & "-03"
        ' The used code has a stock row, and that is what makes the form treat it as in use and
        ' hide Save and Cancel below.
        App.Scalar("INSERT INTO PS_PRODUCT_CODE (PCODE, PNAME, ACTYPE) VALUES (@p0, 'USED', '91')", used)
        App.Scalar("INSERT INTO PS_STOCK_REMAIN (PCODE, YEAR) VALUES (@p0, 2020)", used)
        Dim f = App.Open(Of STD01)(App.Main().mnuSTD01)
        Try
            UI.Run(Sub()
                       UI.ClearSaid()
                       f.TbxPCODE.TakeKey(code)
                       ' Only the code is filled here, so the save is refused for the missing
                       ' product name.
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอก ชื่อสินค้า ก่อนสั่งบันทึก", UI.LastSaid())

                       ' The name is present this time, so the refusal can only come from the
                       ' unknown ledger type.
                       f.TbxPCODE.TakeKey(noLedger)
                       f.CboPNAME.Text = "NO LEDGER"
                       f.btnSAVE.PerformClick()
                       Assert.Equal("ไม่มีรหัสแยกประเภทนี้อยู่", UI.LastSaid())

                       ' An in-use code still loads its name, but with Save and Cancel hidden it
                       ' can be neither changed nor cancelled.
                       f.TbxPCODE.TakeKey(used)
                       Assert.Equal("USED", f.CboPNAME.Text)
                       Assert.False(f.btnSAVE.Visible)
                       Assert.False(f.btnCANCEL.Visible)

                       ' The account box is checked when it is left. An unknown account is
                       ' reported on leaving, before any save.
                       TypeIn(f.TbxACODE, "NOSUCH", f.TbxPSIZE)
                       Assert.Equal("ไม่มีรหัสบัญชีนี้", UI.LastSaid())
                   End Sub)
            ' Neither refused code may have been written.
            Assert.Equal(0, CInt(App.Scalar("SELECT COUNT(*) FROM PS_PRODUCT_CODE WHERE PCODE IN (@p0, @p1)", code, noLedger)))
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub
End Class

Public Class STD01ATests
    ''' <summary>
    ''' Every item gets the same price, 5.00, so the saved price of any item is known in advance.
    ''' </summary>
    Private Shared Sub AddItem(ByVal f As STD01A, ByVal name As String, ByVal size As String, ByVal unit As String)
        f.CboGPNAME.Text = name
        f.tbxGSize.Text = size
        f.tbxGUnit.Text = unit
        f.tbxGPrice.Text = "5.00"
        f.btnGAdd.PerformClick()
    End Sub

    <Fact>
    Public Sub GroupWithItemsIsSavedReloadedAndDeleted()
        StoreData.Ledger("92")
        Dim group = "92-" & Digits(5)
        Dim f = App.Open(Of STD01A)(App.Main().mnuSTD01A)
        Try
            UI.Run(Sub()
                       ' The "-00" ending marks the group header. Its ledger part 92 shows "LEDGER
                       ' 92", the name Ledger gave that row.
                       f.TbxPCODE.TakeKey(group & "-00")
                       Assert.Equal("LEDGER 92", f.TbxACName.Text)
                       f.CboPNAME.Focus()
                       f.CboPNAME.Text = "MISC GROUP"
                       f.TbxPUNIT.Text = "SET"
                       AddItem(f, "PAPER", "a4", "REAM")
                       AddItem(f, "PAPER", "A3", "REAM")
                       ' The second item gets the group code with "-02", so items are numbered in
                       ' the order they are added after the "-00" header.
                       Assert.Equal(group & "-02", CStr(f.GridView1.GetRowCellValue(1, "PCODE")))
                       UI.ClearSaid()
                       f.btnSAVE.PerformClick()
                       ' The confirmation names the header code, here the group code with "-00".
                       Assert.Equal("PCODE หมายเลข " & group & "-00 บันทึกข้อมูลเรียบร้อย", UI.LastSaid())
                       Assert.Equal("MISC GROUP", f.CboPNAME.Text)
                       Assert.Equal("ADMIN", f.tbxUSERID.Text)
                       Assert.Equal(2, f.DataTable1.Rows.Count)
                   End Sub)
            ' The header row is stored with a fixed Thai size text, which the test never typed,
            ' plus the typed unit SET and the ledger type 92.
            Assert.Equal("เบ็ดเตล็ด|SET|92", CStr(App.Scalar("SELECT PSIZE + '|' + PUNIT + '|' + ACTYPE FROM PS_PRODUCT_CODE WHERE PCODE = @p0", group & "-00")))
            ' Item -02 is the second AddItem call: PAPER, A3, REAM, at the fixed price 5.00.
            Assert.Equal("PAPER|A3|REAM|5.00", CStr(App.Scalar("SELECT PNAME + '|' + PSIZE + '|' + PUNIT + '|' + CONVERT(varchar(20), REFER_PRC) FROM PS_PRODUCT_CODE WHERE PCODE = @p0", group & "-02")))

            UI.Run(Sub()
                       f.btnCLEAR.PerformClick()
                       ' The search by name lists the saved header, and Clear Search empties the
                       ' result table again.
                       f.TbxPnameSearch.Text = "MISC GROUP"
                       f.btnSearch.PerformClick()
                       Assert.Contains(group & "-00", f.DataTable3.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("PCODE"))))
                       f.btnClearSearch.PerformClick()
                       Assert.Equal(0, f.DataTable3.Rows.Count)
                       ' Loading the header by code brings back both items from the table.
                       f.TbxPCODE.TakeKey(group & "-00")
                       Assert.Equal(2, f.DataTable1.Rows.Count)
                       f.btnCANCEL.PerformClick()
                       Assert.Equal("ลบข้อมูลเรียบร้อย", UI.LastSaid())
                   End Sub)
            ' No row that starts with the group code remains, so Cancel on a group deletes the
            ' header and its items instead of flagging them.
            Assert.Equal(0, CInt(App.Scalar("SELECT COUNT(*) FROM PS_PRODUCT_CODE WHERE PCODE LIKE @p0", group & "%")))
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub

    <Fact>
    Public Sub SaveRefusesMissingHeaderFieldsAndAnItemInUseCannotBeTakenOff()
        StoreData.Ledger("92")
        Dim group = "92-" & Digits(5)
        ' The group gets a header -00 and two items. Item -01 is then referenced by a PS_RECEIVE
        ' row, which puts it in use.
        For Each item In {"-00", "-01", "-02"}
            App.Scalar("INSERT INTO PS_PRODUCT_CODE (PCODE, PNAME, PUNIT, ACTYPE) VALUES (@p0, @p1, 'EA', '92')", group & item, "ITEM" & item)
        Next
        App.Scalar("INSERT INTO PS_RECEIVE (YEAR, REFNO, ITEM, PCODE) VALUES (2020, 'R1', '1', @p0)", group & "-01")
        Dim f = App.Open(Of STD01A)(App.Main().mnuSTD01A)
        Try
            UI.Run(Sub()
                       UI.ClearSaid()
                       f.TbxPCODE.TakeKey("9")
                       f.TbxPCODE.TakeKey("0X-" & Digits(5) & "-00")
                       ' An unknown ledger part is reported and the code box is emptied.
                       Assert.Equal("ไม่มีรหัสแยกประเภทนี้ โปรดกรอกใหม่", UI.LastSaid())
                       Assert.Equal("", f.TbxPCODE.Text)
                       ' "92-12" does not end in "00", so the save is refused with a message
                       ' asking for the last two characters to be [00].
                       f.TbxPCODE.TakeKey("92-12")
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอก PCODE โดย 2 ตัวสุดท้าย = [00]", UI.LastSaid())

                       ' Loading the header gives its two items. The header fields are then
                       ' emptied one at a time so that each refusal is reached in turn.
                       f.TbxPCODE.TakeKey(group & "-00")
                       f.CboPNAME.Focus()
                       Assert.Equal(2, f.DataTable1.Rows.Count)
                       ' A missing name is refused first.
                       f.CboPNAME.Text = ""
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอก PNAME", UI.LastSaid())
                       f.CboPNAME.Text = "GROUP"
                       ' With the name filled in, a missing unit is refused next.
                       f.TbxPUNIT.Text = ""
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอกหน่วยนับ", UI.LastSaid())
                       f.TbxPUNIT.Text = "EA"
                       ' A ticked Cancelled box with no cancel date is refused.
                       f.ChkCancelled.Checked = True
                       f.TbxCancelDate.Text = ""
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอกวันที่ยกเลิกหากมีการทำเครื่องหมายถูกที่ช่องยกเลิก", UI.LastSaid())
                       ' The box is unticked again so that the final save is not refused for the
                       ' cancel date.
                       f.ChkCancelled.Checked = False

                       ' An item without a unit is refused and not added, so the table still holds
                       ' 2 rows.
                       f.tbxGSize.Text = "XL"
                       f.tbxGUnit.Text = ""
                       f.btnGAdd.PerformClick()
                       Assert.Equal("ต้องกรอกหน่วยนับเป็นตัวเต็มด้วยด้วย เช่น อัน,ชิ้น,ตัว,..", UI.LastSaid())
                       Assert.Equal(2, f.DataTable1.Rows.Count)

                       ' Picking the in-use item -01 brings a cannot-edit message and hides the
                       ' item delete button.
                       StoreData.PickRow(f.GridControl1, f.GridView1, "PCODE", group & "-01")
                       Assert.Equal("ไม่สามารถแก้ไขรหัสแยกประเภทนี้ได้ค่ะ", UI.LastSaid())
                       Assert.False(f.btnGDelete.Visible)
                       UI.ClearSaid()
                       ' Picking -02, which nothing references, says nothing and shows the delete
                       ' button.
                       StoreData.PickRow(f.GridControl1, f.GridView1, "PCODE", group & "-02")
                       Assert.Empty(UI.Said)
                       Assert.True(f.btnGDelete.Visible)
                       ' Deleting takes -02 out of the grid only. The save that follows writes the
                       ' change.
                       f.btnGDelete.PerformClick()
                       Assert.Equal(1, f.DataTable1.Rows.Count)
                       f.btnSAVE.PerformClick()
                       Assert.Equal("PCODE หมายเลข " & group & "-00 บันทึกข้อมูลเรียบร้อย", UI.LastSaid())
                   End Sub)
            ' Only -00 and -01 remain, so the saved grid decides which item rows stay in the
            ' table.
            Assert.Equal(group & "-00," & group & "-01", CStr(App.Scalar("SELECT STRING_AGG(PCODE, ',' ORDER BY PCODE) FROM PS_PRODUCT_CODE WHERE PCODE LIKE @p0", group & "%")))
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub
End Class

Public Class STD04Tests
    ''' <summary>STD04 shows the stock file (its Save and Cancel are hidden by the designer).</summary>
    <Fact>
    Public Sub StockOfACodeIsListedAndShownByYearAndEquipmentIsLeftOut()
        ' Both codes have the ledger part 93. The tool row has EQUIPMENT_FLAG '*'.
        Dim code = "93-" & Digits(5) & "-01"
        Dim tool = "93-" & Digits(5) & "-02"
        App.Main()
        App.Scalar("INSERT INTO PS_PRODUCT_CODE (PCODE, PNAME, PSIZE) VALUES (@p0, 'GLOVES', 'L')", code)
        App.Scalar("INSERT INTO PS_PRODUCT_CODE (PCODE, PNAME, EQUIPMENT_FLAG) VALUES (@p0, 'DRILL', '*')", tool)
        ' The first code has stock in 2023 (with January quantity, last date and vendor) and in
        ' 2024, and the tool has stock in 2023.
        App.Scalar("INSERT INTO PS_STOCK_REMAIN (PCODE, YEAR, MONTH, STOCK_QTY, JAN_QTY, LAST_DATE, LAST_VCODE) VALUES (@p0, 2023, 12, 40, 10, '2023-01-05', 'V1')", code)
        App.Scalar("INSERT INTO PS_STOCK_REMAIN (PCODE, YEAR, MONTH, STOCK_QTY) VALUES (@p0, 2024, 2, 7)", code)
        App.Scalar("INSERT INTO PS_STOCK_REMAIN (PCODE, YEAR, MONTH, STOCK_QTY) VALUES (@p0, 2023, 1, 3)", tool)
        Dim f = App.Open(Of STD04)(App.Main().mnuSTD04)
        Try
            UI.Run(Sub()
                       Assert.False(f.btnSAVE.Visible)
                       ' The year box starts at ACC_YEAR.
                       Assert.Equal(ACC_YEAR.ToString, f.TbxYear.Text)
                       f.TbxYear.Text = "2023"
                       ' The list is asked for with the first 8 characters of the code, "93-" plus
                       ' the middle part, so every code in that group can come back.
                       Dim list = f.TbxPCode.GetList(code.Substring(0, 8))
                       Assert.Equal("GLOVES", list.Rows.Cast(Of DataRow).Single(Function(r) CStr(r("PCODE")) = code)("PNAME"))
                       f.TbxPCode.TakeKey(code)
                       Assert.Equal("GLOVES", f.TbxPName.Text)
                       ' For 2023 the form shows that year's row: month 12, stock 40.00, January
                       ' 10.00, and the last date in dd/MM/yyyy.
                       Assert.Equal("12", f.TbxMonth.Text)
                       Assert.Equal("40.00", f.TbxStockQTY.Text)
                       Assert.Equal("10.00", f.tbxJanQTY.Text)
                       Assert.Equal("05/01/2023", f.TbxLastDate.Text)

                       ' Leaving the year box with 2024 reloads the 2024 row. Its LAST_DATE is
                       ' NULL, so the date box shows empty.
                       TypeIn(f.TbxYear, "2024", f.TbxMonth)
                       Assert.Equal("7.00", f.TbxStockQTY.Text)
                       Assert.Equal("", f.TbxLastDate.Text)

                       f.TbxYear.Text = "2023"
                       ' The tool has a 2023 stock row, but its stock box stays empty because
                       ' equipment is left out.
                       f.TbxPCode.TakeKey(tool)
                       Assert.Equal("", f.TbxStockQTY.Text)

                       UI.ClearSaid()
                       ' An unknown vendor code is reported when its box is left.
                       TypeIn(f.TbxLastVcode, "NOSUCH", f.TbxMonth)
                       Assert.Equal("This [VCODE] not Found.", UI.LastSaid())
                   End Sub)
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub
End Class

Public Class STD05Tests
    ''' <summary>STD05 shows the personal supply file (its Save and Cancel are hidden by the designer).</summary>
    <Fact>
    Public Sub PersonalItemIsListedAndShownWithItsHolder()
        Dim objNo = "OB" & Digits(6)
        Dim worker = "SC" & Digits(4)
        App.Main()
        ' The holder is a PS_SUBCONTRACT row, and the item's EMPLOYEE points to it.
        App.Scalar("INSERT INTO PS_SUBCONTRACT (PCODE, PNAME, GCODE) VALUES (@p0, 'CONTRACTOR A', 'G9')", worker)
        ' REM is 'OLD ' with a trailing space and REMARK is 'NOTE'. They are shown as "OLD NOTE"
        ' further down, so the remark box shows both columns joined. SEC_FLAG '*' ticks its box,
        ' and a NULL LOSS_FLAG leaves its box unticked.
        App.Scalar("INSERT INTO PS_PERSON_STUFF (OBJECT_NO, OBJECT_NAME, OBJECT_SIZE, FIRST_PRC, OBJECT_DATE, EMPLOYEE, GCODE, SEC_FLAG, LOSS_FLAG, REM, REMARK, SERIAL_NO) " &
                   "VALUES (@p0, 'HELMET', 'M', 250, '2024-03-05', @p1, 'G9', '*', NULL, 'OLD ', 'NOTE', 'SN1')", objNo, worker)
        Dim f = App.Open(Of STD05)(App.Main().mnuSTD05)
        Try
            UI.Run(Sub()
                       Assert.False(f.btnSAVE.Visible)
                       Assert.Equal("HELMET", f.TbxObjNo.GetList(objNo).Rows(0)("OBJECT_NAME"))
                       f.TbxObjNo.TakeKey(objNo)
                       ' A known object number turns the hidden Save button's caption to UPDATE.
                       Assert.Equal("UPDATE", f.btnSAVE.Text)
                       Assert.Equal("HELMET", f.TbxObjName.Text)
                       ' FIRST_PRC 250 is shown in the old-price box as 250.00.
                       Assert.Equal("250.00", f.TbxOldPrc.Text)
                       Assert.Equal("05/03/2024", f.TbxObjDate.Text)
                       ' The holder's name comes from PS_SUBCONTRACT through EMPLOYEE.
                       Assert.Equal("CONTRACTOR A", f.TbxEMPLOYEE_NAME.Text)
                       Assert.True(f.ChkSecFlag.Checked)
                       Assert.False(f.ChkLossFlag.Checked)
                       Assert.Equal("OLD NOTE", f.TbxRemark.Text)
                       Assert.Equal("SN1", f.TbxSerialNo.Text)

                       ' An unknown object number switches the caption to ADD and clears the
                       ' fields.
                       f.TbxObjNo.TakeKey(objNo & "X")
                       Assert.Equal("ADD", f.btnSAVE.Text)
                       Assert.Equal("", f.TbxObjName.Text)
                   End Sub)
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub

    <Fact>
    Public Sub EntryBoxesRefuseCancelledProductsAndUnknownHoldersOrDepartments()
        Dim cancelled = "94-" & Digits(5) & "-01"
        App.Main()
        App.Scalar("INSERT INTO PS_PRODUCT_CODE (PCODE, PNAME, CANCEL_FLAG) VALUES (@p0, 'OLD', '*')", cancelled)
        Dim f = App.Open(Of STD05)(App.Main().mnuSTD05)
        Try
            UI.Run(Sub()
                       UI.ClearSaid()
                       ' A product whose CANCEL_FLAG is '*' is reported as not found.
                       TypeIn(f.TbxPCODE, cancelled, f.TbxObjName)
                       Assert.Equal("This [PCODE] not Found.", UI.LastSaid())
                       f.TbxPCODE.Text = ""
                       ' A name box filled with stale text is cleared when the employee box is
                       ' left with an unknown code.
                       f.TbxEmployee.Focus()
                       f.TbxEmployee.Text = "NOBODY"
                       f.TbxEMPLOYEE_NAME.Text = "STALE"
                       f.TbxGCode.Focus()
                       Assert.Equal("This [Employee] not Found.", UI.LastSaid())
                       Assert.Equal("", f.TbxEMPLOYEE_NAME.Text)
                       f.TbxEmployee.Text = ""
                       ' An unknown department code is reported in the same way when its box is
                       ' left.
                       TypeIn(f.TbxGCode, "NODEPT", f.TbxRemark)
                       Assert.Equal("This [GCODE] not Found.", UI.LastSaid())
                   End Sub)
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub
End Class

Public Class STD03Tests
    ''' <summary>STD03 shows the goods received file (its Save, Cancel and New Item are hidden by the designer).</summary>
    <Fact>
    Public Sub ReceiptItemsAreListedInNumberOrderAndShownWithVendorAndSection()
        Dim refNo = "R" & Digits(7)
        Dim vendor = "V" & Digits(5)
        Dim section = "S" & Digits(3)
        App.Main()
        App.Scalar("INSERT INTO PS_VENDER (VCODE, VNAME) VALUES (@p0, 'SUPPLIER ONE')", vendor)
        App.Scalar("INSERT INTO PS_DEPARTMENT (GCODE, GNAME) VALUES (@p0, 'STORE SECTION')", section & "00")
        ' Items 1, 2 and 10 are live. Item 3 is cancelled and has no vendor or section.
        For Each item In {"1", "2", "10"}
            App.Scalar("INSERT INTO PS_RECEIVE (YEAR, REFNO, ITEM, INVDATE, INVNO, VCODE, PNAME, PQTY, SECTION, GCODE, PAYOUT_FLAG) VALUES (2023, @p0, @p1, '2023-06-07', 'INV1', @p2, @p3, 4, @p4, @p5, '*')",
                       refNo, item, vendor, "GOODS " & item, section, section & "01")
        Next
        App.Scalar("INSERT INTO PS_RECEIVE (YEAR, REFNO, ITEM, PNAME, CANCEL_FLAG) VALUES (2023, @p0, '3', 'GONE', '*')", refNo)
        Dim f = App.Open(Of STD03)(App.Main().mnuSTD03)
        Try
            UI.Run(Sub()
                       Assert.False(f.btnSAVE.Visible)
                       ' Here the year box starts at the current calendar year.
                       Assert.Equal(Date.Now.Year.ToString, f.TbxYear.Text)
                       f.TbxYear.Text = "2023"
                       TypeIn(f.TbxRefNo, refNo, f.cmbItem)
                       ' The items are listed in number order, so "10" comes after "2" and not
                       ' before it. The cancelled item 3 is left out of the list.
                       Assert.Equal({"1", "2", "10"}, f.cmbItem.Properties.Items.Cast(Of Object).Select(Function(o) CStr(o)).ToArray())
                       ' Index 2 is item 10.
                       f.cmbItem.SelectedIndex = 2
                       Assert.Equal("GOODS 10", f.TbxPName.Text)
                       Assert.Equal("07/06/2023", f.TbxINVDate.Text)
                       Assert.Equal("SUPPLIER ONE", f.TbxVName.Text)
                       ' The section name comes from the department row that ends in "00", while
                       ' the code box shows the item's own GCODE, which ends in "01".
                       Assert.Equal("STORE SECTION", f.TbxGName.Text)
                       Assert.Equal(section & "01", f.TbxGCode.Text)
                       Assert.True(f.ChkPayoutFlag.Checked)
                       Assert.False(f.ChkCancelled.Checked)

                       ' Item 3 is typed into the combo text and the box is left. That loads the
                       ' cancelled row even though it is not in the list, and it ticks Cancelled.
                       f.cmbItem.Text = "3"
                       f.TbxINVNo.Focus()
                       Assert.Equal("GONE", f.TbxPName.Text)
                       Assert.True(f.ChkCancelled.Checked)

                       UI.ClearSaid()
                       ' An unknown ref no is reported, and the item list is emptied.
                       TypeIn(f.TbxRefNo, refNo & "X", f.cmbItem)
                       Assert.Equal("This [Year] & [Ref No] not Found.", UI.LastSaid())
                       Assert.Equal(0, f.cmbItem.Properties.Items.Count)
                   End Sub)
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub
End Class

Public Class STD00Tests
    <Fact>
    Public Sub LedgerTypeIsAddedListedCancelledAndReused()
        Dim code = "L" & Digits(5)
        Dim f = App.Open(Of STD00)(App.Main().mnuSTD00)
        Try
            UI.Run(Sub()
                       ' A new type shows ADD and keeps Cancel hidden until the row exists.
                       f.TbxACType.TakeKey(code)
                       Assert.Equal("ADD", f.btnSAVE.Text)
                       Assert.False(f.btnCANCEL.Visible)
                       f.TbxACName.Text = "SUPPLIES"
                       UI.ClearSaid()
                       f.btnSAVE.PerformClick()
                       Assert.Equal("Save Data Completed.", UI.LastSaid())
                       Assert.Equal("UPDATE", f.btnSAVE.Text)
                       Assert.Equal("ADMIN", f.tbxUSERID.Text)
                       ' The saved type appears once in the grid's table.
                       Assert.Equal(1, f.DataTable1.Select("ACTYPE = '" & code & "'").Length)
                       Assert.Equal("DELETE", f.btnCANCEL.Text)
                       ' DELETE only flags the row: the database keeps ACNAME with CANCEL_FLAG
                       ' '*'.
                       f.btnCANCEL.PerformClick()
                       Assert.Equal("Delete Data Completed.", UI.LastSaid())
                       Assert.True(f.ChkCancelled.Checked)
                   End Sub)
            Assert.Equal("SUPPLIES|*", CStr(App.Scalar("SELECT ACNAME + '|' + CANCEL_FLAG FROM PS_ACCCODE_LEDGER WHERE ACTYPE = @p0", code)))
            UI.Run(Sub()
                       ' RE-USE clears the flag back to NULL and the button reads DELETE again.
                       Assert.Equal("RE-USE", f.btnCANCEL.Text)
                       f.btnCANCEL.PerformClick()
                       Assert.Equal("Recover Data Completed.", UI.LastSaid())
                       Assert.Equal("DELETE", f.btnCANCEL.Text)
                   End Sub)
            Assert.True(IsDBNull(App.Scalar("SELECT CANCEL_FLAG FROM PS_ACCCODE_LEDGER WHERE ACTYPE = @p0", code)))
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub

    <Fact>
    Public Sub SaveNeedsANameAndAGridRowLoadsItsType()
        Dim a = "L" & Digits(5)
        Dim b = "L" & Digits(5)
        App.Main()
        ' Type a is active and type b is flagged as cancelled.
        App.Scalar("INSERT INTO PS_ACCCODE_LEDGER (ACTYPE, ACNAME) VALUES (@p0, 'FIRST')", a)
        App.Scalar("INSERT INTO PS_ACCCODE_LEDGER (ACTYPE, ACNAME, CANCEL_FLAG) VALUES (@p0, 'SECOND', '*')", b)
        Dim f = App.Open(Of STD00)(App.Main().mnuSTD00)
        Try
            UI.Run(Sub()
                       UI.ClearSaid()
                       ' An unknown type with no name is refused, and nothing is written for it.
                       f.TbxACType.TakeKey(a & "X")
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอก  [ชื่อบัญชีแยกประเภท] ก่อนกดปุ่ม Save", UI.LastSaid())
                       ' Picking a grid row loads that type. The Cancel caption follows its flag:
                       ' RE-USE for b and DELETE for a.
                       StoreData.PickRow(f.GridControl1, f.GridView1, "ACTYPE", b)
                       Assert.Equal(b, f.TbxACType.Text)
                       Assert.Equal("SECOND", f.TbxACName.Text)
                       Assert.Equal("RE-USE", f.btnCANCEL.Text)
                       StoreData.PickRow(f.GridControl1, f.GridView1, "ACTYPE", a)
                       Assert.Equal("FIRST", f.TbxACName.Text)
                       Assert.Equal("DELETE", f.btnCANCEL.Text)
                   End Sub)
            Assert.Equal(0, CInt(App.Scalar("SELECT COUNT(*) FROM PS_ACCCODE_LEDGER WHERE ACTYPE = @p0", a & "X")))
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub
End Class

Public Class STD02Tests
    <Fact>
    Public Sub CategoryNeedsANameAndIsAddedListedCancelledAndReused()
        Dim code = "G" & Digits(5)
        Dim f = App.Open(Of STD02)(App.Main().mnuSTD02)
        Try
            UI.Run(Sub()
                       UI.ClearSaid()
                       ' The save is refused while the category has no name.
                       f.TbxPGroup.TakeKey(code)
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอก  [ชื่อหมวด] ก่อนกดปุ่ม Save", UI.LastSaid())
                       f.TbxPGroupName.Text = "TOOLS"
                       f.btnSAVE.PerformClick()
                       Assert.Equal("Save Data Completed.", UI.LastSaid())
                       Assert.Equal("UPDATE", f.btnSAVE.Text)
                       ' The saved category appears once in the grid's table.
                       Assert.Equal(1, f.DataTable1.Select("PGROUP = '" & code & "'").Length)
                       f.btnCANCEL.PerformClick()
                       Assert.Equal("Delete Data Completed.", UI.LastSaid())
                       Assert.Equal("RE-USE", f.btnCANCEL.Text)
                   End Sub)
            ' The cancelled row keeps its name, CANCEL_FLAG '*' and the signed-in user as USER_ID.
            Assert.Equal("TOOLS|*|ADMIN", CStr(App.Scalar("SELECT PGROUP_NAME + '|' + CANCEL_FLAG + '|' + USER_ID FROM PS_PGROUP WHERE PGROUP = @p0", code)))
            UI.Run(Sub()
                       ' After Clear, the category is brought back by picking it in the grid, not
                       ' by typing it.
                       f.btnCLEAR.PerformClick()
                       StoreData.PickRow(f.GridControl1, f.GridView1, "PGROUP", code)
                       Assert.Equal("TOOLS", f.TbxPGroupName.Text)
                       Assert.Equal("RE-USE", f.btnCANCEL.Text)
                       f.btnCANCEL.PerformClick()
                       Assert.Equal("Recover Data Completed.", UI.LastSaid())
                       Assert.False(f.ChkCancelled.Checked)
                   End Sub)
            Assert.True(IsDBNull(App.Scalar("SELECT CANCEL_FLAG FROM PS_PGROUP WHERE PGROUP = @p0", code)))
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub
End Class

Public Class STD06Tests
    <Fact>
    Public Sub SlipsOfAMonthAreListedAndEachShowsItsDetail()
        Dim year = "3" & Digits(3)
        App.Main()
        ' Month 5 has slips A1 and B2, and month 6 has C3.
        App.Scalar("INSERT INTO PS_WITHDRAW (YEAR, MONTH, REFNO, PCODE, ISSUE_NO, ISSUE_DATE, ISSUE_QTY, ISSUE_TYPE, STF_TYPE, SEC_FLAG, EMPLOYEE) VALUES (@p0, 5, 'A1', 'P-A', 'I1', '2022-05-03', 2, '3', '1', '*', 'E1')", CInt(year))
        App.Scalar("INSERT INTO PS_WITHDRAW (YEAR, MONTH, REFNO, PCODE, ISSUE_NO, ISSUE_QTY, ISSUE_TYPE, STF_TYPE) VALUES (@p0, 5, 'B2', 'P-B', 'I2', 7, '4', '4')", CInt(year))
        App.Scalar("INSERT INTO PS_WITHDRAW (YEAR, MONTH, REFNO, PCODE) VALUES (@p0, 6, 'C3', 'P-C')", CInt(year))
        Dim f = App.Open(Of STD06)(App.Main().mnuSTD06)
        Try
            UI.Run(Sub()
                       ' The month box starts at the current month.
                       Assert.Equal(Date.Now.Month.ToString, f.TbxMonth.Text)
                       ' The year is typed, then the month. Focus then goes back to the year so
                       ' that the month box is left and the slips load.
                       TypeIn(f.TbxYear, year, f.TbxMonth)
                       f.TbxMonth.Text = "5"
                       f.TbxYear.Focus()
                       ' Only the month-5 slips are listed, in the order A1, B2.
                       Assert.Equal({"A1", "B2"}, f.DataTable1.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("REFNO"))).ToArray())
                       ' The first slip's detail is shown without a pick. ISSUE_TYPE '3' and
                       ' STF_TYPE '1' become the radio values, and SEC_FLAG '*' ticks its box.
                       Assert.Equal("P-A", f.TbxPcode.Text)
                       Assert.Equal("03/05/2022", f.TbxIssueDate.Text)
                       Assert.Equal("3", CStr(f.RdoIssueType.EditValue))
                       Assert.Equal("1", CStr(f.RdoStfType.EditValue))
                       Assert.True(f.ChkSecFlag.Checked)
                       ' Picking B2 shows quantity 7.00 and issue type 4, and its NULL SEC_FLAG
                       ' leaves the box unticked.
                       StoreData.PickRow(f.GridControl1, f.GridView1, "REFNO", "B2")
                       Assert.Equal("P-B", f.TbxPcode.Text)
                       Assert.Equal("7.00", f.TbxIssueQty.Text)
                       Assert.Equal("4", CStr(f.RdoIssueType.EditValue))
                       Assert.False(f.ChkSecFlag.Checked)
                   End Sub)
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub
End Class

Public Class STD07Tests
    <Fact>
    Public Sub TemporaryItemNeedsItsObjectAndIsAddedCancelledAndReused()
        Dim code = "95-" & Digits(5) & "-01"
        Dim f = App.Open(Of STD07)(App.Main().mnuSTD07)
        Try
            UI.Run(Sub()
                       UI.ClearSaid()
                       ' A new code shows ADD, and the save is refused while Object No is empty.
                       f.TbxPCODE.TakeKey(code)
                       Assert.Equal("ADD", f.btnSAVE.Text)
                       f.TbxObjectName.Focus()
                       f.TbxObjectName.Text = "LADDER"
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอก  [Object No] ก่อนกดปุ่ม Save", UI.LastSaid())
                       f.TbxObjectNo.Text = "OBJ-7"
                       f.TbxFirstPRC.Text = "1500"
                       ' The date is typed as dd/MM/yyyy. It is stored as 2024-03-02, that is 2
                       ' March, as the query below reads it.
                       f.TbxObjectDate.Text = "02/03/2024"
                       f.ChkDamageFlag.Checked = True
                       f.btnSAVE.PerformClick()
                       Assert.Equal("Save Data Completed.", UI.LastSaid())
                       Assert.Equal("UPDATE", f.btnSAVE.Text)
                       Assert.Equal("02/03/2024", f.TbxObjectDate.Text)
                       Assert.Equal("ADMIN", f.tbxUSER_ID.Text)
                       f.btnCANCEL.PerformClick()
                       Assert.Equal("Delete Data Completed.", UI.LastSaid())
                       Assert.Equal("RE-USE", f.btnCANCEL.Text)
                   End Sub)
            ' FIRST_PRC 1500 comes back as 1500.00, and the ticked damage box and the cancel are
            ' both stored as '*'.
            Assert.Equal("OBJ-7|LADDER|1500.00|2024-03-02|*|*", CStr(App.Scalar("SELECT OBJECT_NO + '|' + OBJECT_NAME + '|' + CONVERT(varchar(20), FIRST_PRC) + '|' + CONVERT(varchar(10), OBJECT_DATE, 120) + '|' + DAMAGE_FLAG + '|' + CANCEL_FLAG FROM PS_TEMP_STUFF WHERE PCODE = @p0", code)))
            UI.Run(Sub()
                       ' The same button now reads RE-USE, and clicking it clears CANCEL_FLAG to
                       ' NULL.
                       f.btnCANCEL.PerformClick()
                       Assert.Equal("Recover Data Completed.", UI.LastSaid())
                       Assert.Equal("DELETE", f.btnCANCEL.Text)
                   End Sub)
            Assert.True(IsDBNull(App.Scalar("SELECT CANCEL_FLAG FROM PS_TEMP_STUFF WHERE PCODE = @p0", code)))
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub
End Class

Public Class STD08Tests
    <Fact>
    Public Sub SubcontractorIsCheckedAddedListedCancelledAndReused()
        Dim code = "S" & Digits(4)
        Dim f = App.Open(Of STD08)(App.Main().mnuSTD08)
        Try
            UI.Run(Sub()
                       UI.ClearSaid()
                       ' The code is "S" plus Digits(4). One more character is refused with a
                       ' message that sets the limit at 5 characters.
                       f.TbxPCODE.TakeKey(code & "9")
                       Assert.Equal("กรุณากรอก PCODE ไม่เกิน 5 ตัวอักษร", UI.LastSaid())
                       f.TbxPCODE.TakeKey(code)
                       Assert.Equal("ADD", f.btnSAVE.Text)
                       f.tbxPNAME.Focus()
                       f.tbxPNAME.Text = "CLEANING CO"
                       ' A GCODE without a GNAME is still refused, so the department name is
                       ' required.
                       f.tbxGCODE.Text = "G1"
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอก GNAME", UI.LastSaid())
                       f.tbxGNAME.Text = "CLEANING"
                       f.btnSAVE.PerformClick()
                       Assert.Equal("Save Data Completed.", UI.LastSaid())
                       Assert.Equal("UPDATE", f.btnSAVE.Text)
                       ' The saved subcontractor appears once in the grid's table.
                       Assert.Equal(1, f.DataTable1.Select("PCODE = '" & code & "'").Length)
                       f.btnCancel.PerformClick()
                       Assert.Equal("Delete Data Completed.", UI.LastSaid())
                   End Sub)
            ' The stored row keeps the name, the department code and name, CANCEL_FLAG '*' and the
            ' signed-in user.
            Assert.Equal("CLEANING CO|G1|CLEANING|*|ADMIN", CStr(App.Scalar("SELECT PNAME + '|' + GCODE + '|' + GNAME + '|' + CANCEL_FLAG + '|' + USER_ID FROM PS_SUBCONTRACT WHERE PCODE = @p0", code)))
            UI.Run(Sub()
                       f.btnCLEAR.PerformClick()
                       ' After Clear, picking the row in the grid reloads it and offers RE-USE.
                       StoreData.PickRow(f.GridControl1, f.GridView1, "PCODE", code)
                       Assert.Equal("CLEANING CO", f.tbxPNAME.Text)
                       Assert.Equal("RE-USE", f.btnCancel.Text)
                       f.btnCancel.PerformClick()
                       Assert.Equal("Recover Data Completed.", UI.LastSaid())
                       Assert.Equal("DELETE", f.btnCancel.Text)
                   End Sub)
            Assert.True(IsDBNull(App.Scalar("SELECT CANCEL_FLAG FROM PS_SUBCONTRACT WHERE PCODE = @p0", code)))
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub
End Class

Public Class STD09Tests
    ''' <summary>STD09 shows the purchase requests (its Save and Cancel are hidden by the designer).</summary>
    <Fact>
    Public Sub RequestItemsAreListedInNumberOrderAndShown()
        Dim ipNo = "IP" & Digits(6)
        App.Main()
        ' Items 1, 2 and 11 each get the product code "P-" plus the item number.
        For Each item In {1, 2, 11}
            App.Scalar("INSERT INTO PS_REQUEST (IP_NO, ITEM, IP_DATE, PCODE, ORDER_QTY, DEP_CODE, PO_REQ_NO, YEAR, MONTH) VALUES (@p0, @p1, '2024-02-09', @p2, 3, 'D1', 'PO9', 2024, 2)", ipNo, item, "P-" & item)
        Next
        Dim f = App.Open(Of STD09)(App.Main().mnuSTD09)
        Try
            UI.Run(Sub()
                       Assert.False(f.btnSAVE.Visible)
                       UI.ClearSaid()
                       ' A known IP number loads with no message at all.
                       f.TbxIP_NO.TakeKey(ipNo)
                       Assert.Empty(UI.Said)
                       ' The items are listed in number order, so "11" comes after "2".
                       Assert.Equal({"1", "2", "11"}, f.cmbItem.Properties.Items.Cast(Of Object).Select(Function(o) CStr(o)).ToArray())
                       f.cmbItem.Focus()
                       ' Index 2 is item 11, so its product is P-11.
                       f.cmbItem.SelectedIndex = 2
                       Assert.Equal("P-11", f.tbxPCODE.Text)
                       Assert.Equal("09/02/2024", f.TbxIPDate.Text)
                       Assert.Equal("3.00", f.TbxOrderQty.Text)
                       Assert.Equal("PO9", f.TbxPONo.Text)

                       ' An unknown IP number is reported and empties the item list.
                       f.TbxIP_NO.TakeKey(ipNo & "X")
                       Assert.Equal("This [IP NO] not Found.", UI.LastSaid())
                       Assert.Equal(0, f.cmbItem.Properties.Items.Count)
                   End Sub)
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub
End Class

Public Class STD10Tests
    <Fact>
    Public Sub WarehouseNeedsItsFirstUserAndIsAddedCancelledAndReused()
        Dim code = "W" & Digits(5)
        Dim f = App.Open(Of STD10)(App.Main().mnuSTD10)
        Try
            UI.Run(Sub()
                       UI.ClearSaid()
                       f.TbxWH_CODE.TakeKey(code)
                       Assert.Equal("ADD", f.btnSAVE.Text)
                       f.tbxWH_Name.Focus()
                       f.tbxWH_Name.Text = "MAIN STORE"
                       ' The save is refused while User ID 1 is empty.
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอก  [User ID 1] ก่อนกดปุ่ม Save", UI.LastSaid())
                       f.TbxUser1.Text = "ADMIN"
                       ' An optional user slot is filled too. It is saved to USER08, as the query
                       ' below shows.
                       f.TbxUser8.Text = "CLERK"
                       f.btnSAVE.PerformClick()
                       Assert.Equal("Save Data Completed.", UI.LastSaid())
                       Assert.Equal("UPDATE", f.btnSAVE.Text)
                       Assert.Equal("CLERK", f.TbxUser8.Text)
                       f.btnCANCEL.PerformClick()
                       Assert.Equal("Delete Data Completed.", UI.LastSaid())
                       Assert.Equal("RE-USE", f.btnCANCEL.Text)
                   End Sub)
            Assert.Equal("MAIN STORE|ADMIN|CLERK|*", CStr(App.Scalar("SELECT WH_NAME + '|' + USER01 + '|' + USER08 + '|' + CANCEL_FLAG FROM PS_WHCODE WHERE WH_CODE = @p0", code)))
            UI.Run(Sub()
                       f.btnCANCEL.PerformClick()
                       Assert.Equal("Recover Data Completed.", UI.LastSaid())
                       Assert.Equal("DELETE", f.btnCANCEL.Text)
                   End Sub)
            Assert.True(IsDBNull(App.Scalar("SELECT CANCEL_FLAG FROM PS_WHCODE WHERE WH_CODE = @p0", code)))
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub
End Class

Public Class STD11Tests
    ''' <summary>STD11 shows the last five prices of a product (its Save and Cancel are hidden by the designer).</summary>
    <Fact>
    Public Sub PriceHistoryIsListedShownAndSteppedThrough()
        Dim group = "96-" & Digits(5)
        App.Main()
        ' Code -01 has a product row. Code -02 has only a price history, so its name box comes up
        ' empty.
        App.Scalar("INSERT INTO PS_PRODUCT_CODE (PCODE, PNAME, PSIZE) VALUES (@p0, 'BOLT', 'M8')", group & "-01")
        App.Scalar("INSERT INTO PS_PRICE_HISTORY (PCODE, LAST_REFNO1, LAST_PRC1, LAST_DATE1, LAST_VCODE1, LAST_PRC5) VALUES (@p0, 'R1', 2.5, '2024-01-31', 'V1', 1.75)", group & "-01")
        App.Scalar("INSERT INTO PS_PRICE_HISTORY (PCODE, LAST_PRC1) VALUES (@p0, 9)", group & "-02")
        Dim f = App.Open(Of STD11)(App.Main().mnuSTD11)
        Try
            UI.Run(Sub()
                       Assert.False(f.btnSAVE.Visible)
                       ' The list for the group prefix returns both codes, in code order.
                       Assert.Equal({group & "-01", group & "-02"}, f.TbxPCODE.GetList(group).Rows.Cast(Of DataRow).Select(Function(r) CStr(r("PCODE"))).ToArray())
                       f.TbxPCODE.TakeKey(group & "-01")
                       Assert.Equal("BOLT", f.tbxPNAME.Text)
                       Assert.Equal("M8", f.TbxPSIZE.Text)
                       Assert.Equal("R1", f.TbxLAST_REFNO1.Text)
                       ' Prices are shown with four decimals, so 2.5 becomes 2.5000 and 1.75
                       ' becomes 1.7500.
                       Assert.Equal("2.5000", f.TbxLAST_PRC1.Text)
                       Assert.Equal("31/01/2024", f.TbxLAST_DATE1.Text)
                       Assert.Equal("1.7500", f.TbxLAST_PRC5.Text)
                       ' BtnNext steps to the next code in the list, -02, and loads its history.
                       f.TbxPCODE.BtnNext.PerformClick()
                       Assert.Equal(group & "-02", f.TbxPCODE.Text)
                       Assert.Equal("9.0000", f.TbxLAST_PRC1.Text)
                       Assert.Equal("", f.tbxPNAME.Text)
                   End Sub)
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub
End Class

Public Class STD12Tests
    <Fact>
    Public Sub TransferredMonthsOfAYearAreListedAndShowWhoRanThem()
        Dim year = "4" & Digits(3)
        App.Main()
        ' Month 2 is inserted before month 1, yet the list below comes out as 1, 2.
        App.Scalar("INSERT INTO PS_STOCK_LOG (UPDATE_YEAR, UPDATE_MONTH, USER_ID, UPDATE_DATE) VALUES (@p0, 2, 'CLERK', '2024-03-01')", CInt(year))
        App.Scalar("INSERT INTO PS_STOCK_LOG (UPDATE_YEAR, UPDATE_MONTH, USER_ID, UPDATE_DATE) VALUES (@p0, 1, 'ADMIN', '2024-02-01')", CInt(year))
        Dim f = App.Open(Of STD12)(App.Main().mnuSTD12)
        Try
            UI.Run(Sub()
                       TypeIn(f.TbxYear, year, f.CmbMonth)
                       Assert.Equal({"1", "2"}, f.CmbMonth.Properties.Items.Cast(Of Object).Select(Function(o) CStr(o)).ToArray())
                       ' Index 1 is month 2, logged by CLERK.
                       f.CmbMonth.SelectedIndex = 1
                       Assert.Equal("CLERK", f.tbxUSER_ID.Text)
                       Assert.Equal("01/03/2024", f.tbxUPDATE_DATE.Text)
                       ' Clear empties the year and the month list.
                       f.btnCLEAR.PerformClick()
                       Assert.Equal("", f.TbxYear.Text)
                       Assert.Equal(0, f.CmbMonth.Properties.Items.Count)
                   End Sub)
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub
End Class

Public Class STD13Tests
    <Fact>
    Public Sub ConsumablesGroupNeedsANameAndIsAddedListedCancelledAndReused()
        Dim code = "C" & Digits(5)
        Dim f = App.Open(Of STD13)(App.Main().mnuSTD13)
        Try
            UI.Run(Sub()
                       UI.ClearSaid()
                       ' The department is filled in, but the save is still refused until the
                       ' group has a name.
                       f.TbxGROUP_PCODE.TakeKey(code)
                       f.TbxGROUP_DEP.Focus()
                       f.TbxGROUP_DEP.Text = "D7"
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอก  [ชื่อกลุ่มวัสดุ] ก่อนกดปุ่ม Save", UI.LastSaid())
                       f.TbxGROUP_PNAME.Text = "GLOVES"
                       f.btnSAVE.PerformClick()
                       Assert.Equal("Save Data Completed.", UI.LastSaid())
                       Assert.Equal("UPDATE", f.btnSAVE.Text)
                       Assert.Equal(1, f.DataTable1.Select("GROUP_PCODE = '" & code & "'").Length)
                       f.btnCANCEL.PerformClick()
                       Assert.Equal("Delete Data Completed.", UI.LastSaid())
                   End Sub)
            ' The stored row keeps the name, the department D7 and CANCEL_FLAG '*'.
            Assert.Equal("GLOVES|D7|*", CStr(App.Scalar("SELECT GROUP_PNAME + '|' + GROUP_DEP + '|' + CANCEL_FLAG FROM PS_WASTE_PGROUP WHERE GROUP_PCODE = @p0", code)))
            UI.Run(Sub()
                       f.btnCLEAR.PerformClick()
                       ' After Clear, picking the group in the grid reloads it and offers RE-USE.
                       StoreData.PickRow(f.GridControl1, f.GridView1, "GROUP_PCODE", code)
                       Assert.Equal("GLOVES", f.TbxGROUP_PNAME.Text)
                       Assert.Equal("RE-USE", f.btnCANCEL.Text)
                       f.btnCANCEL.PerformClick()
                       Assert.Equal("Recover Data Completed.", UI.LastSaid())
                       Assert.Equal("DELETE", f.btnCANCEL.Text)
                   End Sub)
            Assert.True(IsDBNull(App.Scalar("SELECT CANCEL_FLAG FROM PS_WASTE_PGROUP WHERE GROUP_PCODE = @p0", code)))
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub
End Class

Public Class STD15Tests
    <Fact>
    Public Sub ReceivingHeadersOfAYearAreListedOnEnter()
        Dim year = "5" & Digits(3)
        App.Main()
        App.Scalar("INSERT INTO PS_RECEIVE_HEADER (YEAR, REFNO, USER_ID, ADJUST_FLAG) VALUES (@p0, 'H1', 'ADMIN', '*')", CInt(year))
        App.Scalar("INSERT INTO PS_RECEIVE_HEADER (YEAR, REFNO, USER_ID) VALUES (@p0, 'H2', 'CLERK')", CInt(year))
        Dim f = App.Open(Of STD15)(App.Main().mnuSTD15)
        Try
            UI.Run(Sub()
                       ' The year box starts at the current calendar year.
                       Assert.Equal(Date.Now.Year.ToString, f.TbxYear.Text)
                       f.TbxYear.Text = year
                       ' The headers load when Enter is pressed in the year box. They are sorted
                       ' before the check because their order is not asserted.
                       PressKey(f.TbxYear, Keys.Enter)
                       Assert.Equal({"H1", "H2"}, f.DataTable1.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("REFNO"))).OrderBy(Function(s) s).ToArray())
                       ' Clear empties the header table.
                       f.btnCLEAR.PerformClick()
                       Assert.Equal(0, f.DataTable1.Rows.Count)
                   End Sub)
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub
End Class

Public Class STD18Tests
    <Fact>
    Public Sub PersonalSupplyMovesOfAYearAndTypeAreListedOnEnter()
        Dim year = "6" & Digits(3)
        App.Main()
        App.Scalar("INSERT INTO PS_PERSON_INOUT (YEAR, TRANS_TYPE, REFNO, ITEM, PCODE, QTY, REF_DATE) VALUES (@p0, 'R', 'M1', '1', 'P-1', 2, '2024-04-02')", CInt(year))
        App.Scalar("INSERT INTO PS_PERSON_INOUT (YEAR, TRANS_TYPE, REFNO, ITEM, PCODE, QTY) VALUES (@p0, 'W', 'M2', '1', 'P-2', 1)", CInt(year))
        Dim f = App.Open(Of STD18)(App.Main().mnuSTD18)
        Try
            UI.Run(Sub()
                       ' The year alone lists nothing, because the list also needs a transaction
                       ' type.
                       f.TbxYear.Text = year
                       PressKey(f.TbxYear, Keys.Enter)
                       Assert.Equal(0, f.DataTable1.Rows.Count)
                       ' With type R, only the R move M1 is listed.
                       f.TbxTransType.Text = "R"
                       PressKey(f.TbxTransType, Keys.Enter)
                       Assert.Equal(1, f.DataTable1.Rows.Count)
                       Assert.Equal("M1|P-1|02/04/2024", String.Join("|", {f.DataTable1.Rows(0)("REFNO"), f.DataTable1.Rows(0)("PCODE"), f.DataTable1.Rows(0)("REF_DATE")}))
                   End Sub)
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub
End Class

Public Class STD14Tests
    ''' <summary>STD14 shows the special orders carried into a new year (its Save, Cancel and New Item are
    ''' hidden by the designer).</summary>
    <Fact>
    Public Sub CarriedForwardItemsAreListedAndShown()
        Dim refNo = "S" & Digits(7)
        Dim vendor = "V" & Digits(5)
        App.Main()
        App.Scalar("INSERT INTO PS_VENDER (VCODE, VNAME) VALUES (@p0, 'SUPPLIER TWO')", vendor)
        ' The items are inserted in the order 1, 10, 2, and the list below still comes out as 1,
        ' 2, 10.
        For Each item In {"1", "10", "2"}
            App.Scalar("INSERT INTO PS_RECEIVE_SPECIAL (NEW_YEAR, YEAR, REFNO, ITEM, VCODE, PNAME, REMAIN_QTY) VALUES (2025, 2024, @p0, @p1, @p2, @p3, 5)", refNo, item, vendor, "ORDER " & item)
        Next
        Dim f = App.Open(Of STD14)(App.Main().mnuSTD14)
        Try
            UI.Run(Sub()
                       Assert.False(f.btnSAVE.Visible)
                       ' The new-year box starts at the current calendar year.
                       Assert.Equal(Date.Now.Year.ToString, f.TbxNewYear.Text)
                       f.TbxNewYear.Text = "2025"
                       TypeIn(f.TbxRefNo, refNo, f.cmbItem)
                       Assert.Equal({"1", "2", "10"}, f.cmbItem.Properties.Items.Cast(Of Object).Select(Function(o) CStr(o)).ToArray())
                       f.cmbItem.SelectedIndex = 2
                       Assert.Equal("ORDER 10", f.TbxPName.Text)
                       ' The rows are keyed by NEW_YEAR 2025, and the year box shows the original
                       ' YEAR, 2024.
                       Assert.Equal("2024", f.TbxYear.Text)
                       Assert.Equal("SUPPLIER TWO", f.TbxVName.Text)
                       Assert.Equal("5.00", f.TbxRemainQTY.Text)

                       UI.ClearSaid()
                       ' Changing the new year to one with no rows is reported, and the item list
                       ' is emptied.
                       TypeIn(f.TbxNewYear, "2026", f.TbxRefNo)
                       Assert.Equal("This [New Year] & [Ref No] not Found.", UI.LastSaid())
                       Assert.Equal(0, f.cmbItem.Properties.Items.Count)
                   End Sub)
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub
End Class

Public Class STD16Tests
    <Fact>
    Public Sub SpecialOrderLedgerOfAProductIsShownAndAnUnknownCodeIsReported()
        Dim code = "97-" & Digits(5) & "-01"
        App.Main()
        App.Scalar("INSERT INTO PS_PRODUCT_CODE (PCODE, PNAME, PSIZE) VALUES (@p0, 'PAINT', '5L')", code)
        App.Scalar("INSERT INTO PS_SPECIAL_ORDER_LEDGER (PCODE, MONTH, STOCK_QTY, MAR_QTY, EOY_QTY, USER_ID) VALUES (@p0, 3, 12, 4, 12, 'CLERK')", code)
        Dim f = App.Open(Of STD16)(App.Main().mnuSTD16)
        Try
            UI.Run(Sub()
                       ' The list for the code returns the product row with its name.
                       Assert.Equal("PAINT", f.TbxPCODE.GetList(code).Rows(0)("PNAME"))
                       f.TbxPCODE.TakeKey(code)
                       Assert.Equal("PAINT", f.TbxPNAME.Text)
                       Assert.Equal("5L", f.TbxPSIZE.Text)
                       ' STOCK_QTY 12 and MAR_QTY 4 are shown with two decimals.
                       Assert.Equal("12.00", f.TbxSTOCK_QTY.Text)
                       Assert.Equal("4.00", f.TbxMAR_QTY.Text)
                       Assert.Equal("CLERK", f.tbxUSER_ID.Text)
                       UI.ClearSaid()
                       ' A code one character longer is unknown. It is reported, and the name box
                       ' is emptied.
                       f.TbxPCODE.TakeKey(code & "9")
                       Assert.Equal("ไม่พบ รหัสแยกประเภทนี้", UI.LastSaid())
                       Assert.Equal("", f.TbxPNAME.Text)
                   End Sub)
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub
End Class

Public Class STD17Tests
    <Fact>
    Public Sub PersonalSupplyLedgerOfAProductIsShownAndAnUnknownCodeIsReported()
        Dim code = "98-" & Digits(5) & "-01"
        App.Main()
        App.Scalar("INSERT INTO PS_PRODUCT_CODE (PCODE, PNAME, PSIZE) VALUES (@p0, 'BOOTS', '42')", code)
        App.Scalar("INSERT INTO PS_PERSON_STUFF_LEDGER (PCODE, MONTH, STOCK_QTY, JAN_QTY, AVR_PRC) VALUES (@p0, 1, 6, 6, 350)", code)
        Dim f = App.Open(Of STD17)(App.Main().mnuSTD17)
        Try
            UI.Run(Sub()
                       Assert.Equal("BOOTS", f.TbxPCODE.GetList(code).Rows(0)("PNAME"))
                       f.TbxPCODE.TakeKey(code)
                       Assert.Equal("BOOTS", f.TbxPNAME.Text)
                       ' JAN_QTY 6 and AVR_PRC 350 are shown with two decimals.
                       Assert.Equal("6.00", f.TbxJAN_QTY.Text)
                       Assert.Equal("350.00", f.TbxAVR_PRC.Text)
                       UI.ClearSaid()
                       ' An unknown code is reported with the same message STD16 gives.
                       f.TbxPCODE.TakeKey(code & "9")
                       Assert.Equal("ไม่พบ รหัสแยกประเภทนี้", UI.LastSaid())
                   End Sub)
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub
End Class
