' The store transaction forms: each opened from its main-menu item, its job done through
' the form, then the rules its code checks.

''' <summary>The rows these forms need, and a report preview as a user sees it (the base of the test classes here).</summary>
Public MustInherit Class StoreFormTest
    ''' <summary>A new product code in the program's mask (99-99999-99) with its product row.</summary>
    Protected Shared Function NewProduct(ByVal name As String, Optional ByVal unit As String = "ช") As String
        ' Three random groups joined by hyphens give the 2-5-2 shape of the mask. For example, 12,
        ' 34567 and 89 give "12-34567-89". Nothing checks PS_PRODUCT_CODE for the code first, so
        ' telling one test's product from another's rests on the random draw alone.
        Dim pcode = RandomNumber(10, 99) & "-" & RandomNumber(10000, 99999) & "-" & RandomNumber(10, 99)
        ' Every product made here gets ACODE '51100', size 'L', unit type 'PCS' and reference
        ' price 12.5. The STP01, STP02 and STP07 tests read that account code back through the
        ' forms (PS_RECEIVE.ACODE, GTbxACODE), so changing it here breaks their assertions.
        App.Scalar("INSERT INTO PS_PRODUCT_CODE (PCODE, PNAME, PSIZE, PUNIT, UNIT_TYPE, REFER_PRC, ACODE) " &
                   "VALUES (@p0, @p1, 'L', @p2, 'PCS', 12.5, '51100')", pcode, name, unit)
        ' The caller keys the product by this code, which is the product's PCODE in
        ' PS_PRODUCT_CODE.
        Return pcode
    End Function

    ''' <summary>Clicks a button that opens a report preview (a modal window named XtraReportPreview) and
    ''' returns what the preview shows: its label texts and its rows; the preview is then closed.</summary>
    Protected Shared Function PreviewOf(ByVal button As Button) As Tuple(Of List(Of String), DataTable)
        ' The preview is modal, so the click does not return until the preview closes. The click
        ' is therefore started on its own task, and this thread polls for the window, reads it and
        ' closes it, which lets the click finish.
        Dim clicking = Threading.Tasks.Task.Run(Sub() UI.Run(Sub() button.PerformClick()))
        Dim shown As Tuple(Of List(Of String), DataTable) = Nothing
        ' The polling gives up twenty seconds after the click starts.
        Dim until = Date.Now.AddSeconds(20)
        ' The loop ends at the first of three events: a preview was read, the deadline passed, or
        ' the click finished without showing a visible preview. In the last two cases shown stays
        ' Nothing and the caller gets Nothing, so its assertions then fail on a null tuple.
        Do While shown Is Nothing AndAlso Date.Now < until AndAlso Not clicking.IsCompleted
            ' Each pass waits 30 ms before looking again, so a preview that opens late is found on
            ' a later pass.
            Threading.Thread.Sleep(30)
            shown = UI.Run(Function()
                               ' The window is found by its Name and must be visible, so a preview
                               ' that is created but not yet shown is skipped until a later pass.
                               Dim preview = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Name = "XtraReportPreview" AndAlso x.Visible)
                               If preview Is Nothing Then Return Nothing
                               ' Only the direct children of the preview are searched
                               ' (searchAllChildren is False), and indexing (0) throws if
                               ' PnlLabels or GridRows is absent. The labels come back in the
                               ' panel's control order, so callers test them with Contains rather
                               ' than by position.
                               Dim labels = preview.Controls.Find("PnlLabels", False)(0).Controls.Cast(Of Control)().Select(Function(c) c.Text).ToList()
                               ' The rows are copied while the preview is still open, so the
                               ' returned table is a separate DataTable the caller can read after
                               ' Close.
                               Dim rows = CType(CType(preview.Controls.Find("GridRows", False)(0), DataGridView).DataSource, DataTable).Copy()
                               ' Closing here is what ends the modal click, so clicking.Wait below
                               ' can return.
                               preview.Close()
                               Return Tuple.Create(labels, rows)
                           End Function)
        Loop
        ' Waiting rethrows, wrapped by the task, any exception from the click handler. It also
        ' keeps the next step from touching the form while the click is still running.
        clicking.Wait()
        ' The returned tuple holds the label texts first and the copied rows second; callers read
        ' them as Item1 and Item2.
        Return shown
    End Function

    ''' <summary>A receipt number of the accounting month and that day not used yet in the year (MMDD + 3 digits).</summary>
    Protected Shared Function NewReceiptNo(ByVal day As Integer) As String
        Do
            ' The number is the accounting month and the day, two digits each, then three random
            ' digits. For example, month 3, day 26 and 742 give "0326742". InsertReceiptLine reads
            ' the day back from characters 3 and 4, so the layout must stay MMDD first.
            Dim refno = ACC_MONTH.ToString("00") & day.ToString("00") & RandomNumber(500, 999)
            ' Only the accounting year's receipts are searched, so a number used in another year
            ' counts as free. The loop repeats until a free number is drawn.
            If CInt(App.Scalar("SELECT COUNT(*) FROM PS_RECEIVE WHERE [YEAR] = @p0 AND REFNO = @p1", ACC_YEAR, refno)) = 0 Then Return refno
        Loop
    End Function

    ''' <summary>A receipt line as STP01 saves it, dated its receipt day (taken against line 1 of request ipNo when given).</summary>
    Protected Shared Sub InsertReceiptLine(ByVal refno As String, ByVal item As String, ByVal pcode As String, ByVal gcode As String,
                                           ByVal qty As Decimal, ByVal price As Decimal, Optional ByVal ipNo As String = Nothing)
        ' BAMT is stored as quantity times price and REMAIN_QTY starts at the full quantity, so 5
        ' at 8 gives BAMT 40 with 5 left. The invoice date is the accounting month on the day
        ' taken from the number: "0326742" gives the 26th. A Nothing product code or request
        ' number goes in as DBNull, and IP_ITEM is 1 only when a request number is given.
        App.Scalar("INSERT INTO PS_RECEIVE ([YEAR], [MONTH], REFNO, ITEM, PCODE, PNAME, PSIZE, GCODE, PQTY, PPRC, BAMT, REMAIN_QTY, " &
                   "VCODE, INVNO, INVDATE, IP_NO, IP_ITEM) VALUES (@p0, @p1, @p2, @p3, @p4, 'Line ' + @p3, 'S', @p5, @p6, @p7, @p6 * @p7, @p6, " &
                   "'V11', 'INV11', @p8, @p9, CASE WHEN @p9 IS NULL THEN NULL ELSE 1 END)",
                   ACC_YEAR, ACC_MONTH, refno, item, If(CObj(pcode), DBNull.Value), gcode, qty, price,
                   New Date(ACC_YEAR, ACC_MONTH, CInt(refno.Substring(2, 2))), If(CObj(ipNo), DBNull.Value))
    End Sub

    ''' <summary>A past year no other test uses, for the month-end processes that act on a whole year.</summary>
    Protected Shared Function NewPastYear() As Integer
        ' Candidate years lie between the two bounds given to RandomNumber.
        Do
            Dim y = RandomNumber(1901, 1999)
            ' A year is accepted only if neither it nor the next year has a PS_STOCK_REMAIN row,
            ' and it has no lock row. The December processes write into year + 1, and STP00 lists
            ' a year's lock rows. For example, 1950 is refused if any 1951 stock row exists.
            If CInt(App.Scalar("SELECT COUNT(*) FROM PS_STOCK_REMAIN WHERE [YEAR] IN (@p0, @p1)", y, y + 1)) = 0 AndAlso
               CInt(App.Scalar("SELECT COUNT(*) FROM PS_STORE_YEARMONTH_LOCK WHERE [YEAR] = @p0", y)) = 0 Then Return y
        Loop
    End Function

    ''' <summary>A stock quantity or price column of a product's row of a year.</summary>
    Protected Shared Function StockColumn(ByVal pcode As String, ByVal year As Integer, ByVal column As String) As Object
        ' The column name is joined into the statement text, so only a real PS_STOCK_REMAIN column
        ' such as "APR_QTY" or a month prefix plus "_QTY" may be passed; product and year go as
        ' parameters. A NULL column comes back as DBNull, which
        ' DecemberClosesTheYearIntoTheNextYearsRows checks for.
        Return App.Scalar("SELECT " & column & " FROM PS_STOCK_REMAIN WHERE PCODE = @p0 AND [YEAR] = @p1", pcode, year)
    End Function
End Class

''' <summary>
''' Tests for the receipt form STP01. They cover saving a receipt and loading it again by number,
''' lines taken against a purchase request and their effect on the request's RCV_QTY, refused header
''' and line input, and cancelling a receipt around lines already issued.
''' </summary>
Public Class STP01Tests
    Inherits StoreFormTest

    ''' <summary>
    ''' Each call adds a fresh vendor and department under new keys, so tests never share these
    ''' rows. The array holds the vendor first and the department second, which callers read as (0)
    ''' and (1).
    ''' </summary>
    Private Shared Function NewVendorAndDepartment() As String()
        ' Eight-character keys with a "V" or "G" prefix keep the two codes apart from each other.
        Dim v = NewKey("V", 8), g = NewKey("G", 8)
        App.Scalar("INSERT INTO PS_VENDER (VCODE, VNAME) VALUES (@p0, 'Vendor 11')", v)
        App.Scalar("INSERT INTO PS_DEPARTMENT (GCODE, GNAME) VALUES (@p0, 'Dept 11')", g)
        Return {v, g}
    End Function

    ''' <summary>Fills the receipt's header and one line from the product code, and adds the line.</summary>
    Private Shared Sub EnterReceipt(ByVal f As STP01, ByVal vcode As String, ByVal gcode As String, ByVal pcode As String, ByVal qty As String)
        ' The header is typed as invoice number, then invoice date, then vendor. The date is
        ' copied from TbxCurrentDate, so the receipt falls on the form's own current date rather
        ' than on a date the test computes.
        TypeIn(f.TbxInvNo, "INV11", f.TbxInvDate)
        TypeIn(f.TbxInvDate, f.TbxCurrentDate.Text, f.TbxVCode)
        TypeIn(f.TbxVCode, vcode, f.TbxStampNo)
        ' The first line uses the same department given for the header's vendor pair, so saved
        ' lines always carry a GCODE.
        AddLine(f, gcode, pcode, qty)
    End Sub

    Private Shared Sub AddLine(ByVal f As STP01, ByVal gcode As String, ByVal pcode As String, ByVal qty As String)
        ' The product code goes first so the form fills the name (the first test reads PNAME from
        ' the grid row) before department, quantity and amount are typed.
        TypeIn(f.TbxPCODE, pcode, f.tbxGPNAME)
        TypeIn(f.tbxGGCODE, gcode, f.tbxGPQTY)
        TypeIn(f.tbxGPQTY, qty, f.tbxGBAMT)
        ' The amount is always 100. The unit price the form saves is therefore 100 divided by the
        ' typed quantity, for example 100 / 5 = 20.
        TypeIn(f.tbxGBAMT, "100", f.tbxGPERCENT)
        ' The line goes into the grid's table DataTable1; the tests then save the whole receipt
        ' with btnSAVE.
        f.btnGAdd.PerformClick()
    End Sub

    <Fact>
    Public Sub ReceiptIsSavedAndFoundAgainByItsNumber()
        Dim main = App.Main()
        Dim vg = NewVendorAndDepartment()
        Dim pcode = NewProduct("Glove")
        ' Opening through the menu item is what the next assertion relies on: while the form is
        ' open its menu item is disabled.
        Dim f = App.Open(Of STP01)(main.mnuSTP01)
        Dim refno As String = ""
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       ' Disabled here and enabled again after Close, so the menu item cannot open
                       ' a second copy of the form.
                       Assert.False(main.mnuSTP01.Enabled)
                       EnterReceipt(f, vg(0), vg(1), pcode, "5")
                       ' Typing a known vendor code fills the vendor name from PS_VENDER.
                       Assert.Equal("Vendor 11", f.TbxVName.Text)
                       Assert.Equal(1, f.DataTable1.Rows.Count)
                       Assert.Equal("Glove", f.DataTable1.Rows(0)("PNAME"))
                       ' TbxBahtAmt totals the lines' amounts; the single line's 100 is shown with
                       ' two decimals.
                       Assert.Equal("100.00", f.TbxBahtAmt.Text)
                       f.btnSAVE.PerformClick()
                       ' The receipt number only exists after the save, so it is read from
                       ' TbxRefNo at this point.
                       refno = f.TbxRefNo.Text
                   End Sub)
            ' LastSaid is read after UI.Run returns; the confirmation embeds the number the save
            ' assigned.
            Assert.Equal("Ref# " & refno & " บันทึกข้อมูลเรียบร้อย", UI.LastSaid())
            Assert.Equal(pcode, App.Scalar("SELECT PCODE FROM PS_RECEIVE WHERE [YEAR] = @p0 AND REFNO = @p1 AND ITEM = '1'", ACC_YEAR, refno))
            ' The stored price is the amount over the quantity: 100 / 5 = 20.
            Assert.Equal(20D, CDec(App.Scalar("SELECT PPRC FROM PS_RECEIVE WHERE [YEAR] = @p0 AND REFNO = @p1", ACC_YEAR, refno)))
            UI.Run(Sub()
                       ' After Clear the grid is empty and TbxLastNo shows the number just saved.
                       f.btnCLEAR.PerformClick()
                       Assert.Equal(0, f.DataTable1.Rows.Count)
                       Assert.Equal(refno, f.TbxLastNo.Text)
                       ' Typing the saved number and moving on to TbxInvNo loads the header and
                       ' its one line back into the form.
                       TypeIn(f.TbxRefNo, refno, f.TbxInvNo)
                       Assert.Equal(vg(0), f.TbxVCode.Text)
                       Assert.Equal("INV11", f.TbxInvNo.Text)
                       Assert.Equal(1, f.DataTable1.Rows.Count)
                       Assert.Equal(pcode, f.DataTable1.Rows(0)("PCODE"))
                   End Sub)
        Finally
            ' Close runs in Finally so a failing assertion does not leave the form open, with its
            ' menu item disabled, for later tests.
            UI.Run(Sub() f.Close())
        End Try
        ' The menu item is enabled again only once the form has closed.
        UI.Run(Sub() Assert.True(main.mnuSTP01.Enabled))
    End Sub
    <Fact>
    Public Sub LineTakenAgainstARequestCountsAsReceivedUntilItIsRemoved()
        Dim main = App.Main()
        Dim vg = NewVendorAndDepartment()
        Dim pcode = NewProduct("Helmet")
        Dim ip = NewKey("IP"), po = NewKey("PO")
        ' One request line orders 10 with nothing received, under the purchase request number po;
        ' `received` re-reads its RCV_QTY after each save.
        App.Scalar("INSERT INTO PS_REQUEST (IP_NO, ITEM, PO_REQ_NO, PCODE, ORDER_QTY, RCV_QTY) VALUES (@p0, 1, @p1, @p2, 10, 0)", ip, po, pcode)
        Dim received = Function() CDec(App.Scalar("SELECT RCV_QTY FROM PS_REQUEST WHERE IP_NO = @p0", ip))
        Dim f = App.Open(Of STP01)(main.mnuSTP01)
        ' other keeps the first receipt's number so its row can be checked and saved again after
        ' the linked receipt is removed.
        Dim refno As String = "", other As String = ""
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       ' A second receipt, saved first, that the removal below must leave alone.
                       EnterReceipt(f, vg(0), vg(1), pcode, "3")
                       f.btnSAVE.PerformClick()
                       other = f.TbxRefNo.Text
                       ' Clear empties the form, so the header typed next starts a new receipt
                       ' rather than adding to the first.
                       f.btnCLEAR.PerformClick()
                       TypeIn(f.TbxInvNo, "INV11", f.TbxInvDate)
                       TypeIn(f.TbxInvDate, f.TbxCurrentDate.Text, f.TbxVCode)
                       TypeIn(f.TbxVCode, vg(0), f.TbxStampNo)
                       TypeIn(f.TbxPCODE, pcode, f.tbxGPNAME)
                       TypeIn(f.tbxGGCODE, vg(1), f.tbxGORDER)
                       ' Typing the purchase request number and then item 1 ties the line to that
                       ' request line. The form then shows the request's IP_NO and its ordered
                       ' quantity of 10.
                       TypeIn(f.tbxGORDER, po, f.TbxGOrderItem)
                       TypeIn(f.TbxGOrderItem, "1", f.tbxGPQTY)
                       Assert.Equal(ip, f.TbxIPNO.Text)
                       Assert.Equal(10D, CDec(f.TbxOrderQty.EditValue))
                       ' 20 is more than the 10 ordered, so the form refuses it and resets the
                       ' quantity to 0.
                       TypeIn(f.tbxGPQTY, "20", f.tbxGBAMT)
                       Assert.Equal("กรอก [จำนวนรับ] เกิน [จำนวนสั่ง]", UI.LastSaid())
                       Assert.Equal(0D, CDec(f.tbxGPQTY.EditValue))
                       ' 4 is within the 10 ordered and is kept.
                       TypeIn(f.tbxGPQTY, "4", f.tbxGBAMT)
                       TypeIn(f.tbxGBAMT, "100", f.tbxGPERCENT)
                       f.btnGAdd.PerformClick()
                       f.btnSAVE.PerformClick()
                       refno = f.TbxRefNo.Text
                   End Sub)
            ' After one save, RCV_QTY equals the line's 4.
            Assert.Equal(4D, received())
            UI.Run(Sub()
                       f.btnCLEAR.PerformClick()
                       TypeIn(f.TbxRefNo, refno, f.TbxInvNo)
                       ' Clicking the saved line puts the form into edit mode (BtnGUpdate visible)
                       ' with the line's request number loaded.
                       ClickGridRow(f.GridView1, 0)
                       Assert.True(f.BtnGUpdate.Visible)
                       Assert.Equal(po, f.tbxGORDER.Text)
                       ' The new quantity replaces the old one on the request rather than adding
                       ' to it: RCV_QTY becomes 6, not 4 + 6 = 10.
                       TypeIn(f.tbxGPQTY, "6", f.tbxGBAMT)
                       f.BtnGUpdate.PerformClick()
                       f.btnSAVE.PerformClick()
                   End Sub)
            Assert.Equal(6D, received())
            UI.Run(Sub()
                       f.btnCLEAR.PerformClick()
                       TypeIn(f.TbxRefNo, refno, f.TbxInvNo)
                       ClickGridRow(f.GridView1, 0)
                       ' Deleting the only line and saving takes its 6 back off the request,
                       ' leaving RCV_QTY at 0, and leaves no PS_RECEIVE row under the number.
                       f.btnGDelete.PerformClick()
                       Assert.Equal(0, f.DataTable1.Rows.Count)
                       f.btnSAVE.PerformClick()
                   End Sub)
            Assert.Equal(0D, received())
            ' Zero rows means the save of an emptied grid removed the receipt itself, not just its
            ' line.
            Assert.Equal(0, CInt(App.Scalar("SELECT COUNT(*) FROM PS_RECEIVE WHERE [YEAR] = @p0 AND REFNO = @p1", ACC_YEAR, refno)))
            ' The other receipt's line, given its account code (STP02), is saved again as it is.
            App.Scalar("UPDATE PS_RECEIVE SET ACODE = '51100' WHERE [YEAR] = @p0 AND REFNO = @p1", ACC_YEAR, other)
            UI.Run(Sub()
                       ' The other receipt, of 3 and not tied to the request, is loaded by number
                       ' and saved with no field changed.
                       TypeIn(f.TbxRefNo, other, f.TbxInvNo)
                       f.btnSAVE.PerformClick()
                   End Sub)
            Assert.Equal("Ref# " & other & " บันทึกข้อมูลเรียบร้อย", UI.LastSaid())
            ' The ACODE written straight to the database survives that save, so saving a loaded
            ' receipt keeps account codes the form did not show.
            Assert.Equal("51100", App.Scalar("SELECT ACODE FROM PS_RECEIVE WHERE [YEAR] = @p0 AND REFNO = @p1 AND ITEM = '1'", ACC_YEAR, other))
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub
    <Fact>
    Public Sub EmptyFieldsUnknownCodesAndALockedMonthAreRefused()
        Dim main = App.Main()
        Dim vg = NewVendorAndDepartment()
        Dim pcode = NewProduct("Boot")
        Dim gone = NewKey("V", 8)
        ' CANCEL_FLAG '*' marks the vendor as cancelled; the form treats it like an unknown code
        ' further down.
        App.Scalar("INSERT INTO PS_VENDER (VCODE, VNAME, CANCEL_FLAG) VALUES (@p0, 'Gone 11', '*')", gone)
        Dim f = App.Open(Of STP01)(main.mnuSTP01)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       ' ACC_MONTH Mod 12 + 1 is the month after the accounting month, wrapping
                       ' December to January (12 gives 1, 3 gives 4). It is therefore never the
                       ' accounting month.
                       Dim wrongMonth = (ACC_MONTH Mod 12 + 1).ToString("00")
                       ' The day part is taken from TbxCurrentDate's first two characters, so only
                       ' the month is wrong in this number.
                       TypeIn(f.TbxRefNo, wrongMonth & f.TbxCurrentDate.Text.Substring(0, 2) & "001", f.TbxInvNo)
                       Assert.Equal("เลขที่รับนี้ เดือนผิด", UI.LastSaid())
                       ' "MM1" is three characters, too short to carry a day, so the day check
                       ' refuses it.
                       TypeIn(f.TbxRefNo, ACC_MONTH.ToString("00") & "1", f.TbxInvNo)
                       Assert.Equal("เลขที่รับนี้ วันที่ผิด", UI.LastSaid())
                       ' With the number emptied, the save checks the required header fields in
                       ' this order: receipt date, invoice number, then vendor code. Each refusal
                       ' stops the save with its own message.
                       f.TbxRefNo.Text = ""
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอกวันที่รับ", UI.LastSaid())
                       TypeIn(f.TbxInvDate, f.TbxCurrentDate.Text, f.TbxInvNo)
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอกเลขที่ใบส่ง", UI.LastSaid())
                       TypeIn(f.TbxInvNo, "INV11", f.TbxVCode)
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอกรหัสผู้ขาย", UI.LastSaid())
                       ' An unknown vendor code is refused, and the box is emptied so the code
                       ' cannot be saved.
                       TypeIn(f.TbxVCode, NewKey("X", 8), f.TbxStampNo)
                       Assert.Equal("ไม่มีรหัสผู้ขายนี้", UI.LastSaid())
                       Assert.Equal("", f.TbxVCode.Text)
                       TypeIn(f.TbxVCode, vg(0), f.TbxStampNo)
                       ' A cancelled vendor after a valid one leaves neither its code nor the old name.
                       TypeIn(f.TbxVCode, gone, f.TbxStampNo)
                       Assert.Equal("", f.TbxVCode.Text)
                       Assert.Equal("", f.TbxVName.Text)
                       TypeIn(f.TbxVCode, vg(0), f.TbxStampNo)
                       ' An unknown department is refused and its box cleared, so the line added
                       ' below goes into the grid without a department.
                       TypeIn(f.tbxGGCODE, NewKey("X", 8), f.tbxGPQTY)
                       Assert.Equal("ไม่พบรหัสหน่วยงานที่ระบุหรือรหัสหน่วยงานนี้ได้ถูกยกเลิกไปแล้ว", UI.LastSaid())
                       Assert.Equal("", f.tbxGGCODE.Text)
                       ' A line of a known product goes into the grid without its department ...
                       TypeIn(f.TbxPCODE, pcode, f.tbxGPNAME)
                       TypeIn(f.tbxGPQTY, "2", f.tbxGBAMT)
                       f.btnGAdd.PerformClick()
                       ' The save refuses a grid line whose GCODE is empty and names the grid
                       ' column in its message.
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอก [รหัสผู้สั่ง] ในตารางให้ครบถ้วน", UI.LastSaid())
                       ' The department is set straight on the table row, so the next save passes
                       ' the line check and reaches the month lock.
                       f.DataTable1.Rows(0)("GCODE") = vg(1)
                   End Sub)
            ' With the month locked the save is refused. The unlock sits in Finally so it runs
            ' even when the assertion fails.
            LockMonth("PS_STORE_YEARMONTH_LOCK", True)
            Try
                UI.Run(Sub() f.btnSAVE.PerformClick())
                Assert.Equal("ข้อมูลของ เดือน-ปี นี้ถูกประมวลผลแล้ว ไม่สามารถแก้ไขได้", UI.LastSaid())
            Finally
                LockMonth("PS_STORE_YEARMONTH_LOCK", False)
            End Try
            ' No PS_RECEIVE row carries the new vendor, so none of the refused saves wrote
            ' anything.
            Assert.Equal(0, CInt(App.Scalar("SELECT COUNT(*) FROM PS_RECEIVE WHERE VCODE = @p0", vg(0))))
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub

    <Fact>
    Public Sub CancelRemovesTheReceiptExceptLinesAlreadyIssued()
        Dim main = App.Main()
        Dim vg = NewVendorAndDepartment()
        Dim pcode = NewProduct("Mask")
        Dim f = App.Open(Of STP01)(main.mnuSTP01)
        Dim refno As String = ""
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       EnterReceipt(f, vg(0), vg(1), pcode, "5")
                       ' A second line of the same product, quantity 7, becomes item 2 of the same
                       ' receipt.
                       AddLine(f, vg(1), pcode, "7")
                       f.btnSAVE.PerformClick()
                       refno = f.TbxRefNo.Text
                   End Sub)
            ' Item 1 is marked complete with nothing remaining, which the form treats as a line
            ' already issued from the store.
            App.Scalar("UPDATE PS_RECEIVE SET COMPLETE_FLAG = '*', REMAIN_QTY = 0 WHERE [YEAR] = @p0 AND REFNO = @p1 AND ITEM = '1'", ACC_YEAR, refno)
            UI.Run(Sub()
                       f.btnCLEAR.PerformClick()
                       TypeIn(f.TbxRefNo, refno, f.TbxInvNo)
                       Assert.Equal(2, f.DataTable1.Rows.Count)
                       ClickGridRow(f.GridView1, 0)
                       ' Clicking an issued line warns and disables its quantity box.
                       Assert.Equal("รายการนี้เบิกไปแล้ว  ห้ามแก้ไขจำนวน", UI.LastSaid())
                       Assert.False(f.tbxGPQTY.Enabled)
                       ' Its delete is refused and both lines stay in the grid.
                       f.btnGDelete.PerformClick()
                       Assert.Equal("Item ที่ 1ไม่สามารถลบได้เนื่องจากถูกเบิกไปหมดแล้ว", UI.LastSaid())
                       Assert.Equal(2, f.DataTable1.Rows.Count)
                       ' Renaming the issued line keeps what is left of it (nothing).
                       ClickGridRow(f.GridView1, 0)
                       ' Only the name changes, so the save keeps item 1's remaining quantity at
                       ' 0.
                       TypeIn(f.tbxGPNAME, "Mask 1", f.tbxGPSIZE)
                       f.BtnGUpdate.PerformClick()
                       f.btnSAVE.PerformClick()
                       ' Cancel removes the receipt except item 1 and reports the item it kept,
                       ' and the grid is emptied.
                       f.btnCANCEL.PerformClick()
                       Assert.Equal(0, f.DataTable1.Rows.Count)
                   End Sub)
            Assert.Equal("ยกเลิกรายการเรียบร้อยโดยที่ " & vbCrLf & "ไอเท็มที่ 1 ไม่สามารถลบได้เนื่องจากถูกเบิกไปหมดแล้ว", UI.LastSaid())
            ' STRING_AGG over ITEM returns "1": item 2 is deleted and only the issued item is
            ' left.
            Assert.Equal("1", App.Scalar("SELECT STRING_AGG(ITEM, ',') FROM PS_RECEIVE WHERE [YEAR] = @p0 AND REFNO = @p1", ACC_YEAR, refno))
            Assert.Equal(0D, CDec(App.Scalar("SELECT REMAIN_QTY FROM PS_RECEIVE WHERE [YEAR] = @p0 AND REFNO = @p1 AND ITEM = '1'", ACC_YEAR, refno)))
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub
End Class

''' <summary>
''' Tests for the purchase request form STP16. They cover numbering of a new request and loading it
''' again, editing lines under the same numbers, refused input and a locked month, booking numbers,
''' printing, refused and allowed cancelling, and the product search tab.
''' </summary>
Public Class STP16Tests
    Inherits StoreFormTest

    Private Shared Function NewWarehouseAndDepartment() As String()
        ' Six-character keys with "W" and "D" prefixes; the warehouse code becomes part of the
        ' request number asserted below.
        Dim wh = NewKey("W", 6), g = NewKey("D", 6)
        App.Scalar("INSERT INTO PS_WHCODE (WH_CODE, WH_NAME) VALUES (@p0, 'Store 11')", wh)
        App.Scalar("INSERT INTO PS_DEPARTMENT (GCODE, GNAME) VALUES (@p0, 'Dept 11')", g)
        ' On the EVREREX branch the form starts and clears to warehouse S, which must exist there.
        If Configuration.CFAccountDatabase = "EVREREX" Then
            ' INSERT ... WHERE NOT EXISTS adds warehouse S once, however many tests run.
            App.Scalar("INSERT INTO PS_WHCODE (WH_CODE, WH_NAME) SELECT 'S', 'Store S' WHERE NOT EXISTS (SELECT 1 FROM PS_WHCODE WHERE WH_CODE = 'S')")
        End If
        Return {wh, g}
    End Function

    ''' <summary>
    ''' The date is typed, then the warehouse and department are set through EditValue. Focusing the
    ''' department box and then TbxRemark makes the department box lose focus; only after that move
    ''' is the code checked and TbxDep_Name filled, as the refusal test also shows.
    ''' </summary>
    Private Shared Sub EnterHeader(ByVal f As STP16, ByVal wh As String, ByVal dep As String)
        TypeIn(f.TbxIP_Date, PeriodDay(Date.Today.Day), f.LlkWH_Code)
        f.LlkWH_Code.EditValue = wh
        f.LlkDep_code.Focus()
        f.LlkDep_code.EditValue = dep
        f.TbxRemark.Focus()
    End Sub

    <Fact>
    Public Sub RequestIsSavedAndFoundAgainByItsNumber()
        Dim main = App.Main()
        Dim wd = NewWarehouseAndDepartment()
        Dim pcode = NewProduct("Drill")
        Dim f = App.Open(Of STP16)(main.mnuSTP16)
        Dim ipNo As String = ""
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       Assert.False(main.mnuSTP16.Enabled)
                       EnterHeader(f, wd(0), wd(1))
                       Assert.Equal("Store 11", f.TbxWH_Name.Text)
                       Assert.Equal("Dept 11", f.TbxDep_Name.Text)
                       ' "+" appends a grid row. The cell values are then typed, and
                       ' UpdateCurrentRow commits the row so the form fills PNAME and ORDER_QTY.
                       ClickNavigator(f.GridControl1, "+")
                       TypeCell(f.GridView1, "PCODE", pcode)
                       TypeCell(f.GridView1, "ORDER_PACK_QTY", "8")
                       f.GridView1.UpdateCurrentRow()
                       Assert.Equal("Drill", f.DataTable1.Rows(0)("PNAME"))
                       ' An ORDER_PACK_QTY of 8 gives an ORDER_QTY of 8 for this product.
                       Assert.Equal(8D, CDec(f.DataTable1.Rows(0)("ORDER_QTY")))
                       f.btnSAVE.PerformClick()
                       ipNo = f.TbxIP_NO.Text
                   End Sub)
            Assert.Equal("บันทึกข้อมูลเรียบร้อยแล้ว", UI.LastSaid())
            ' The number is the last two digits of the Buddhist-era year, the month, today's day
            ' and the warehouse code, then 001 for a new warehouse's first request. For example,
            ' ACC_YEAR 2024 gives 2567, so "67"; month 5 and day 9 then give "670509", followed by
            ' the warehouse and "001".
            Dim prefix = (ACC_YEAR + 543).ToString().Substring(2) & ACC_MONTH.ToString("00") & Date.Today.Day.ToString("00") & wd(0)
            Assert.Equal(prefix & "001", ipNo)
            Assert.Equal(8D, CDec(App.Scalar("SELECT ORDER_QTY FROM PS_REQUEST WHERE IP_NO = @p0 AND ITEM = 1", ipNo)))
            Dim poNo = CStr(App.Scalar("SELECT PO_REQ_NO FROM PS_REQUEST WHERE IP_NO = @p0", ipNo))
            ' The purchase request number saved on the line begins with the department code.
            Assert.StartsWith(wd(1), poNo)
            UI.Run(Sub()
                       f.btnCLEAR.PerformClick()
                       Assert.Equal(0, f.DataTable1.Rows.Count)
                       ' The number is typed into the popup box's inner text box, which loads the
                       ' department, PO number and line back.
                       TypeIn(f.TbxIP_NO.popupTextbox, ipNo, f.TbxRemark)
                       Assert.Equal(wd(1), f.LlkDep_code.EditValue)
                       Assert.Equal(poNo, f.TbxPO_NO.Text)
                       ' TbxLastNo keeps the last saved request number across Clear.
                       Assert.Equal(ipNo, f.TbxLastNo.Text)
                       Assert.Equal(1, f.DataTable1.Rows.Count)
                       Assert.Equal(pcode, f.DataTable1.Rows(0)("PCODE"))
                   End Sub)
        Finally
            UI.Run(Sub() f.Close())
        End Try
        UI.Run(Sub() Assert.True(main.mnuSTP16.Enabled))
    End Sub

    <Fact>
    Public Sub EditedRequestKeepsItsNumbersAndARemovedLineGoes()
        Dim main = App.Main()
        Dim wd = NewWarehouseAndDepartment()
        Dim p1 = NewProduct("Saw"), p2 = NewProduct("File"), p3 = NewProduct("Vise")
        Dim f = App.Open(Of STP16)(main.mnuSTP16)
        Dim ipNo As String = "", poNo As String = ""
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       EnterHeader(f, wd(0), wd(1))
                       ' Two lines of two each, for p1 then p2.
                       For Each pc In {p1, p2}
                           ClickNavigator(f.GridControl1, "+")
                           TypeCell(f.GridView1, "PCODE", pc)
                           TypeCell(f.GridView1, "ORDER_PACK_QTY", "2")
                           f.GridView1.UpdateCurrentRow()
                       Next
                       f.btnSAVE.PerformClick()
                       ipNo = f.TbxIP_NO.Text
                       poNo = f.TbxPO_NO.Text
                       ' The first line goes, the second becomes line 1 with a new quantity, a third is added.
                       f.GridView1.FocusedRowHandle = 0
                       ' "-" deletes the focused row. DataTable1.Select() leaves out rows marked
                       ' Deleted, so one line is counted, and DataTable2 then holds one row.
                       ClickNavigator(f.GridControl1, "-")
                       Assert.Equal(1, f.DataTable1.Select().Length)
                       Assert.Equal(1, f.DataTable2.Rows.Count)
                       f.GridView1.FocusedRowHandle = 0
                       ' The remaining line, now at row 0, gets quantity 5.
                       TypeCell(f.GridView1, "ORDER_PACK_QTY", "5")
                       ClickNavigator(f.GridControl1, "+")
                       TypeCell(f.GridView1, "PCODE", p3)
                       TypeCell(f.GridView1, "ORDER_PACK_QTY", "1")
                       f.GridView1.UpdateCurrentRow()
                       ' The second save keeps both the request number and the PO number.
                       f.btnSAVE.PerformClick()
                       Assert.Equal(ipNo, f.TbxIP_NO.Text)
                       Assert.Equal(poNo, f.TbxPO_NO.Text)
                   End Sub)
            Assert.Equal("บันทึกข้อมูลเรียบร้อยแล้ว", UI.LastSaid())
            ' Ordered by ITEM the rows read "p2,5.00;p3,1.00": p1's row is gone and the edited and
            ' new lines follow in order.
            Assert.Equal(p2 & ",5.00;" & p3 & ",1.00", App.Scalar("SELECT STRING_AGG(PCODE + ',' + CONVERT(VARCHAR(20), ORDER_QTY), ';') FROM (SELECT PCODE, ORDER_QTY FROM PS_REQUEST WHERE IP_NO = @p0 ORDER BY ITEM) R", ipNo))
            ' Both remaining rows carry the original PO_REQ_NO, the new line included.
            Assert.Equal(2, CInt(App.Scalar("SELECT COUNT(*) FROM PS_REQUEST WHERE IP_NO = @p0 AND PO_REQ_NO = @p1", ipNo, poNo)))
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub
    <Fact>
    Public Sub MissingCodesQuantitiesAndALockedMonthAreRefused()
        Dim main = App.Main()
        Dim wd = NewWarehouseAndDepartment()
        Dim pcode = NewProduct("Tap")
        Dim f = App.Open(Of STP16)(main.mnuSTP16)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       ' A blank form is checked in order: request date, warehouse, department,
                       ' then the grid's quantities.
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณาระบุวันที่ขอซื้อ", UI.LastSaid())
                       TypeIn(f.TbxIP_Date, PeriodDay(Date.Today.Day), f.TbxRemark)
                       ' The warehouse is cleared on purpose, since the form may start with
                       ' warehouse S (see NewWarehouseAndDepartment).
                       f.LlkWH_Code.EditValue = Nothing
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอก WH Code ก่อนสั่งบันทึก", UI.LastSaid())
                       f.LlkWH_Code.EditValue = wd(0)
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอก [รหัสแผนก] ก่อนสั่งบันทึก", UI.LastSaid())
                       f.LlkDep_code.Focus()
                       ' An unknown department is refused when focus leaves the box, and its
                       ' EditValue becomes Nothing.
                       f.LlkDep_code.EditValue = NewKey("X", 6)
                       f.TbxRemark.Focus()
                       Assert.Equal("ไม่มีรหัส [แผนก] นี้", UI.LastSaid())
                       Assert.Null(f.LlkDep_code.EditValue)
                       f.LlkDep_code.EditValue = wd(1)
                       ClickNavigator(f.GridControl1, "+")
                       TypeCell(f.GridView1, "PCODE", pcode)
                       ' A line with a product but no quantity is refused at save.
                       f.GridView1.UpdateCurrentRow()
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอก [จำนวนสั่ง] ในตารางให้ครบถ้วน", UI.LastSaid())
                       f.GridView1.FocusedRowHandle = 0
                       TypeCell(f.GridView1, "ORDER_PACK_QTY", "3")
                       f.GridView1.UpdateCurrentRow()
                   End Sub)
            LockMonth("PS_STORE_YEARMONTH_LOCK", True)
            Try
                ' The lock refuses the save; the unlock in Finally runs even if the assertion
                ' fails.
                UI.Run(Sub() f.btnSAVE.PerformClick())
                Assert.Equal("ข้อมูลของ เดือน-ปี นี้ถูกประมวลผลแล้ว ไม่สามารถแก้ไขได้", UI.LastSaid())
            Finally
                LockMonth("PS_STORE_YEARMONTH_LOCK", False)
            End Try
            ' No request was written under this warehouse code in NO_A, so none of the refused
            ' saves wrote anything.
            Assert.Equal(0, CInt(App.Scalar("SELECT COUNT(*) FROM PS_REQUEST WHERE NO_A = @p0", wd(0))))
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub

    <Fact>
    Public Sub BookedNumbersArePrintedAndTheRequestIsCancelledUnlessReceivedOrOrdered()
        Dim main = App.Main()
        Dim wd = NewWarehouseAndDepartment()
        Dim f = App.Open(Of STP16)(main.mnuSTP16)
        Dim ipNo As String = "", poNo As String = ""
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       EnterHeader(f, wd(0), wd(1))
                       ' Booking assigns the request and PO numbers before any line is entered.
                       f.BtnBookPONO.PerformClick()
                       Assert.Equal("จองเลข P/O เรียบร้อยแล้ว", UI.LastSaid())
                       ipNo = f.TbxIP_NO.Text
                       poNo = f.TbxPO_NO.Text
                       ' A second booking on a request that already has a PO number is refused.
                       f.BtnBookPONO.PerformClick()
                       Assert.Equal("ไม่สามารถจองเลข P/O ได้ เนื่องจาก มีหมายเลข P/O เรียบร้อยแล้ว", UI.LastSaid())
                       ' Print switches to XtraTabPage2 and shows STR37_Report with exactly one
                       ' parameter, IP_NO, set to the booked number.
                       f.BtnPrint.PerformClick()
                       Assert.Same(f.XtraTabPage2, f.XtraTabControl1.SelectedTabPage)
                       Assert.IsType(Of STR37_Report)(f.ReportViewerMini1.CrystalReportViewer1.ReportSource)
                       Dim field = f.ReportViewerMini1.CrystalReportViewer1.ParameterFieldInfo.Cast(Of CrystalDecisions.Shared.ParameterField)().Single()
                       Assert.Equal("IP_NO", field.ParameterFieldName)
                       Assert.Equal(ipNo, CType(field.CurrentValues(0), CrystalDecisions.Shared.ParameterDiscreteValue).Value)
                   End Sub)
            ' Booking wrote PS_REQUEST item 1 carrying the booked PO number.
            Assert.Equal(poNo, App.Scalar("SELECT PO_REQ_NO FROM PS_REQUEST WHERE IP_NO = @p0 AND ITEM = 1", ipNo))
            ' A line already received in STP01 stays, and so does a request already ordered.
            App.Scalar("INSERT INTO PS_RECEIVE ([YEAR], REFNO, ITEM, IP_NO, IP_ITEM) VALUES (@p0, 'X', '1', @p1, 1)", ACC_YEAR, ipNo)
            App.Scalar("INSERT INTO PS_PURCHASE_ORDER (IP_NO) VALUES (@p0)", ipNo)
            UI.Run(Sub()
                       f.GridView1.FocusedRowHandle = 0
                       ClickNavigator(f.GridControl1, "-")
                       Assert.Equal("ไม่สามารถลบ item นี้ได้ เนื่องจากมีการกรอกรับสินค้าที่หน้าจอ STP01 เรียบร้อยแล้ว", UI.LastSaid())
                       Assert.Equal(1, f.DataTable1.Select().Length)
                       ' Cancelling the whole request is refused as well.
                       f.btnCANCEL.PerformClick()
                       Assert.Equal("ไม่สามารถยกเลิก P/O นี้ได้ เนื่องจากมีการกรอกรับข้อมูลที่หน้าจอ STP01 เรียบร้อยแล้ว", UI.LastSaid())
                   End Sub)
            App.Scalar("DELETE FROM PS_PURCHASE_ORDER WHERE IP_NO = @p0", ipNo)
            ' With the PS_PURCHASE_ORDER row deleted, cancel succeeds and leaves no PS_REQUEST row
            ' under the number, though the inserted PS_RECEIVE row still exists.
            UI.Run(Sub() f.btnCANCEL.PerformClick())
            Assert.Equal("ลบข้อมูลเรียบร้อยแล้ว", UI.LastSaid())
            Assert.Equal(0, CInt(App.Scalar("SELECT COUNT(*) FROM PS_REQUEST WHERE IP_NO = @p0", ipNo)))
            ' The product search tab lists products by code, name and size.
            Dim pcode = NewProduct("Chisel")
            UI.Run(Sub()
                       f.XtraTabControl1.SelectedTabPage = f.XtraTabPage3
                       f.TbxSearchPCODE.Text = pcode
                       ' "hise" is part of "Chisel". The code and name filters together leave
                       ' exactly one row, the new product.
                       f.TbxSearchPNAME.Text = "hise"
                       f.BtnSearch.PerformClick()
                       Assert.Equal(pcode, CType(f.GridControl2.DataSource, DataTable).Rows.Cast(Of DataRow)().Single()("PCODE"))
                   End Sub)
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub
End Class

''' <summary>
''' Tests for the personal items form STP07. They cover withdrawing and returning an item with their
''' printed slips, refusals of unknown or cancelled holders and items not free, cancelling a
''' withdrawal, editing a loan, and changing a return's status.
''' </summary>
Public Class STP07Tests
    Inherits StoreFormTest

    ''' <summary>An employee of a new department, and a personal item of a new product in the store.</summary>
    Private Shared Function NewEmployeeAndItem() As String()
        ' The returned array holds the employee, department, item number and product, in that
        ' order.
        Dim emp = NewKey("E", 8), g = NewKey("G", 8), obj = NewKey("O", 10)
        Dim pcode = NewProduct("Goggles")
        App.Scalar("INSERT INTO PS_DEPARTMENT (GCODE, GNAME) VALUES (@p0, 'Dept 11')", g)
        App.Scalar("INSERT INTO PS_EMPLOYEE (PCODE, PNAME, GCODE) VALUES (@p0, 'Somchai', @p1)", emp, g)
        ' The item starts under GCODE '1300' with no EMPLOYEE, the state a return puts it back
        ' into (asserted after BtnReturn).
        App.Scalar("INSERT INTO PS_PERSON_STUFF (OBJECT_NO, PCODE, OBJECT_NAME, OBJECT_SIZE, CURRENT_PRC, GCODE) VALUES (@p0, @p1, 'Goggles', 'M', 50, '1300')", obj, pcode)
        Return {emp, g, obj, pcode}
    End Function

    Private Shared Sub TakeEmployeeAndItem(ByVal f As STP07, ByVal emp As String, ByVal obj As String)
        ' The employee code goes into the popup's inner text box and focus moves to the item box.
        TypeIn(f.TbxEmpCode.popupTextbox, emp, f.GTbxOBJECT_NO)
        f.GTbxOBJECT_NO.Text = obj
        ' Only the key-down of Enter is sent; in these tests that is what loads the item's fields
        ' and sets BtnWithdraw.
        PressKey(f.GTbxOBJECT_NO, Keys.Enter, up:=False)
    End Sub

    <Fact>
    Public Sub ItemIsWithdrawnAndReturnedWithTheirSlips()
        Dim main = App.Main()
        Dim k = NewEmployeeAndItem()
        Dim f = App.Open(Of STP07)(main.mnuSTP07)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       Assert.False(main.mnuSTP07.Enabled)
                       TakeEmployeeAndItem(f, k(0), k(2))
                       Assert.Equal("Somchai", f.TbxEmpName.Text)
                       ' The employee's department fills TbxGCode.
                       Assert.Equal(k(1), f.TbxGCode.Text)
                       Assert.Equal("Goggles", f.GTbxOBJECT_NAME.Text)
                       ' The item's account code comes from its product's ACODE, set by
                       ' NewProduct.
                       Assert.Equal("51100", f.GTbxACODE.Text)
                       ' The button is enabled for a free item; the refusal test shows it disabled
                       ' for a damaged or held one.
                       Assert.True(f.BtnWithdraw.Enabled)
                       f.BtnWithdraw.PerformClick()
                       Assert.Equal("เบิกของเรียบร้อยแล้ว", UI.LastSaid())
                       Assert.Equal(1, f.DataTable1.Rows.Count)
                       ' After a withdrawal the loan grid and the slip table each hold one row,
                       ' and TbxLastRefNo shows the new slip number.
                       Assert.Equal(1, f.DataTable3.Rows.Count)
                       Assert.Equal(f.GTbxREFNO.Text, f.TbxLastRefNo.Text)
                   End Sub)
            ' The withdrawal records the employee on the item and adds a WITHDRAW row to
            ' PS_WITHDRAW_TRACKING.
            Assert.Equal(k(0), App.Scalar("SELECT EMPLOYEE FROM PS_PERSON_STUFF WHERE OBJECT_NO = @p0", k(2)))
            Assert.Equal("WITHDRAW", App.Scalar("SELECT STATUS FROM PS_WITHDRAW_TRACKING WHERE OBJECT_NO = @p0", k(2)))
            ' The print buttons are on XtraTabPage3, so it is selected before PreviewOf clicks
            ' one.
            UI.Run(Sub() f.XtraTabControl1.SelectedTabPage = f.XtraTabPage3)
            Dim slip = PreviewOf(f.BtnPrintWithdraw)
            ' The withdrawal slip's labels include the employee code and name; its first row is
            ' the item.
            Assert.Contains(k(0), slip.Item1)
            Assert.Contains("Somchai", slip.Item1)
            Assert.Equal(k(2), slip.Item2.Rows(0)("OBJECT_NO"))
            UI.Run(Sub()
                       f.XtraTabControl1.SelectedTabPage = f.XtraTabPage1
                       ' Selecting the loan row enables BtnReturn.
                       ClickGridRow(f.GridView1, 0)
                       Assert.True(f.BtnReturn.Enabled)
                       f.BtnReturn.PerformClick()
                       Assert.Equal("ส่งคืนเรียบร้อยแล้ว", UI.LastSaid())
                       Assert.Equal(0, f.DataTable1.Rows.Count)
                       ' The returned row moves out of DataTable1 and appears in DataTable2 with
                       ' its returned status.
                       Assert.Equal("ส่งคืนแล้ว", f.DataTable2.Rows(0)("STATUS"))
                       Assert.Equal(f.TbxLastReturnNo.Text, f.GTbxLastReturnNo.Text)
                   End Sub)
            ' The return puts the item back under '1300' and clears EMPLOYEE.
            Assert.Equal("1300", App.Scalar("SELECT GCODE FROM PS_PERSON_STUFF WHERE OBJECT_NO = @p0", k(2)))
            Assert.IsType(Of DBNull)(App.Scalar("SELECT EMPLOYEE FROM PS_PERSON_STUFF WHERE OBJECT_NO = @p0", k(2)))
            UI.Run(Sub() f.XtraTabControl1.SelectedTabPage = f.XtraTabPage3)
            ' The return slip lists the same item with its returned status.
            slip = PreviewOf(f.BtnPrintReturn)
            Assert.Equal(k(2), slip.Item2.Rows(0)("OBJECT_NO"))
            Assert.Equal("ส่งคืนแล้ว", slip.Item2.Rows(0)("STATUS"))
        Finally
            UI.Run(Sub() f.Close())
        End Try
        UI.Run(Sub() Assert.True(main.mnuSTP07.Enabled))
    End Sub

    <Fact>
    Public Sub UnknownOrCancelledHoldersAndItemsNotFreeAreRefusedAndAWithdrawalCanBeCancelled()
        Dim main = App.Main()
        Dim k = NewEmployeeAndItem()
        ' A second employee and item, made so the item can be handed to that employee and stand as
        ' one already held.
        Dim other = NewEmployeeAndItem()
        Dim gone = NewKey("E", 8), broken = NewKey("O", 10)
        ' CANCEL_FLAG '*' cancels this employee; DAMAGE_FLAG '*' marks the second item as damaged.
        App.Scalar("INSERT INTO PS_EMPLOYEE (PCODE, PNAME, GCODE, CANCEL_FLAG) VALUES (@p0, 'Gone', @p1, '*')", gone, k(1))
        App.Scalar("INSERT INTO PS_PERSON_STUFF (OBJECT_NO, PCODE, GCODE, DAMAGE_FLAG) VALUES (@p0, @p1, '1300', '*')", broken, k(3))
        ' Giving the other item a department and holder takes it out of the store.
        App.Scalar("UPDATE PS_PERSON_STUFF SET GCODE = @p1, EMPLOYEE = @p2 WHERE OBJECT_NO = @p0", other(2), other(1), other(0))
        Dim f = App.Open(Of STP07)(main.mnuSTP07)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       TypeIn(f.TbxEmpCode.popupTextbox, NewKey("X", 8), f.GTbxOBJECT_NO)
                       Assert.Equal("ไม่พบรหัสผู้เบิกที่ระบุ", UI.LastSaid())
                       TypeIn(f.TbxEmpCode.popupTextbox, gone, f.GTbxOBJECT_NO)
                       Assert.Equal("รหัสผู้เบิกนี้ถูกยกเลิกแล้ว", UI.LastSaid())
                       ' The cancelled employee's code is cleared from the box.
                       Assert.Equal("", f.TbxEmpCode.Text)
                       TakeEmployeeAndItem(f, k(0), broken)
                       Assert.Equal("วัสดุนี้ชำรุด", UI.LastSaid())
                       ' A damaged item leaves the withdraw button disabled.
                       Assert.False(f.BtnWithdraw.Enabled)
                       f.GTbxOBJECT_NO.Text = other(2)
                       PressKey(f.GTbxOBJECT_NO, Keys.Enter, up:=False)
                       Assert.Equal("รายการนี้มีผู้เบิกไปแล้ว", UI.LastSaid())
                       Assert.False(f.BtnWithdraw.Enabled)
                       f.GTbxOBJECT_NO.Text = k(2)
                       PressKey(f.GTbxOBJECT_NO, Keys.Enter, up:=False)
                       ' An empty real-withdrawal date is refused at withdrawal; TbxDate's date is
                       ' then used.
                       f.GTbxREALDATE.Text = ""
                       f.BtnWithdraw.PerformClick()
                       Assert.Equal("กรุณากรอก วันที่เบิกจริง ก่อน", UI.LastSaid())
                       f.GTbxREALDATE.Text = f.TbxDate.Text
                       f.BtnWithdraw.PerformClick()
                       Assert.Equal(1, f.DataTable3.Rows.Count)
                       ClickGridRow(f.GridView1, 0)
                   End Sub)
            ' The answer is set before the click whose handler asks for confirmation, so OK lets
            ' the cancel proceed.
            UI.Answer(DialogResult.OK)
            UI.Run(Sub()
                       f.BtnCancelWithdraw.PerformClick()
                       Assert.Equal("ยกเลิกการเบิกนี้เรียบร้อยแล้ว", UI.LastSaid())
                       Assert.Equal(0, f.DataTable1.Rows.Count)
                       Assert.Equal(0, f.DataTable2.Rows.Count)
                       Assert.Equal(0, f.DataTable3.Rows.Count)
                   End Sub)
            ' Cancelling marks the tracking row CANCEL, returns the item to '1300', deletes its
            ' PS_WITHDRAW line and empties all three tables.
            Assert.Equal("CANCEL", App.Scalar("SELECT STATUS FROM PS_WITHDRAW_TRACKING WHERE OBJECT_NO = @p0", k(2)))
            Assert.Equal("1300", App.Scalar("SELECT GCODE FROM PS_PERSON_STUFF WHERE OBJECT_NO = @p0", k(2)))
            Assert.Equal(0, CInt(App.Scalar("SELECT COUNT(*) FROM PS_WITHDRAW WHERE OBJECT_NO = @p0", k(2))))
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub

    <Fact>
    Public Sub LoanIsEditedAndAReturnChangesStatusUntilTheItemIsLentAgain()
        Dim main = App.Main()
        Dim k = NewEmployeeAndItem()
        Dim next1 = NewEmployeeAndItem()
        Dim f = App.Open(Of STP07)(main.mnuSTP07)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       ' A search by product lists exactly this one item.
                       f.TbxPcode.Text = k(3)
                       f.btnSearch.PerformClick()
                       Assert.Equal(k(2), f.DataTable5.Rows.Cast(Of DataRow)().Single()("OBJECT_NO"))
                       TakeEmployeeAndItem(f, k(0), k(2))
                       f.BtnWithdraw.PerformClick()
                       ' Another piece of the same product under this number, and this piece under it a year before.
                       App.Scalar("INSERT INTO PS_WITHDRAW (REFNO, [YEAR], PCODE, OBJECT_NO, ISSUE_NO) SELECT REFNO, [YEAR], PCODE, 'X' + OBJECT_NO, 'OLD' FROM PS_WITHDRAW WHERE OBJECT_NO = @p0 " &
                                  "UNION ALL SELECT REFNO, [YEAR] - 1, PCODE, OBJECT_NO, 'OLD' FROM PS_WITHDRAW WHERE OBJECT_NO = @p0", k(2))
                       ' A tracking row is also copied for the 'X' item with ISSUE_NO 'OLD', so
                       ' edits to other rows can be detected.
                       App.Scalar("INSERT INTO PS_WITHDRAW_TRACKING (REFNO, [YEAR], EMP_CODE, STATUS, PCODE, OBJECT_NO, ISSUE_NO) SELECT REFNO, [YEAR], EMP_CODE, STATUS, PCODE, 'X' + OBJECT_NO, 'OLD' FROM PS_WITHDRAW_TRACKING WHERE OBJECT_NO = @p0", k(2))
                       f.GTbxISSUE_NO.Text = "ISS11"
                       f.GTbxPRC.EditValue = 45
                       ' The edit sets ISSUE_NO ISS11 and price 45, written to the item and to its
                       ' tracking row's CURRENT_PRC.
                       f.BtnEdit.PerformClick()
                       Assert.Equal("แก้ไขรายการยืมเรียบร้อยแล้ว", UI.LastSaid())
                       Assert.Equal("ISS11", f.DataTable1.Rows(0)("ISSUE_NO"))
                   End Sub)
            Assert.Equal("ISS11", App.Scalar("SELECT ISSUE_NO FROM PS_PERSON_STUFF WHERE OBJECT_NO = @p0", k(2)))
            Assert.Equal(45D, CDec(App.Scalar("SELECT CURRENT_PRC FROM PS_WITHDRAW_TRACKING WHERE OBJECT_NO = @p0", k(2))))
            ' The copied rows keep 'OLD' (two PS_WITHDRAW rows), so the edit touches only this
            ' item in this year.
            Assert.Equal("OLD", App.Scalar("SELECT ISSUE_NO FROM PS_WITHDRAW_TRACKING WHERE OBJECT_NO = @p0", "X" & k(2)))
            Assert.Equal(2, CInt(App.Scalar("SELECT COUNT(*) FROM PS_WITHDRAW WHERE PCODE = @p0 AND ISSUE_NO = 'OLD'", k(3))))
            UI.Run(Sub()
                       ClickGridRow(f.GridView1, 0)
                       ' A return with damage checked and a remark shows the damaged status in
                       ' DataTable2.
                       f.ChkDAMAGE_FLAG.Checked = True
                       f.GTbxREMARK.Text = "cracked"
                       f.BtnReturn.PerformClick()
                       Assert.Equal("เสียหาย", f.DataTable2.Rows(0)("STATUS"))
                       f.XtraTabControl1.SelectedTabPage = f.XtraTabPage2
                       f.GridView2.FocusedRowHandle = 0
                       ' BtnReturnNormal on the returned row changes its status to returned.
                       f.BtnReturnNormal.PerformClick()
                       Assert.Equal("แก้ไขสถานะการคืนเรียบร้อยแล้ว", UI.LastSaid())
                       Assert.Equal("ส่งคืนแล้ว", f.DataTable2.Rows(0)("STATUS"))
                   End Sub)
            ' REMARK keeps a damage word followed by "cracked", while DAMAGE_FLAG is cleared to
            ' NULL.
            Assert.Equal("ชำรุด cracked", App.Scalar("SELECT REMARK FROM PS_PERSON_STUFF WHERE OBJECT_NO = @p0", k(2)))
            Assert.IsType(Of DBNull)(App.Scalar("SELECT DAMAGE_FLAG FROM PS_PERSON_STUFF WHERE OBJECT_NO = @p0", k(2)))
            ' The other item's tracking row is untouched and stays WITHDRAW.
            Assert.Equal("WITHDRAW", App.Scalar("SELECT STATUS FROM PS_WITHDRAW_TRACKING WHERE OBJECT_NO = @p0", "X" & k(2)))
            ' Lent to someone else, the item's past return can no longer change.
            App.Scalar("UPDATE PS_PERSON_STUFF SET GCODE = @p1, EMPLOYEE = @p2 WHERE OBJECT_NO = @p0", k(2), next1(1), next1(0))
            UI.Run(Sub()
                       ' Once the item is lent to someone else, a change of its past return is
                       ' refused, and the tracking row stays RETURN.
                       f.BtnReturnLoss.PerformClick()
                       Assert.Equal("วัสดุนี้ถูกคนอื่นยืมไปแล้ว ไม่สามารถแก้ไขสถานะการคืนได้", UI.LastSaid())
                       ' History printing switches to XtraTabPage4 and loads two reports, one in
                       ' each viewer.
                       f.BtnPrintHistory.PerformClick()
                       Assert.Same(f.XtraTabPage4, f.XtraTabControl1.SelectedTabPage)
                       Assert.IsType(Of STR09A_Report)(f.ReportViewerMini1.CrystalReportViewer1.ReportSource)
                       Assert.IsType(Of STR11A_Report)(f.ReportViewerMini2.CrystalReportViewer1.ReportSource)
                   End Sub)
            Assert.Equal("RETURN", App.Scalar("SELECT STATUS FROM PS_WITHDRAW_TRACKING WHERE OBJECT_NO = @p0", k(2)))
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub
End Class

''' <summary>
''' Tests for the issue slip form STP06. They cover taking stock and loading a slip again, editing
''' by the difference, cancelling to give stock back, and refused codes, quantities, dates, slip
''' types and a locked month.
''' </summary>
Public Class STP06Tests
    Inherits StoreFormTest

    ''' <summary>An employee, a machine of a new department, and a product with stock of the year.</summary>
    Private Shared Function NewIssueData(ByVal stock As Integer) As String()
        ' The returned array holds the employee, department, machine and product; the employee and
        ' machine share the new department.
        Dim emp = NewKey("E", 8), g = NewKey("G", 8), mc = NewKey("M", 8)
        Dim pcode = NewProduct("Bolt")
        App.Scalar("INSERT INTO PS_DEPARTMENT (GCODE, GNAME) VALUES (@p0, 'Dept 11')", g)
        App.Scalar("INSERT INTO PS_EMPLOYEE (PCODE, PNAME, GCODE) VALUES (@p0, 'Somsak', @p1)", emp, g)
        App.Scalar("INSERT INTO PS_MACHINE (MCCODE, MCNAME, GCODE) VALUES (@p0, 'Lathe', @p1)", mc, g)
        ' The stock row has the given quantity at AVR_PRC 10 for the accounting year.
        App.Scalar("INSERT INTO PS_STOCK_REMAIN (PCODE, [YEAR], STOCK_QTY, AVR_PRC) VALUES (@p0, @p1, @p2, 10)", pcode, ACC_YEAR, stock)
        ' Account '51100', which NewProduct gives every product, is added only if absent.
        App.Scalar("INSERT INTO PS_ACCCODE (ACODE, ANAME) SELECT '51100', 'Supplies' WHERE NOT EXISTS (SELECT 1 FROM PS_ACCCODE WHERE ACODE = '51100')")
        Return {emp, g, mc, pcode}
    End Function

    Private Shared Sub EnterHeader(ByVal f As STP06, ByVal k As String())
        TypeIn(f.TbxEmpCode.popupTextbox, k(0), f.TbxMCCode.popupTextbox)
        ' The machine's department fills TbxGCode, asserted in the first test.
        TypeIn(f.TbxMCCode.popupTextbox, k(2), f.TbxJobNo)
    End Sub

    Private Shared Sub AddLine(ByVal f As STP06, ByVal pcode As String, ByVal qty As String)
        TypeIn(f.TbxGPCODE.popupTextbox, pcode, f.tbxGQTY)
        ' Typing the quantity and leaving the box is where the stock check runs, before Add.
        TypeIn(f.tbxGQTY, qty, f.btnGAdd)
        f.btnGAdd.PerformClick()
    End Sub

    Private Shared Function Stock(ByVal pcode As String) As Decimal
        ' Reads the accounting year's STOCK_QTY, which the saves and cancels below move.
        Return CDec(App.Scalar("SELECT STOCK_QTY FROM PS_STOCK_REMAIN WHERE PCODE = @p0 AND [YEAR] = @p1", pcode, ACC_YEAR))
    End Function

    <Fact>
    Public Sub IssueSlipTakesStockAndIsFoundAgainByItsNumber()
        Dim main = App.Main()
        Dim k = NewIssueData(20)
        Dim f = App.Open(Of STP06)(main.mnuSTP06)
        Dim refno As String = ""
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       Assert.False(main.mnuSTP06.Enabled)
                       EnterHeader(f, k)
                       Assert.Equal("Somsak", f.TbxEmpName.Text)
                       Assert.Equal("Lathe", f.TbxMCName.Text)
                       Assert.Equal(k(1), f.TbxGCode.Text)
                       AddLine(f, k(3), "5")
                       Assert.Equal(1, f.DataTable1.Rows.Count)
                       Assert.Equal("Bolt", f.DataTable1.Rows(0)("PNAME"))
                       ' PQTY shows the stock left after this line: 20 − 5 = 15.
                       Assert.Equal(15D, CDec(f.DataTable1.Rows(0)("PQTY")))
                       f.btnSAVE.PerformClick()
                       refno = f.TbxRefNo.Text
                   End Sub)
            Assert.Equal("บันทึกข้อมูลเรียบร้อย", UI.LastSaid())
            ' Saving moves STOCK_QTY to 15 and writes the slip with ISSUE_TYPE '3'.
            Assert.Equal(15D, Stock(k(3)))
            Assert.Equal("3", App.Scalar("SELECT ISSUE_TYPE FROM PS_WITHDRAW WHERE REFNO = @p0 AND [YEAR] = @p1", refno, ACC_YEAR))
            ' The slip is found again with its line even when the product has no stock row of the year left.
            App.Scalar("DELETE FROM PS_STOCK_REMAIN WHERE PCODE = @p0 AND [YEAR] = @p1", k(3), ACC_YEAR)
            UI.Run(Sub()
                       f.btnCLEAR.PerformClick()
                       Assert.Equal(refno, f.TbxLastNo.Text)
                       ' The slip date is retyped as it stands before the number, and the slip's
                       ' employee, machine and line (QTY 5) come back.
                       TypeIn(f.TbxSDate, f.TbxSDate.Text, f.TbxRefNo)
                       TypeIn(f.TbxRefNo, refno, f.TbxEmpCode.popupTextbox)
                       Assert.Equal(k(0), f.TbxEmpCode.Text)
                       Assert.Equal(k(2), f.TbxMCCode.Text)
                       Assert.Equal(1, f.DataTable1.Rows.Count)
                       Assert.Equal(5D, CDec(f.DataTable1.Rows(0)("QTY")))
                       ' The loaded department passes the department box.
                       TypeIn(f.TbxGCode.popupTextbox, k(1), f.TbxJobNo)
                       Assert.Equal(k(1), f.TbxGCode.Text)
                       ' A date left unfinished, without a slash, then the number: no slip, and no crash.
                       TypeIn(f.TbxSDate, "1", f.TbxRefNo)
                       TypeIn(f.TbxRefNo, refno, f.TbxEmpCode.popupTextbox)
                       Assert.Equal("", f.TbxEmpCode.Text)
                   End Sub)
        Finally
            UI.Run(Sub() f.Close())
        End Try
        UI.Run(Sub() Assert.True(main.mnuSTP06.Enabled))
    End Sub

    <Fact>
    Public Sub EditedSlipMovesStockByTheDifferenceAndCancelGivesItBack()
        Dim main = App.Main()
        Dim k = NewIssueData(20)
        Dim p2 = NewProduct("Nut")
        ' A second product with 30 in stock at price 2.
        App.Scalar("INSERT INTO PS_STOCK_REMAIN (PCODE, [YEAR], STOCK_QTY, AVR_PRC) VALUES (@p0, @p1, 30, 2)", p2, ACC_YEAR)
        Dim f = App.Open(Of STP06)(main.mnuSTP06)
        Dim refno As String = ""
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       EnterHeader(f, k)
                       AddLine(f, k(3), "5")
                       AddLine(f, p2, "4")
                       ' The first save takes 20 − 5 = 15 and 30 − 4 = 26.
                       f.btnSAVE.PerformClick()
                       refno = f.TbxRefNo.Text
                       ' Line 1 becomes 8, line 2 goes.
                       ClickGridRow(f.GridView1, 0)
                       Assert.True(f.BtnGUpdate.Visible)
                       ' tbxGRQTY shows what the line can take: the 15 left plus its own 5, which
                       ' is 20.
                       Assert.Equal(20D, CDec(f.tbxGRQTY.EditValue))
                       ' 8 replaces 5, so the stock goes to 15 − 3 = 12.
                       TypeIn(f.tbxGQTY, "8", f.BtnGUpdate)
                       f.BtnGUpdate.PerformClick()
                       ClickGridRow(f.GridView1, 1)
                       f.btnGDelete.PerformClick()
                       Assert.Equal(1, f.DataTable1.Rows.Count)
                       f.btnSAVE.PerformClick()
                   End Sub)
            Assert.Equal("บันทึกข้อมูลเรียบร้อย", UI.LastSaid())
            Assert.Equal(12D, Stock(k(3)))
            Assert.Equal(30D, Stock(p2))
            ' One PS_WITHDRAW row is left under the slip number.
            Assert.Equal(1, CInt(App.Scalar("SELECT COUNT(*) FROM PS_WITHDRAW WHERE REFNO = @p0 AND [YEAR] = @p1", refno, ACC_YEAR)))
            UI.Run(Sub()
                       ' After the save the form still holds the slip number, which the cancel
                       ' acts on.
                       Assert.Equal(refno, f.TbxRefNo.Text)
                       ' Cancel gives the 8 back, 12 + 8 = 20, deletes the slip's rows and empties
                       ' the grid.
                       f.btnCANCEL.PerformClick()
                       Assert.Equal(0, f.DataTable1.Rows.Count)
                   End Sub)
            Assert.Equal("ยกเลิกรายการเรียบร้อย", UI.LastSaid())
            Assert.Equal(20D, Stock(k(3)))
            Assert.Equal(0, CInt(App.Scalar("SELECT COUNT(*) FROM PS_WITHDRAW WHERE REFNO = @p0 AND [YEAR] = @p1", refno, ACC_YEAR)))
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub

    <Fact>
    Public Sub WrongCodesQuantitiesDatesAndALockedMonthAreRefused()
        Dim main = App.Main()
        ' Stock of 3, small enough that 5 is refused below.
        Dim k = NewIssueData(3)
        Dim tool = NewProduct("Torch")
        ' EQUIPMENT_FLAG '*' marks the product as a personal item, which this form refuses.
        App.Scalar("UPDATE PS_PRODUCT_CODE SET EQUIPMENT_FLAG = '*' WHERE PCODE = @p0", tool)
        App.Scalar("INSERT INTO PS_STOCK_REMAIN (PCODE, [YEAR], STOCK_QTY) VALUES (@p0, @p1, 1)", tool, ACC_YEAR)
        ' "9" and seven digits, for example "91234567", used as a slip number of another issue
        ' type.
        Dim otherType = "9" & RandomNumber(1000000, 9999999)
        Dim f = App.Open(Of STP06)(main.mnuSTP06)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       TypeIn(f.TbxEmpCode.popupTextbox, NewKey("X", 8), f.TbxMCCode.popupTextbox)
                       Assert.Equal("ไม่พบรหัสพนักงานที่ระบุ", UI.LastSaid())
                       TypeIn(f.TbxMCCode.popupTextbox, NewKey("X", 8), f.TbxJobNo)
                       Assert.Equal("กรอกสถานที่เบิกไปใช้ ไม่ถูก", UI.LastSaid())
                       ' The save checks the employee first, then the machine.
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอกผู้เบิก", UI.LastSaid())
                       TypeIn(f.TbxEmpCode.popupTextbox, k(0), f.TbxJobNo)
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอกสถานที่ที่เบิกไปใช้", UI.LastSaid())
                       TypeIn(f.TbxMCCode.popupTextbox, k(2), f.TbxJobNo)
                       ' An unknown department is refused; then an existing department that is not
                       ' the machine's is refused too.
                       TypeIn(f.TbxGCode.popupTextbox, NewKey("G", 8), f.TbxJobNo)
                       Assert.Equal("ไม่พบรหัสหน่วยงานที่ระบุ", UI.LastSaid())
                       Dim otherDept = NewKey("G", 8)
                       App.Scalar("INSERT INTO PS_DEPARTMENT (GCODE, GNAME) VALUES (@p0, 'Other')", otherDept)
                       TypeIn(f.TbxGCode.popupTextbox, otherDept, f.TbxJobNo)
                       Assert.Equal("กรอกรหัสหน่วยงานไม่ตรงกับสถานที่ที่เบิกไปใช้", UI.LastSaid())
                       TypeIn(f.TbxGCode.popupTextbox, k(1), f.TbxJobNo)
                       TypeIn(f.TbxGPCODE.popupTextbox, "00-00000-00", f.tbxGQTY)
                       Assert.Equal("รหัสสินค้านี้ไม่มี", UI.LastSaid())
                       TypeIn(f.TbxGPCODE.popupTextbox, tool, f.tbxGQTY)
                       Assert.Equal("รหัสนี้เป็นของใช้ส่วนตัว..กรอกไม่ได้", UI.LastSaid())
                       TypeIn(f.TbxGPCODE.popupTextbox, k(3), f.tbxGQTY)
                       ' 5 is more than the 3 in stock. The quantity is refused and reset, so Add
                       ' then reports a zero quantity.
                       TypeIn(f.tbxGQTY, "5", f.btnGAdd)
                       Assert.Equal("ไม่สามารถเบิกจำนวนมากกว่ายอดคงเหลือได้", UI.LastSaid())
                       f.btnGAdd.PerformClick()
                       Assert.Equal("กรอกเป็น 0 ไม่ได้", UI.LastSaid())
                       ' A second line of the same product is refused as a duplicate; the grid
                       ' keeps one row and the form is in update mode.
                       AddLine(f, k(3), "2")
                       AddLine(f, k(3), "1")
                       Assert.Equal("รหัสสินค้าแยกประเภทนี้กรอกซ้ำ", UI.LastSaid())
                       Assert.Equal(1, f.DataTable1.Rows.Count)
                       Assert.True(f.BtnGUpdate.Visible)
                       ' A new slip must be dated within two days of today.
                       Dim farDay = If(Date.Today.Day > 15, 1, 28)
                       f.TbxSDate.Text = PeriodDay(farDay)
                       f.btnSAVE.PerformClick()
                       Assert.Equal("วันที่กรอกต้อง มากกว่าวันที่ปัจจุบัน 2 วัน หรือน้อยกว่าวันที่ปัจจุบัน 2 วัน เท่านั้น", UI.LastSaid())
                       f.TbxSDate.Text = PeriodDay(Date.Today.Day)
                   End Sub)
            LockMonth("PS_STORE_YEARMONTH_LOCK", True)
            Try
                ' The lock refuses the save; the unlock in Finally runs even if the assertion
                ' fails.
                UI.Run(Sub() f.btnSAVE.PerformClick())
                Assert.Equal("ข้อมูลของ เดือน-ปี นี้ถูกประมวลผลแล้ว ไม่สามารถแก้ไขได้", UI.LastSaid())
            Finally
                LockMonth("PS_STORE_YEARMONTH_LOCK", False)
            End Try
            ' Nothing was issued, so stock is still 3.
            Assert.Equal(3D, Stock(k(3)))
            ' A slip of another issue type is not opened here.
            App.Scalar("INSERT INTO PS_WITHDRAW (REFNO, [YEAR], ISSUE_TYPE, PCODE) VALUES (@p0, @p1, '4', @p2)", otherType, ACC_YEAR, k(3))
            UI.Run(Sub()
                       TypeIn(f.TbxRefNo, otherType, f.TbxJobNo)
                       Assert.Equal("เลขที่ใบเบิกนี้ เป็นคนละประเภทกับการทำงาน", UI.LastSaid())
                       ' The other type's slip is not loaded into the grid.
                       Assert.Equal(0, f.DataTable1.Rows.Count)
                   End Sub)
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub
End Class

''' <summary>
''' Tests for STP02, which gives product codes to the receipt lines found between two receipt
''' numbers and saves them with the product's account code.
''' </summary>
Public Class STP02Tests
    Inherits StoreFormTest

    <Fact>
    Public Sub ProductCodesAreGivenToTheReceiptLinesOfARange()
        Dim main = App.Main()
        Dim pcode = NewProduct("Rope")
        ' A day other than today's: 27, or 26 when today is the 27th.
        Dim day = If(Date.Today.Day = 27, 26, 27)
        Dim r1 = NewReceiptNo(day), r2 = NewReceiptNo(day)
        ' Ordinal order puts r1 first for From and r2 for To; for example, "0327612" and "0327530"
        ' are swapped.
        If String.CompareOrdinal(r1, r2) > 0 Then
            Dim t = r1 : r1 = r2 : r2 = t
        End If
        ' Both lines have no product code and are in department '1300'.
        InsertReceiptLine(r1, "1", Nothing, "1300", 2, 10)
        InsertReceiptLine(r2, "1", Nothing, "1300", 3, 10)
        Dim f = App.Open(Of STP02)(main.mnuSTP02)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       Assert.False(main.mnuSTP02.Enabled)
                       TypeIn(f.TbxRefNoFrom, r1, f.TbxRefNoTo)
                       TypeIn(f.TbxRefNoTo, r2, f.btnSearch)
                       f.btnSearch.PerformClick()
                       ' Rows of other receipts in the range are filtered out; the two appear in
                       ' order r1, r2.
                       Assert.Equal({r1, r2}, f.DataTable1.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("REFNO"))).Where(Function(x) x = r1 OrElse x = r2).ToArray())
                       For i = 0 To f.GridView1.RowCount - 1
                           ' Only the rows of r1 and r2 get the new code; other rows in the range
                           ' keep theirs.
                           If {r1, r2}.Contains(CStr(f.GridView1.GetRowCellValue(i, "REFNO"))) Then
                               f.GridView1.FocusedRowHandle = i
                               TypeCell(f.GridView1, "PCODE", pcode)
                           End If
                       Next
                       f.btnSAVE.PerformClick()
                   End Sub)
            Assert.Equal("บันทึกข้อมูลเรียบร้อย", UI.LastSaid())
            ' Both lines are saved with the code and the product's ACODE '51100'.
            Assert.Equal(2, CInt(App.Scalar("SELECT COUNT(*) FROM PS_RECEIVE WHERE [YEAR] = @p0 AND REFNO IN (@p1, @p2) AND PCODE = @p3 AND ACODE = '51100'", ACC_YEAR, r1, r2, pcode)))
            UI.Run(Sub()
                       ' An unknown code is refused in the grid; the line keeps its code.
                       f.GridView1.FocusedRowHandle = 0
                       ' An unknown code is refused in the grid cell, and the line keeps its
                       ' previous code.
                       TypeCell(f.GridView1, "PCODE", "00-00000-00")
                       Assert.NotEqual("00-00000-00", CStr(f.GridView1.GetFocusedRowCellValue("PCODE")))
                       ' The suffix "000" is below the 500–999 range NewReceiptNo draws from, and
                       ' no receipt has that number.
                       TypeIn(f.TbxRefNoFrom, ACC_MONTH.ToString("00") & day.ToString("00") & "000", f.TbxRefNoTo)
                       Assert.Equal("ไม่มีเลขที่รับนี้", UI.LastSaid())
                       f.btnCLEAR.PerformClick()
                       ' After Clear, a save asks for the receipt number.
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอกเลขที่รับ", UI.LastSaid())
                   End Sub)
        Finally
            UI.Run(Sub() f.Close())
        End Try
        UI.Run(Sub() Assert.True(main.mnuSTP02.Enabled))
    End Sub
End Class

''' <summary>
''' Tests for STP03, which posts a day's receipts to stock, personal items, price history, requests
''' and the calendar, and refuses lines without a product code, a locked month, and a day already
''' posted when the user answers No.
''' </summary>
Public Class STP03Tests
    Inherits StoreFormTest

    <Fact>
    Public Sub DayOfReceiptsIsPostedToStockPersonalItemsAndRequests()
        Dim main = App.Main()
        ' A day other than today's: 25, or 24 when today is the 25th.
        Dim day = If(Date.Today.Day = 25, 24, 25)
        Dim general = NewProduct("Tape"), personal = NewProduct("Shoes")
        ' EQUIPMENT_FLAG '*' makes this product a personal item, posted as individual items rather
        ' than to stock.
        App.Scalar("UPDATE PS_PRODUCT_CODE SET EQUIPMENT_FLAG = '*' WHERE PCODE = @p0", personal)
        ' Stock of 10 at average price 5.
        App.Scalar("INSERT INTO PS_STOCK_REMAIN (PCODE, [YEAR], STOCK_QTY, AVR_PRC) VALUES (@p0, @p1, 10, 5)", general, ACC_YEAR)
        Dim ip = NewKey("IP")
        App.Scalar("INSERT INTO PS_REQUEST (IP_NO, ITEM, PCODE, ORDER_QTY) VALUES (@p0, 1, @p1, 5)", ip, general)
        Dim refno = NewReceiptNo(day)
        InsertReceiptLine(refno, "1", general, "1300", 5, 8, ip)
        InsertReceiptLine(refno, "2", personal, "1300", 2, 300)
        ' Two lines of one product in one run: both prices are kept in its history.
        Dim twice = NewProduct("Wire"), refno2 = NewReceiptNo(day)
        InsertReceiptLine(refno2, "1", twice, "1300", 1, 4)
        InsertReceiptLine(refno2, "2", twice, "1300", 1, 6)
        Dim dateText = PeriodDay(day)
        ' The menu asks the user to confirm the checklist first (answered Yes).
        Dim f = App.Open(Of STP03)(main.mnuSTP03)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       Assert.False(main.mnuSTP03.Enabled)
                       ' List fills processTable with the day's lines; both of refno's lines are
                       ' among them.
                       TypeIn(f.TbxProcessDate, dateText, f.BtnList)
                       f.BtnList.PerformClick()
                       Assert.Equal(2, f.processTable.Select("REFNO = '" & refno & "'").Length)
                       ' After posting, TbxLastDate shows the posted date.
                       f.btnPROCESS.PerformClick()
                       Assert.Equal(dateText, f.TbxLastDate.Text)
                   End Sub)
            Assert.Equal("ประมวลผลเรียบร้อย", UI.LastSaid())
            ' 10 in stock plus 5 received is 15.
            Assert.Equal(15D, CDec(App.Scalar("SELECT STOCK_QTY FROM PS_STOCK_REMAIN WHERE PCODE = @p0 AND [YEAR] = @p1", general, ACC_YEAR)))
            ' The new average is (10 × 5 + 5 × 8) / 15 = 90 / 15 = 6.
            Assert.Equal(6D, CDec(App.Scalar("SELECT AVR_PRC FROM PS_STOCK_REMAIN WHERE PCODE = @p0 AND [YEAR] = @p1", general, ACC_YEAR)))
            Dim yy = (ACC_YEAR + 543).ToString().Substring(2)
            ' The highest new item number is the year's two digits, the receipt number and
            ' "-02001", for example "67" + "0325742" + "-02001".
            Assert.Equal(yy & refno & "-02001", App.Scalar("SELECT MAX(OBJECT_NO) FROM PS_PERSON_STUFF WHERE PCODE = @p0", personal))
            ' Two personal items were made under department '1300', one for each piece received.
            Assert.Equal(2, CInt(App.Scalar("SELECT COUNT(*) FROM PS_PERSON_STUFF WHERE PCODE = @p0 AND GCODE = '1300'", personal)))
            ' Both lines of the receipt are flagged complete.
            Assert.Equal(2, CInt(App.Scalar("SELECT COUNT(*) FROM PS_RECEIVE WHERE [YEAR] = @p0 AND REFNO = @p1 AND COMPLETE_FLAG = '*'", ACC_YEAR, refno)))
            Assert.Equal(refno, App.Scalar("SELECT LAST_REFNO1 FROM PS_PRICE_HISTORY WHERE PCODE = @p0", general))
            ' Both prices of the twice-received product are kept: 4 + 6 = 10.
            Assert.Equal(10D, CDec(App.Scalar("SELECT ISNULL(LAST_PRC1, 0) + ISNULL(LAST_PRC2, 0) FROM PS_PRICE_HISTORY WHERE PCODE = @p0", twice)))
            ' The request gets a received sub-item numbered "1.01".
            Assert.Equal("1.01", App.Scalar("SELECT SUBITEM FROM PS_REQUEST_ITEM WHERE IP_NO = @p0", ip))
            ' The calendar row for the posted day records today as WORK_DATE1.
            Assert.Equal(Date.Today, CDate(App.Scalar("SELECT WORK_DATE1 FROM PS_CALENDAR WHERE PROCESS_DATE = @p0", New Date(ACC_YEAR, ACC_MONTH, day))))
        Finally
            UI.Run(Sub() f.Close())
        End Try
        UI.Run(Sub() Assert.True(main.mnuSTP03.Enabled))
    End Sub

    <Fact>
    Public Sub LinesWithoutCodeALockedMonthAndAnAnsweredNoStopThePosting()
        Dim main = App.Main()
        Dim day = If(Date.Today.Day = 23, 22, 23)
        Dim general = NewProduct("Glue")
        Dim refno = NewReceiptNo(day)
        ' A line without a product code, used to check the refusal at posting.
        InsertReceiptLine(refno, "1", Nothing, "1300", 4, 3)
        Dim dateText = PeriodDay(day)
        ' The menu asks the user to confirm the checklist first (answered Yes).
        Dim f = App.Open(Of STP03)(main.mnuSTP03)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       ' With no date typed, posting asks for one first.
                       f.btnPROCESS.PerformClick()
                       Assert.Equal("กรุณากรอกวันที่ ที่ต้องการประมวลผล", UI.LastSaid())
                       TypeIn(f.TbxProcessDate, dateText, f.BtnList)
                       f.btnPROCESS.PerformClick()
                       ' A line without a product code stops the posting, and the message names
                       ' the receipt number and item.
                       Assert.Equal("เลขที่รับ " & refno & " ไอเท็มลำดับที่ 1 ไม่มีรหัสแยกประเภท รับของแล้วยังไม่มีรหัสแยกประเภท โปรดแก้ไขข้อมูลให้ถูกต้องก่อนทำการรับโอน", UI.LastSaid())
                   End Sub)
            ' With the code filled in, the month lock is the next refusal.
            App.Scalar("UPDATE PS_RECEIVE SET PCODE = @p2 WHERE [YEAR] = @p0 AND REFNO = @p1", ACC_YEAR, refno, general)
            LockMonth("PS_STORE_YEARMONTH_LOCK", True)
            Try
                UI.Run(Sub() f.btnPROCESS.PerformClick())
                Assert.Equal("ข้อมูลของ เดือน-ปี นี้ถูกประมวลผลแล้ว ไม่สามารถแก้ไขได้", UI.LastSaid())
            Finally
                LockMonth("PS_STORE_YEARMONTH_LOCK", False)
            End Try
            ' No stock row was created for the product, so neither refused run posted anything.
            Assert.Equal(0, CInt(App.Scalar("SELECT COUNT(*) FROM PS_STOCK_REMAIN WHERE PCODE = @p0", general)))
            ' A date already posted asks first; No stops and clears the date.
            App.Scalar("INSERT INTO PS_CALENDAR (PROCESS_DATE, WORK_DATE1) SELECT @p0, @p0 WHERE NOT EXISTS (SELECT 1 FROM PS_CALENDAR WHERE PROCESS_DATE = @p0)", New Date(ACC_YEAR, ACC_MONTH, day))
            ' No is the answer given to the question about a date already posted.
            UI.Answer(DialogResult.No)
            UI.Run(Sub()
                       f.btnPROCESS.PerformClick()
                       Assert.StartsWith("วันที่ ที่ระบุเคยถูกโอนแล้วตั้งแต่วันที่ ", UI.LastSaid())
                       Assert.Equal("", f.TbxProcessDate.Text)
                   End Sub)
            ' Still no stock row: answering No stopped the posting.
            Assert.Equal(0, CInt(App.Scalar("SELECT COUNT(*) FROM PS_STOCK_REMAIN WHERE PCODE = @p0", general)))
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub
End Class

''' <summary>
''' Tests for STP08S, which returns a lent personal item to the store, undoes a return, and refuses
''' items in the store, unknown numbers, items not returned and early return dates.
''' </summary>
Public Class STP08STests
    Inherits StoreFormTest

    ''' <summary>A personal item (its number in the form's mask) lent to a new employee by a withdrawal of
    ''' the accounting month's first day: its PS_WITHDRAW line and open tracking row.</summary>
    Private Shared Function NewLentItem() As String()
        Dim emp = NewKey("E", 8), g = NewKey("G", 8)
        Dim pcode = NewProduct("Coat")
        ' Nine digits and "-01000", for example "123456789-01000".
        Dim obj = RandomNumber(100000000, 999999999).ToString() & "-01000"
        ' "0101", "4" and three digits, for example "01014123".
        Dim refno = "0101" & "4" & RandomNumber(100, 999)
        ' The withdrawal is dated the first day of the accounting month.
        Dim issued = New Date(ACC_YEAR, ACC_MONTH, 1)
        App.Scalar("INSERT INTO PS_DEPARTMENT (GCODE, GNAME) VALUES (@p0, 'Dept 11')", g)
        App.Scalar("INSERT INTO PS_EMPLOYEE (PCODE, PNAME, GCODE) VALUES (@p0, 'Malee', @p1)", emp, g)
        ' The item is held by the new employee under the new department, issued on that first day.
        App.Scalar("INSERT INTO PS_PERSON_STUFF (OBJECT_NO, PCODE, OBJECT_NAME, CURRENT_PRC, EMPLOYEE, GCODE, ISSUE_NO, ISSUE_DATE) VALUES (@p0, @p1, 'Coat', 80, @p2, @p3, 'I1', @p4)", obj, pcode, emp, g, issued)
        ' The matching PS_WITHDRAW line of issue type '4'.
        App.Scalar("INSERT INTO PS_WITHDRAW (REFNO, [YEAR], ISSUE_TYPE, OBJECT_NO, PCODE, EMPLOYEE, GCODE, ISSUE_DATE, ISSUE_NO) VALUES (@p0, @p1, '4', @p2, @p3, @p4, @p5, @p6, 'I1')", refno, ACC_YEAR, obj, pcode, emp, g, issued)
        ' An open tracking row with status WITHDRAW.
        App.Scalar("INSERT INTO PS_WITHDRAW_TRACKING (REFNO, [YEAR], OBJECT_NO, PCODE, EMP_CODE, STATUS, WITHDRAW_DATE) VALUES (@p0, @p1, @p2, @p3, @p4, 'WITHDRAW', @p5)", refno, ACC_YEAR, obj, pcode, emp, issued)
        Return {emp, g, obj, pcode}
    End Function

    <Fact>
    Public Sub ItemIsReturnedToTheStoreAndTheReturnUndone()
        Dim main = App.Main()
        Dim k = NewLentItem()
        Dim f = App.Open(Of STP08S)(main.mnuSTP08S)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       Assert.False(main.mnuSTP08S.Enabled)
                       TypeIn(f.TbxSDate, PeriodDay(Date.Today.Day), f.TbxOBJECT_NO)
                       ' The item number loads holder, name and item; the return date defaults to
                       ' the slip date and the button reads as a return.
                       TypeIn(f.TbxOBJECT_NO, k(2), f.rdoType)
                       Assert.Equal(k(0), f.TbxEMP_CODE.Text)
                       Assert.Equal("Malee", f.TbxEMP_NAME.Text)
                       Assert.Equal("Coat", f.TbxOBJECT_NAME.Text)
                       Assert.Equal(PeriodDay(Date.Today.Day), f.TbxRETURN_DATE.Text)
                       Assert.Equal("คืนวัสดุ", f.btnSAVE.Text)
                       f.ChkDAMAGE_FLAG.Checked = True
                       f.btnSAVE.PerformClick()
                   End Sub)
            Assert.Equal("บันทึกข้อมูลเรียบร้อย", UI.LastSaid())
            ' The return puts the item under '1300', sets DAMAGE_FLAG '*', and marks the tracking
            ' row DAMAGE.
            Assert.Equal("1300", App.Scalar("SELECT GCODE FROM PS_PERSON_STUFF WHERE OBJECT_NO = @p0", k(2)))
            Assert.Equal("*", App.Scalar("SELECT DAMAGE_FLAG FROM PS_PERSON_STUFF WHERE OBJECT_NO = @p0", k(2)))
            Assert.Equal("DAMAGE", App.Scalar("SELECT STATUS FROM PS_WITHDRAW_TRACKING WHERE OBJECT_NO = @p0", k(2)))
            UI.Run(Sub()
                       ' Index 1 switches to undoing a return: the button text changes and the
                       ' form shows the holder's department and the damage flag.
                       f.rdoType.SelectedIndex = 1
                       Assert.Equal("ยกเลิกการคืนวัสดุ", f.btnSAVE.Text)
                       Assert.Equal(k(1), f.TbxGCODE.Text)
                       Assert.True(f.ChkDAMAGE_FLAG.Checked)
                       f.btnSAVE.PerformClick()
                   End Sub)
            Assert.Equal("บันทึกข้อมูลเรียบร้อย", UI.LastSaid())
            ' The undo restores holder and department, clears DAMAGE_FLAG and sets the tracking
            ' row back to WITHDRAW.
            Assert.Equal(k(0), App.Scalar("SELECT EMPLOYEE FROM PS_PERSON_STUFF WHERE OBJECT_NO = @p0", k(2)))
            Assert.Equal(k(1), App.Scalar("SELECT GCODE FROM PS_PERSON_STUFF WHERE OBJECT_NO = @p0", k(2)))
            Assert.IsType(Of DBNull)(App.Scalar("SELECT DAMAGE_FLAG FROM PS_PERSON_STUFF WHERE OBJECT_NO = @p0", k(2)))
            Assert.Equal("WITHDRAW", App.Scalar("SELECT STATUS FROM PS_WITHDRAW_TRACKING WHERE OBJECT_NO = @p0", k(2)))
        Finally
            UI.Run(Sub() f.Close())
        End Try
        UI.Run(Sub() Assert.True(main.mnuSTP08S.Enabled))
    End Sub

    <Fact>
    Public Sub ItemsInTheStoreUnknownOrNotReturnedAndEarlyDatesAreRefused()
        Dim main = App.Main()
        Dim k = NewLentItem()
        Dim inStore = NewLentItem()
        ' The second item is put back into the store: '1300' and no employee.
        App.Scalar("UPDATE PS_PERSON_STUFF SET GCODE = '1300', EMPLOYEE = NULL WHERE OBJECT_NO = @p0", inStore(2))
        Dim f = App.Open(Of STP08S)(main.mnuSTP08S)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       TypeIn(f.TbxSDate, PeriodDay(Date.Today.Day), f.TbxOBJECT_NO)
                       ' An item already in the store is refused and the save button disabled.
                       TypeIn(f.TbxOBJECT_NO, inStore(2), f.rdoType)
                       Assert.Equal("ของใช้ส่วนตัวนี้ ยังอยู่ใน STORE คืนไม่ได้", UI.LastSaid())
                       Assert.False(f.btnSAVE.Enabled)
                       ' An unknown item number is refused.
                       TypeIn(f.TbxOBJECT_NO, "000000000-00000", f.rdoType)
                       Assert.Equal("ไม่มีเลขที่วัสดุนี้ ", UI.LastSaid())
                       ' Undoing the return of an item not yet returned is refused; switching back
                       ' to index 0 enables the save again.
                       f.rdoType.SelectedIndex = 1
                       TypeIn(f.TbxOBJECT_NO, k(2), f.rdoType)
                       Assert.Equal("ของใช้ส่วนตัวนี้ยังไม่ได้คืนเข้า STORE ไม่สามารถยกเลิกการคืนได้", UI.LastSaid())
                       Assert.False(f.btnSAVE.Enabled)
                       f.rdoType.SelectedIndex = 0
                       Assert.True(f.btnSAVE.Enabled)
                       ' A return dated before the withdrawal is refused.
                       f.TbxISSUE_DATE.Text = PeriodDay(28)
                       f.TbxRETURN_DATE.Text = PeriodDay(1)
                       f.btnSAVE.PerformClick()
                       ' A return dated the 1st against an issue dated the 28th is refused.
                       Assert.Equal("วันที่เบิก ห้ามน้อยกว่า วันที่คืน", UI.LastSaid())
                   End Sub)
            ' The refused save left the item's department unchanged.
            Assert.Equal(k(1), App.Scalar("SELECT GCODE FROM PS_PERSON_STUFF WHERE OBJECT_NO = @p0", k(2)))
            ' An item already returned to the store is not returned again.
            App.Scalar("UPDATE PS_PERSON_STUFF SET GCODE = '1300', EMPLOYEE = NULL, RETURN_DATE = ISSUE_DATE, RETURN_BY = EMPLOYEE WHERE OBJECT_NO = @p0", k(2))
            UI.Run(Sub()
                       TypeIn(f.TbxSDate, PeriodDay(Date.Today.Day), f.TbxOBJECT_NO)
                       TypeIn(f.TbxOBJECT_NO, k(2), f.rdoType)
                       f.btnSAVE.PerformClick()
                       ' Saving the return of an item already returned is refused.
                       Assert.StartsWith("เลขที่นี้ได้คืนของเรียบร้อยแล้ว", UI.LastSaid())
                   End Sub)
            ' The item stays under '1300'.
            Assert.Equal("1300", App.Scalar("SELECT GCODE FROM PS_PERSON_STUFF WHERE OBJECT_NO = @p0", k(2)))
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub
End Class

''' <summary>
''' Tests for STP10, which lists a month's balance per product, saves it as the next month's
''' opening, carries December into January of the next year, and disables saving for a locked month.
''' </summary>
Public Class STP10Tests
    Inherits StoreFormTest

    ''' <summary>A product brought into March of the year with 10, receiving 5 and 3 and issuing 4 in March.</summary>
    Private Shared Function NewMarchMoves(ByVal year As Integer) As String
        ' The opening of 10, receipts of 5 and 3, and an issue of 4 give 10 + 5 + 3 − 4 = 14.
        Dim pcode = NewProduct("Wire")
        ' A March opening of 10 at price 5 for the chosen past year.
        App.Scalar("INSERT INTO PS_STOCK_REMAIN (PCODE, [YEAR], MAR_QTY, MAR_PRC) VALUES (@p0, @p1, 10, 5)", pcode, year)
        App.Scalar("INSERT INTO PS_RECEIVE ([YEAR], [MONTH], REFNO, ITEM, PCODE, PQTY, PPRC, GCODE) VALUES (@p0, 3, '0301501', '1', @p1, 5, 7, '1300')", year, pcode)
        App.Scalar("INSERT INTO PS_RECEIVE ([YEAR], [MONTH], REFNO, ITEM, PCODE, PQTY, PPRC, GCODE) VALUES (@p0, 3, '0302501', '1', @p1, 3, 7, '1300')", year, pcode)
        App.Scalar("INSERT INTO PS_WITHDRAW (REFNO, [YEAR], [MONTH], PCODE, ISSUE_QTY, OBJECT_PRC, ISSUE_TYPE) VALUES ('03053501', @p0, 3, @p1, 4, 6, '3')", year, pcode)
        Return pcode
    End Function

    <Fact>
    Public Sub MonthBalanceIsListedAndKeptAsNextMonthsOpening()
        Dim main = App.Main()
        Dim year = NewPastYear()
        Dim pcode = NewMarchMoves(year)
        Dim f = App.Open(Of STP10)(main.mnuSTP10)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       Assert.False(main.mnuSTP10.Enabled)
                       ' Typing 3 shows the month's name in TbxMonthName.
                       TypeIn(f.TbxMonth, "3", f.TbxYear)
                       Assert.Equal("มีนาคม", f.TbxMonthName.Text)
                       TypeIn(f.TbxYear, year.ToString(), f.TbxBPcode)
                       TypeIn(f.TbxBPcode, pcode, f.TbxEPcode)
                       TypeIn(f.TbxEPcode, pcode, f.btnSearch)
                       f.btnSearch.PerformClick()
                       ' The single listed row has a balance of 14.
                       Assert.Equal(14D, CDec(f.DataTable1.Rows.Cast(Of DataRow)().Single()("BAL")))
                       Assert.IsType(Of STR20_Report)(f.ReportViewerMini1.CrystalReportViewer1.ReportSource)
                       Assert.True(f.btnSAVE.Enabled)
                       ' Saving writes the 14 to APR_QTY.
                       f.btnSAVE.PerformClick()
                   End Sub)
            Assert.Equal("บันทึกข้อมูลเรียบร้อย", UI.LastSaid())
            Assert.Equal(14D, CDec(StockColumn(pcode, year, "APR_QTY")))
        Finally
            UI.Run(Sub() f.Close())
        End Try
        UI.Run(Sub() Assert.True(main.mnuSTP10.Enabled))
    End Sub

    <Fact>
    Public Sub DecemberGoesToJanuaryOfTheNextYearAndALockedMonthCannotBeSaved()
        Dim main = App.Main()
        Dim year = NewPastYear()
        Dim pcode = NewProduct("Cable")
        ' A December opening of 7 in the chosen year.
        App.Scalar("INSERT INTO PS_STOCK_REMAIN (PCODE, [YEAR], DEC_QTY) VALUES (@p0, @p1, 7)", pcode, year)
        ' The next year's row already exists to receive January's opening.
        App.Scalar("INSERT INTO PS_STOCK_REMAIN (PCODE, [YEAR]) VALUES (@p0, @p1)", pcode, year + 1)
        App.Scalar("INSERT INTO PS_RECEIVE ([YEAR], [MONTH], REFNO, ITEM, PCODE, PQTY, GCODE) VALUES (@p0, 12, '1201501', '1', @p1, 2, '1300')", year, pcode)
        Dim f = App.Open(Of STP10)(main.mnuSTP10)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       ' The search asks for the month first, then the year.
                       f.btnSearch.PerformClick()
                       Assert.Equal("กรุณากรอก [เดือน]", UI.LastSaid())
                       TypeIn(f.TbxMonth, "12", f.TbxYear)
                       f.btnSearch.PerformClick()
                       Assert.Equal("กรุณากรอก [ปีค.ศ.]", UI.LastSaid())
                       TypeIn(f.TbxYear, year.ToString(), f.TbxBPcode)
                       TypeIn(f.TbxBPcode, pcode, f.TbxEPcode)
                       TypeIn(f.TbxEPcode, pcode, f.btnSearch)
                       f.btnSearch.PerformClick()
                       f.btnSAVE.PerformClick()
                   End Sub)
            Assert.Equal("บันทึกข้อมูลเรียบร้อย", UI.LastSaid())
            ' 7 plus 2 received in December is 9, saved as the next year's JAN_QTY.
            Assert.Equal(9D, CDec(StockColumn(pcode, year + 1, "JAN_QTY")))
            ' A lock on month 11 disables saving for that month only; month 10 leaves it enabled.
            App.Scalar("INSERT INTO PS_STORE_YEARMONTH_LOCK ([YEAR], [MONTH], LOCK_FLAG) VALUES (@p0, 11, '*')", year)
            UI.Run(Sub()
                       TypeIn(f.TbxMonth, "11", f.TbxYear)
                       Assert.False(f.btnSAVE.Enabled)
                       TypeIn(f.TbxMonth, "10", f.TbxYear)
                       Assert.True(f.btnSAVE.Enabled)
                   End Sub)
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub
End Class

''' <summary>
''' Tests for the month-end process STR29, which keeps closing balances as the next month's opening,
''' locks the month, logs the run, and carries December into the next year's rows.
''' </summary>
Public Class STR29Tests
    Inherits StoreFormTest

    <Fact>
    Public Sub MonthEndKeepsClosingBalancesAndLocksTheMonth()
        Dim main = App.Main()
        Dim year = NewPastYear()
        Dim pcode = NewProduct("Pipe")
        ' A March opening of 10 at price 5.
        App.Scalar("INSERT INTO PS_STOCK_REMAIN (PCODE, [YEAR], MAR_QTY, MAR_PRC) VALUES (@p0, @p1, 10, 5)", pcode, year)
        ' March receipt of 10 at price 7.
        App.Scalar("INSERT INTO PS_RECEIVE ([YEAR], [MONTH], REFNO, ITEM, PCODE, PQTY, PPRC, GCODE) VALUES (@p0, 3, '0301501', '1', @p1, 10, 7, '1300')", year, pcode)
        ' March issue of 4 at price 6.
        App.Scalar("INSERT INTO PS_WITHDRAW (REFNO, [YEAR], [MONTH], PCODE, ISSUE_QTY, OBJECT_PRC, ISSUE_TYPE) VALUES ('03053501', @p0, 3, @p1, 4, 6, '3')", year, pcode)
        Dim f = App.Open(Of STR29)(main.mnuSTR29)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       Assert.False(main.mnuSTR29.Enabled)
                       ' A year without a month is refused.
                       TypeIn(f.TbxYear, year.ToString(), f.TbxMonth)
                       f.btnPROCESS.PerformClick()
                       Assert.Equal("กรุณากรอก [ประจำเดือน]", UI.LastSaid())
                       TypeIn(f.TbxMonth, "3", f.TbxYear)
                       f.btnPROCESS.PerformClick()
                   End Sub)
            Assert.Equal("ประมวลผลเรียบร้อย", UI.LastSaid())
            ' 10 + 10 − 4 = 16.
            Assert.Equal(16D, CDec(StockColumn(pcode, year, "APR_QTY")))
            ' The price comes out as 6: (10 × 5 + 10 × 7) / 20 = 120 / 20 = 6, which equals (120 −
            ' 4 × 6) / 16 = 96 / 16 = 6.
            Assert.Equal(6D, CDec(StockColumn(pcode, year, "APR_PRC")))
            ' The run locks March of the year and writes one PS_STOCK_LOG row for it.
            Assert.Equal("*", App.Scalar("SELECT LOCK_FLAG FROM PS_STORE_YEARMONTH_LOCK WHERE [YEAR] = @p0 AND [MONTH] = 3", year))
            Assert.Equal(1, CInt(App.Scalar("SELECT COUNT(*) FROM PS_STOCK_LOG WHERE UPDATE_YEAR = @p0 AND UPDATE_MONTH = 3", year)))
            UI.Run(Sub()
                       ' A second run on the locked month is refused.
                       f.btnPROCESS.PerformClick()
                       Assert.Equal("ข้อมูลของ เดือน-ปี นี้ถูกประมวลผลแล้ว ไม่สามารถประมวลได้อีก", UI.LastSaid())
                       ' Print shows STR29_Report with MONTH 3 and the year, both passed as
                       ' Double.
                       f.btnPRINT.PerformClick()
                       Assert.IsType(Of STR29_Report)(f.ReportViewerMini1.CrystalReportViewer1.ReportSource)
                       Dim values = f.ReportViewerMini1.CrystalReportViewer1.ParameterFieldInfo.Cast(Of CrystalDecisions.Shared.ParameterField)().ToDictionary(
                           Function(p) p.ParameterFieldName, Function(p) CType(p.CurrentValues(0), CrystalDecisions.Shared.ParameterDiscreteValue).Value)
                       Assert.Equal(3.0, values("MONTH"))
                       Assert.Equal(CDbl(year), values("YEAR"))
                   End Sub)
        Finally
            UI.Run(Sub() f.Close())
        End Try
        UI.Run(Sub() Assert.True(main.mnuSTR29.Enabled))
    End Sub

    <Fact>
    Public Sub DecemberClosesTheYearIntoTheNextYearsRows()
        Dim main = App.Main()
        Dim year = NewPastYear()
        ' fresh has no next-year row; carried already has one.
        Dim fresh = NewProduct("Hose"), carried = NewProduct("Clamp")
        ' fresh closes December with 5 at 2, last moved on 3 December.
        App.Scalar("INSERT INTO PS_STOCK_REMAIN (PCODE, [YEAR], DEC_QTY, DEC_PRC, STOCK_QTY, AVR_PRC, LAST_DATE) VALUES (@p0, @p1, 5, 2, 5, 2, @p2)", fresh, year, New Date(year, 12, 3))
        App.Scalar("INSERT INTO PS_STOCK_REMAIN (PCODE, [YEAR], DEC_QTY, DEC_PRC, STOCK_QTY, AVR_PRC, LAST_DATE) VALUES (@p0, @p1, 8, 3, 8, 3, @p2)", carried, year, New Date(year, 11, 20))
        ' carried's next-year row starts with JAN_QTY 1, which the run replaces.
        App.Scalar("INSERT INTO PS_STOCK_REMAIN (PCODE, [YEAR], JAN_QTY) VALUES (@p0, @p1, 1)", carried, year + 1)
        Dim f = App.Open(Of STR29)(main.mnuSTR29)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       TypeIn(f.TbxYear, year.ToString(), f.TbxMonth)
                       TypeIn(f.TbxMonth, "12", f.TbxYear)
                       f.btnPROCESS.PerformClick()
                   End Sub)
            Assert.Equal("ประมวลผลเรียบร้อย", UI.LastSaid())
            ' fresh's year closes with 5, and a new next-year row opens with 5 and its LAST_DATE.
            Assert.Equal(5D, CDec(StockColumn(fresh, year, "EOY_QTY")))
            Assert.Equal(5D, CDec(StockColumn(fresh, year + 1, "JAN_QTY")))
            Assert.Equal(New Date(year, 12, 3), CDate(StockColumn(fresh, year + 1, "LAST_DATE")))
            Assert.Equal(8D, CDec(StockColumn(carried, year, "EOY_QTY")))
            ' carried's existing next-year row gets January 8 at price 3, replacing the 1.
            Assert.Equal(8D, CDec(StockColumn(carried, year + 1, "JAN_QTY")))
            Assert.Equal(3D, CDec(StockColumn(carried, year + 1, "JAN_PRC")))
            ' The next year's EOY_QTY stays NULL: only the closed year gets an end-of-year
            ' quantity.
            Assert.IsType(Of DBNull)(StockColumn(carried, year + 1, "EOY_QTY"))
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub
End Class

''' <summary>
''' Tests for STP11, where a year's opening quantities are listed for a product range, typed in and
''' saved to the current stock and January.
''' </summary>
Public Class STP11Tests
    Inherits StoreFormTest

    <Fact>
    Public Sub YearOpeningQuantitiesAreTypedInAndKept()
        Dim main = App.Main()
        Dim year = NewPastYear()
        Dim pcode = NewProduct("Brush")
        ' Stock and end-of-year quantity are both 3, at price 4.
        App.Scalar("INSERT INTO PS_STOCK_REMAIN (PCODE, [YEAR], STOCK_QTY, EOY_QTY, AVR_PRC) VALUES (@p0, @p1, 3, 3, 4)", pcode, year)
        Dim f = App.Open(Of STP11)(main.mnuSTP11)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       Assert.False(main.mnuSTP11.Enabled)
                       ' A search without a starting product code is refused.
                       f.btnSearch.PerformClick()
                       Assert.Equal("กรุณากรอกรหัสแยกประเภทเริ่มต้น", UI.LastSaid())
                       TypeIn(f.TbxBPcode, pcode, f.TbxEPcode)
                       TypeIn(f.TbxEPcode, pcode, f.TbxYear)
                       TypeIn(f.TbxYear, year.ToString(), f.btnSearch)
                       f.btnSearch.PerformClick()
                       Assert.Equal(1, f.DataTable1.Rows.Count)
                       ' The listed opening quantity is 3.
                       Assert.Equal(3D, CDec(f.DataTable1.Rows(0)("PBQTY")))
                       f.GridView1.FocusedRowHandle = 0
                       ' 12 is typed over the 3.
                       TypeCell(f.GridView1, "PBQTY", "12")
                       f.btnSAVE.PerformClick()
                       Assert.Equal(12D, CDec(f.DataTable1.Rows(0)("PBQTY")))
                   End Sub)
            Assert.Equal("บันทึกข้อมูลเรียบร้อย", UI.LastSaid())
            ' The 12 is saved to both STOCK_QTY and JAN_QTY.
            Assert.Equal(12D, CDec(StockColumn(pcode, year, "STOCK_QTY")))
            Assert.Equal(12D, CDec(StockColumn(pcode, year, "JAN_QTY")))
            UI.Run(Sub()
                       f.btnCLEAR.PerformClick()
                       ' After Clear, a save asks for the starting code again.
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอกรหัสแยกประเภทเริ่มต้น", UI.LastSaid())
                   End Sub)
        Finally
            UI.Run(Sub() f.Close())
        End Try
        UI.Run(Sub() Assert.True(main.mnuSTP11.Enabled))
    End Sub
End Class

''' <summary>
''' Tests for the stock count form STP11_1, which saves a counted quantity as current stock and the
''' month's opening and keeps the old quantity in history.
''' </summary>
Public Class STP11_1Tests
    Inherits StoreFormTest

    <Fact>
    Public Sub CountedStockIsKeptWithItsHistoryAndTheMonthsOpening()
        Dim main = App.Main()
        Dim pcode = NewProduct("Saw blade")
        ' Stock of 20 at average price 9.
        App.Scalar("INSERT INTO PS_STOCK_REMAIN (PCODE, [YEAR], STOCK_QTY, AVR_PRC) VALUES (@p0, @p1, 20, 9)", pcode, ACC_YEAR)
        Dim counted = PeriodDay(Date.Today.Day)
        Dim f = App.Open(Of STP11_1)(main.mnuSTP11_1)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       Assert.False(main.mnuSTP11_1.Enabled)
                       ' The year box starts at the accounting year.
                       Assert.Equal(ACC_YEAR.ToString(), f.TbxYear.Text)
                       TypeIn(f.tbxBPCODE.popupTextbox, pcode, f.tbxEPCODE.popupTextbox)
                       TypeIn(f.tbxEPCODE.popupTextbox, pcode, f.TbxSDate)
                       ' The search asks for the count date, then the month to adjust.
                       f.btnSearch.PerformClick()
                       Assert.Equal("กรุณาระบุวันที่ check stock", UI.LastSaid())
                       TypeIn(f.TbxSDate, counted, f.TbxMonthBF)
                       f.btnSearch.PerformClick()
                       Assert.Equal("กรุณากรอกปรับยอดยกมาเดือน", UI.LastSaid())
                       TypeIn(f.TbxMonthBF, ACC_MONTH.ToString(), f.TbxYearBF)
                       ' An adjustment year other than the year box is refused, and saving is
                       ' disabled until it matches.
                       TypeIn(f.TbxYearBF, (ACC_YEAR - 1).ToString(), f.TbxMonthBF)
                       Assert.Equal("กรอกปีที่ต้องการปรับยอด ไม่ตรงกับช่อง ปีค.ศ.", UI.LastSaid())
                       Assert.False(f.btnSAVE.Enabled)
                       TypeIn(f.TbxYearBF, ACC_YEAR.ToString(), f.TbxMonthBF)
                       Assert.True(f.btnSAVE.Enabled)
                       f.btnSearch.PerformClick()
                       ' The grid shows the old quantity of 20.
                       Assert.Equal(20D, CDec(f.DataTable1.Rows.Cast(Of DataRow)().Single()("OLD_ST_QTY")))
                       f.GridView1.FocusedRowHandle = 0
                       ' 17 is the counted quantity.
                       TypeCell(f.GridView1, "ST_QTY", "17")
                       ' A count date moved to another year after the search is not saved.
                       TypeIn(f.TbxSDate, counted.Substring(0, 6) & (ACC_YEAR - 1).ToString(), f.TbxMonthBF)
                       f.btnSAVE.PerformClick()
                       Assert.Equal("[ช่องปีค.ศ.] และ [ปีของช่อง วันที่ check stock] ไม่ตรงกัน", UI.LastSaid())
                       ' The count date is restored before the save.
                       TypeIn(f.TbxSDate, counted, f.TbxMonthBF)
                       f.btnSAVE.PerformClick()
                       ' The grid keeps 20 as the old quantity and 17 as the counted one.
                       Assert.Equal(20D, CDec(f.DataTable1.Rows(0)("OLD_ST_QTY")))
                       Assert.Equal(17D, CDec(f.DataTable1.Rows(0)("ST_QTY")))
                   End Sub)
            Assert.Equal("บันทึกข้อมูลเรียบร้อย", UI.LastSaid())
            Assert.Equal(17D, CDec(StockColumn(pcode, ACC_YEAR, "STOCK_QTY")))
            ' The month's column prefix; for example, ACC_MONTH 3 gives "MAR".
            Dim month = {"JAN", "FEB", "MAR", "APR", "MAY", "JUN", "JUL", "AUG", "SEP", "OCT", "NOV", "DEC"}(ACC_MONTH - 1)
            Assert.Equal(17D, CDec(StockColumn(pcode, ACC_YEAR, month & "_QTY")))
            ' The month's price is the 9 from AVR_PRC; the count changes only quantities.
            Assert.Equal(9D, CDec(StockColumn(pcode, ACC_YEAR, month & "_PRC")))
            ' History keeps the 20 the count replaced.
            Assert.Equal(20D, CDec(App.Scalar("SELECT OLD_QTY FROM PS_STOCK_HISTORY WHERE PCODE = @p0", pcode)))
        Finally
            UI.Run(Sub() f.Close())
        End Try
        UI.Run(Sub() Assert.True(main.mnuSTP11_1.Enabled))
    End Sub
End Class

''' <summary>
''' Tests for STP13, which moves personal items to their holders' current departments for a range of
''' employee codes.
''' </summary>
Public Class STP13Tests
    Inherits StoreFormTest

    <Fact>
    Public Sub ItemsFollowTheirHoldersToTheirNewDepartments()
        Dim main = App.Main()
        ' Both employees work in newDept, while their items below are still under oldDept.
        Dim emp = "9" & NewKey("", 7), other = "0" & NewKey("", 7)
        Dim oldDept = NewKey("G", 8), newDept = NewKey("G", 8)
        App.Scalar("INSERT INTO PS_EMPLOYEE (PCODE, PNAME, GCODE) VALUES (@p0, 'Moved', @p1)", emp, newDept)
        App.Scalar("INSERT INTO PS_EMPLOYEE (PCODE, PNAME, GCODE) VALUES (@p0, 'Outside', @p1)", other, newDept)
        Dim held = NewKey("O"), outside = NewKey("O")
        App.Scalar("INSERT INTO PS_PERSON_STUFF (OBJECT_NO, EMPLOYEE, GCODE) VALUES (@p0, @p1, @p2)", held, emp, oldDept)
        App.Scalar("INSERT INTO PS_PERSON_STUFF (OBJECT_NO, EMPLOYEE, GCODE) VALUES (@p0, @p1, @p2)", outside, other, oldDept)
        Dim f = App.Open(Of STP13)(main.mnuSTP13)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       Assert.False(main.mnuSTP13.Enabled)
                       TypeIn(f.TbxBeginCode, emp, f.TbxEndCode)
                       ' Begin and end are both emp, so the range covers only that one employee.
                       TypeIn(f.TbxEndCode, emp, f.btnSAVE)
                       f.btnSAVE.PerformClick()
                       ' The begin code box is emptied after the save.
                       Assert.Equal("", f.TbxBeginCode.Text)
                   End Sub)
            Assert.Equal("เปลี่ยนแปลงหน่วยงานพนักงานในรายการของใช้ส่วนตัวเรียบร้อย", UI.LastSaid())
            Assert.Equal(newDept, App.Scalar("SELECT GCODE FROM PS_PERSON_STUFF WHERE OBJECT_NO = @p0", held))
            ' The other employee's item, outside the range, keeps oldDept.
            Assert.Equal(oldDept, App.Scalar("SELECT GCODE FROM PS_PERSON_STUFF WHERE OBJECT_NO = @p0", outside))
        Finally
            UI.Run(Sub() f.Close())
        End Try
        UI.Run(Sub() Assert.True(main.mnuSTP13.Enabled))
    End Sub
End Class

''' <summary>
''' Tests for STP00, which lists a year's twelve store months and saves their lock flags.
''' </summary>
Public Class STP00Tests
    Inherits StoreFormTest

    <Fact>
    Public Sub StoreMonthsAreLockedAndUnlocked()
        Dim main = App.Main()
        Dim year = NewPastYear()
        ' Twelve lock rows for the year, with only March flagged.
        For m = 1 To 12
            App.Scalar("INSERT INTO PS_STORE_YEARMONTH_LOCK ([YEAR], [MONTH], LOCK_FLAG) VALUES (@p0, @p1, CASE WHEN @p1 = 3 THEN '*' END)", year, m)
        Next
        Dim f = App.Open(Of STP00)(main.mnuSTP00)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       Assert.False(main.mnuSTP00.Enabled)
                       ' The year box starts at the calendar year of Date.Now.
                       Assert.Equal(Date.Now.Year.ToString(), f.TbxYear.Text)
                       TypeIn(f.TbxYear, year.ToString(), f.btnSAVE)
                       Assert.Equal(12, f.DataTable1.Rows.Count)
                       ' Row 2 is March, since rows are counted from 0.
                       Assert.Equal("*", f.GridView1.GetRowCellValue(2, "LOCK_FLAG"))
                       ' March is unlocked and April, row 3, locked.
                       f.GridView1.SetRowCellValue(2, f.GridView1.Columns("LOCK_FLAG"), DBNull.Value)
                       f.GridView1.SetRowCellValue(3, f.GridView1.Columns("LOCK_FLAG"), "*")
                       f.btnSAVE.PerformClick()
                   End Sub)
            Assert.Equal("บันทึกข้อมูลเรียบร้อยแล้ว", UI.LastSaid())
            ' Only month 4 is locked afterwards.
            Assert.Equal("4", CStr(App.Scalar("SELECT STRING_AGG(CONVERT(VARCHAR(2), [MONTH]), ',') FROM PS_STORE_YEARMONTH_LOCK WHERE [YEAR] = @p0 AND LOCK_FLAG = '*'", year)))
            ' The March row changed by the save records USER_ID "ADMIN".
            Assert.Equal("ADMIN", App.Scalar("SELECT [USER_ID] FROM PS_STORE_YEARMONTH_LOCK WHERE [YEAR] = @p0 AND [MONTH] = 3", year))
        Finally
            UI.Run(Sub() f.Close())
        End Try
        ' The function form of UI.Run hands back the menu item's Enabled value for the assertion.
        Assert.True(UI.Run(Function() main.mnuSTP00.Enabled))
    End Sub
End Class
