' The procurement forms: each opened from its main-menu item, its job done through
' the form, then the rules its code checks.

''' <summary>Reference rows and printouts of the procurement tests.</summary>
Friend Module ProcurementData
    ''' <summary>A purchase type, employee, department and vendor, each under key k.</summary>
    Public Sub PsRefs(ByVal k As String)
        ' Each reference row is keyed by k and named with a fixed prefix plus k, so later checks
        ' can compare a shown name with a string such as "Type " & k. The arguments after the SQL
        ' fill @p0 onward in order, so one k fills every placeholder here.
        App.Scalar("INSERT INTO PS_PSTYPE (PS_CODE, PS_NAME) VALUES (@p0, 'Type ' + @p0)", k)
        App.Scalar("INSERT INTO PS_EMPLOYEE (PCODE, PNAME) VALUES (@p0, 'Emp ' + @p0)", k)
        App.Scalar("INSERT INTO PS_DEPARTMENT (GCODE, GNAME) VALUES (@p0, 'Dept ' + @p0)", k)
        ' The vendor charges VAT ('*') at 7 percent. The order and bill tests rely on this rate
        ' when they expect 100 to become 107, or 400 to carry 28 of VAT. The abbreviation column
        ' VABV holds k itself, not a name.
        App.Scalar("INSERT INTO PS_VENDER (VCODE, VNAME, VABV, VAT_FLAG, VAT_PCT) VALUES (@p0, 'Vendor ' + @p0, @p0, '*', 7)", k)
    End Sub

    ''' <summary>An order po of vendor k with lines of 10 units at 20 (product k with account k).</summary>
    Public Sub PsOrder(ByVal k As String, ByVal po As String, ByVal lines As Integer)
        ' The account and the product are both keyed by k, and the product points at the account
        ' through ACODE. A bill that takes one of these order lines therefore shows k as its
        ' account.
        App.Scalar("INSERT INTO PS_ACCCODE (ACODE, ANAME) VALUES (@p0, 'Acc ' + @p0)", k)
        App.Scalar("INSERT INTO PS_PRODUCT_CODE (PCODE, PNAME, PSIZE, PUNIT, ACODE) VALUES (@p0, 'Prod ' + @p0, 'S', 'PC', @p0)", k)
        ' Each pass adds order line i (1 to lines) under the same PO number, dated now and filed
        ' under ACC_YEAR and ACC_MONTH. Every line is 10 units at 20 with an amount of 200, so two
        ' lines make an order worth 400. Type, employee, department, vendor and product codes all
        ' take k; they name the rows PsRefs(k) and the two inserts above add.
        For i = 1 To lines
            App.Scalar("INSERT INTO PS_PURCHASE_ORDER (PO_NO, ITEM, YEAR, MONTH, PO_DATE, PS_CODE, EMP_CODE, GCODE, VCODE, UNIT_PRICE, " &
                       "PCODE, PNAME, PSIZE, PUNIT, PQTY, PPRC, PAMT) VALUES (@p0, @p1, @p2, @p3, GETDATE(), @p4, @p4, @p4, @p4, 'THB', " &
                       "@p4, 'Prod ' + @p4, 'S', 'PC', 10, 20, 200)", po, i, ACC_YEAR, ACC_MONTH, k)
        Next
    End Sub

    ''' <summary>Closes the windows that stand for a printout.</summary>
    Public Sub PsClosePrintouts()
        ' ToList copies the matching forms before any of them is closed. Closing a form removes it
        ' from Application.OpenForms, and changing that collection while it is being enumerated
        ' would throw. Only windows whose caption starts with "Print - " are closed.
        For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Text.StartsWith("Print - ")).ToList()
            f.Close()
        Next
    End Sub
End Module

''' <summary>
''' Drives the order form PSP01 from its menu item: entering and numbering an order, refusing bad
''' input, taking request lines, the printing that depends on approval, closing, cancelling, and the
''' month lock.
''' </summary>
Public Class PSP01Tests
    ''' <summary>Header and one line of a new order, typed as a user does (PO number left blank).</summary>
    Private Shared Sub TypeOrder(ByVal f As PSP01, ByVal k As String, ByVal currency As Integer)
        ' The order date is PeriodDay(15); the PO number box is not touched, so the number is
        ' given at save. Each TypeIn names the field and a second control. The four coded fields
        ' are typed into their popup's text box, all with the key whose rows PsRefs added.
        TypeIn(f.TbxPO_DATE, PeriodDay(15), f.TbxNeedDate)
        TypeIn(f.TbxPS_CODE.popupTextbox, k, f.TbxRefNo)
        TypeIn(f.TbxEmp_Code.popupTextbox, k, f.TbxRefNo)
        TypeIn(f.TbxGCode.popupTextbox, k, f.TbxRefNo)
        TypeIn(f.TbxVCode.popupTextbox, k, f.TbxRefNo)
        ' Index 0 makes a THB order, numbered as two-digit year, month and five digits. Index 1
        ' makes an import order, numbered PI plus year, month and three digits. The first two
        ' facts of this class check each series.
        f.CboUnitPrice.SelectedIndex = currency
        f.TbxVAT_PCT.EditValue = 7
        ' The grid gets focus before AddNewRow, so the new row is the focused one that the
        ' following SetFocusedRowCellValue calls fill.
        f.GridControl1.Focus()
        f.GridView1.AddNewRow()
        f.GridView1.SetFocusedRowCellValue("PNAME", "Bolt " & k)
        ' The quantity side and the pack side agree: 2 at 50 and 2 packs at 50 both come to 100,
        ' so the pack check on save passes. With 7 percent VAT, the order total is 107.
        f.GridView1.SetFocusedRowCellValue("PQTY", 2)
        f.GridView1.SetFocusedRowCellValue("PPRC", 50)
        f.GridView1.SetFocusedRowCellValue("ORDER_PACK_QTY", 2)
        f.GridView1.SetFocusedRowCellValue("PRICE_PER_PACK", 50)
        ' UpdateCurrentRow commits the new row to the grid's data. Without it, the save and the
        ' header totals would not see the line.
        f.GridView1.UpdateCurrentRow()
    End Sub

    <Fact>
    Public Sub NewOrderIsNumberedSavedFoundAgainPrintedAndCancelled()
        Dim main = App.Main()
        ' Each run gets its own key, so the rows typed and checked here don't meet rows left by
        ' other runs.
        Dim k = NewKey("P")
        PsRefs(k)
        ' The product row keyed k lets the PCODE cell typed below find a product. It carries no
        ' account, unlike the one PsOrder adds.
        App.Scalar("INSERT INTO PS_PRODUCT_CODE (PCODE, PNAME) VALUES (@p0, 'Prod ' + @p0)", k)
        Dim f = App.Open(Of PSP01)(main.mnuPSP01)
        Dim po As String = ""
        Try
            ' The record of shown messages is emptied first, so Said and LastSaid hold only what
            ' this run of the form shows.
            UI.ClearSaid()
            UI.Run(Sub()
                       ' While the form is open, its menu item is off. The check after the Finally
                       ' shows it is back on once the form is closed.
                       Assert.False(main.mnuPSP01.Enabled)
                       TypeOrder(f, k, 0)
                       TypeCell(f.GridView1, "PCODE", k)
                       ' An empty Said means that typing the header and the product code raised no
                       ' message at all.
                       Assert.Empty(UI.Said)
                       ' The vendor box is filled with the vendor's name ("Vendor " & k), not the
                       ' abbreviation k that PsRefs stored in VABV. The type name comes from
                       ' PS_PSTYPE.
                       Assert.Equal("Vendor " & k, f.TbxVABV.Text)
                       Assert.Equal("Type " & k, f.TbxPS_NAME.Text)
                       f.btnSAVE.PerformClick()
                       ' The number is read inside the UI run, after the save assigned it.
                       ' Reloading, the database checks and the cancellation all use it.
                       po = f.TbxPO_NO.Text
                   End Sub)
            Assert.Equal("บันทึกข้อมูลเรียบร้อยแล้ว", UI.LastSaid())
            ' A THB number is two-digit year, month, then five digits. For example, ACC_YEAR 2024
            ' and ACC_MONTH 3 give "2403" followed by five digits.
            Assert.Matches("^" & (ACC_YEAR Mod 100).ToString("00") & ACC_MONTH.ToString("00") & "[0-9]{5}$", po)
            Assert.Equal(100D, CDec(App.Scalar("SELECT PAMT FROM PS_PURCHASE_ORDER WHERE PO_NO = @p0 AND ITEM = 1", po)))
            UI.Run(Sub()
                       f.btnCLEAR.PerformClick()
                       ' An empty vendor box after Clear shows that the header was wiped, so the
                       ' values checked next can only come from the reload.
                       Assert.Equal("", f.TbxVCode.Text)
                       ' Typing the saved number into the PO box and leaving for the date reloads
                       ' the header and the single grid line.
                       TypeIn(f.TbxPO_NO.popupTextbox, po, f.TbxPO_DATE)
                       Assert.Equal(k, f.TbxVCode.Text)
                       Assert.Equal(PeriodDay(15), f.TbxPO_DATE.Text)
                       Assert.Equal(1, f.GridView1.RowCount)
                       Assert.Equal(100D, CDec(f.TbxPS_AMT.EditValue))
                       ' The net 100 plus VAT at 7 percent gives 107.
                       Assert.Equal(107D, CDec(f.TbxTOTAL_AMT.EditValue))
                       ' Print moves the form to its second tab. The mini viewer then holds a
                       ' POD_ENG_Report whose PO_NO parameter is the order's number.
                       f.BtnPrint.PerformClick()
                       Assert.Same(f.XtraTabPage2, f.XtraTabControl1.SelectedTabPage)
                       Dim report = DirectCast(f.ReportViewerMini1.CrystalReportViewer1.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
                       Assert.IsType(Of POD_ENG_Report)(report)
                       Assert.Equal(po, report.DataDefinition.ParameterFields.Single(Function(p) p.ParameterFieldName = "PO_NO").CurrentValues(0).Value)
                       ' Not approved yet: the order cannot be printed for the vendor.
                       Assert.False(f.BtnPrintPO.Enabled)
                       ' Cancelling the unapproved order deletes every one of its rows, as the
                       ' count of 0 after the run shows.
                       f.btnCANCEL.PerformClick()
                   End Sub)
            Assert.Equal("ลบข้อมูลเรียบร้อยแล้ว", UI.LastSaid())
            Assert.Equal(0L, CLng(App.Scalar("SELECT COUNT(*) FROM PS_PURCHASE_ORDER WHERE PO_NO = @p0", po)))
        Finally
            ' The form is closed in Finally, so a failed assertion doesn't leave it open with its
            ' menu item still disabled.
            UI.Run(Sub() f.Close())
        End Try
        UI.Run(Sub() Assert.True(main.mnuPSP01.Enabled))
    End Sub
    <Fact>
    Public Sub MissingFieldsBadLinesAndUnknownVendorAreRefused()
        Dim main = App.Main()
        Dim k = NewKey("P")
        PsRefs(k)
        Dim f = App.Open(Of PSP01)(main.mnuPSP01)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       ' Currency index 1 makes this an import order. The successful save at the
                       ' end proves it through the PI number series.
                       TypeOrder(f, k, 1)
                       ' A vendor code with "NO" in front names no vendor. The form says so and
                       ' empties the box, which the refused save below then relies on.
                       TypeIn(f.TbxVCode.popupTextbox, "NO" & k, f.TbxRefNo)
                       Assert.Equal("ไม่มีรหัสผู้ขายนี้", UI.LastSaid())
                       Assert.Equal("", f.TbxVCode.Text)
                       ' With the vendor empty, save stops at the vendor check. No number is
                       ' given, as the empty PO box checked further down shows.
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอก [สั่งร้าน] ก่อนสั่งบันทึก", UI.LastSaid())
                       TypeIn(f.TbxVCode.popupTextbox, k, f.TbxRefNo)
                       ' The type is cleared by setting Text directly rather than through TypeIn,
                       ' so only save's own check catches the empty type.
                       f.TbxPS_CODE.Text = ""
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอก ประเภทซื้อ ก่อนสั่งบันทึก", UI.LastSaid())
                       TypeIn(f.TbxPS_CODE.popupTextbox, k, f.TbxRefNo)
                       ' Packs at their price must come to the quantity at its price (within 5).
                       f.GridView1.SetFocusedRowCellValue("PRICE_PER_PACK", 60)
                       ' Two packs at 60 make 120, but 2 at 50 make 100. The gap of 20 is past the
                       ' allowed 5, so save refuses item 1.
                       f.btnSAVE.PerformClick()
                       Assert.Equal("Item ที่ 1กรุณากรอกจำนวนหรือราคาหน่วยย่อยให้ถูกต้อง ราคารวม จะต้องเท่ากับ [จำนวนหน่วยใหญ่xราคา/หน่วยใหญ่]", UI.LastSaid())
                       f.GridView1.SetFocusedRowCellValue("PRICE_PER_PACK", 50)
                       ' The pack price is set back so the pack check passes, and a quantity of 0
                       ' is then refused on its own.
                       f.GridView1.SetFocusedRowCellValue("PQTY", 0)
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอก [จำนวน] ในตารางให้ครบถ้วน และจำนวนห้ามติดลบ หรือเป็น 0", UI.LastSaid())
                       ' None of the refused saves gave the order a number.
                       Assert.Equal("", f.TbxPO_NO.Text)
                       ' An import order (not THB) is numbered in its own series.
                       f.GridView1.SetFocusedRowCellValue("PQTY", 2)
                       ' Once the quantity is 2 again, every check passes and the import order is
                       ' saved.
                       f.btnSAVE.PerformClick()
                       Assert.Equal("บันทึกข้อมูลเรียบร้อยแล้ว", UI.LastSaid())
                       ' An import number is PI, four-digit year, two-digit month and three
                       ' digits. For example, 2024 and 3 give "PI202403" plus three digits.
                       Assert.Matches("^PI" & ACC_YEAR.ToString("0000") & ACC_MONTH.ToString("00") & "[0-9]{3}$", f.TbxPO_NO.Text)
                   End Sub)
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub

    <Fact>
    Public Sub RequestLinesAreTakenIntoTheOrderOnce()
        Dim main = App.Main()
        Dim k = NewKey("Q")
        Dim ip = NewKey("IP", 10)
        ' REFER_PRC 12.5 is what a taken request line is priced at. A request line of 4 units is
        ' worth 4 × 12.5 = 50.
        App.Scalar("INSERT INTO PS_PRODUCT_CODE (PCODE, PNAME, PUNIT, REFER_PRC) VALUES (@p0, 'Prod ' + @p0, 'PC', 12.5)", k)
        For i = 1 To 2
            ' Two request lines, items 1 and 2, each ask for 4 units of product k (one BOX pack).
            App.Scalar("INSERT INTO PS_REQUEST (IP_NO, ITEM, PCODE, ORDER_QTY, ORDER_PACK_QTY, ORDER_UNIT) VALUES (@p0, @p1, @p2, 4, 1, 'BOX')", ip, i, k)
        Next
        Dim f = App.Open(Of PSP01)(main.mnuPSP01)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       ' The request number is typed, then Search lists the request's lines in the
                       ' lower grid, GridView2.
                       TypeIn(f.TbxReqNo.popupTextbox, ip, f.TbxRefNo)
                       f.BtnSearch.PerformClick()
                       Assert.Equal(2, f.GridView2.RowCount)
                       ' 4 × 12.5 = 50 for the first listed line.
                       Assert.Equal(50D, CDec(f.GridView2.GetRowCellValue(0, "PAMT")))
                       ' Select All moves both lines into the order grid and empties the search
                       ' grid. The net total becomes 2 × 50 = 100.
                       f.BtnSelectAll.PerformClick()
                       Assert.Equal(2, f.GridView1.RowCount)
                       Assert.Equal(0, f.GridView2.RowCount)
                       Assert.Equal(100D, CDec(f.TbxPS_AMT.EditValue))
                       ' The same request line cannot be taken twice.
                       TypeIn(f.TbxReqNo.popupTextbox, ip, f.TbxRefNo)
                       ' The second search lists the same two request lines again, because they
                       ' are not yet saved in any order.
                       f.BtnSearch.PerformClick()
                       f.BtnSelectAll.PerformClick()
                       Assert.Equal("รายการนี้ซ้ำกับ item ที่ 1", UI.LastSaid())
                       ' The refused Select All added nothing, so the order still has two lines.
                       Assert.Equal(2, f.GridView1.RowCount)
                   End Sub)
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub

    <Fact>
    Public Sub LinesBeforeATakenRequestLineAreMovedAndAFreshLineTakesAQuantity()
        Dim main = App.Main()
        Dim k = NewKey("Q")
        Dim ip = NewKey("IP", 10)
        App.Scalar("INSERT INTO PS_PRODUCT_CODE (PCODE, PNAME, PUNIT, REFER_PRC) VALUES (@p0, 'Prod ' + @p0, 'PC', 12.5)", k)
        For i = 1 To 2
            App.Scalar("INSERT INTO PS_REQUEST (IP_NO, ITEM, PCODE, ORDER_QTY, ORDER_PACK_QTY, ORDER_UNIT) VALUES (@p0, @p1, @p2, 4, 1, 'BOX')", ip, i, k)
        Next
        Dim f = App.Open(Of PSP01)(main.mnuPSP01)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       TypeIn(f.TbxReqNo.popupTextbox, ip, f.TbxRefNo)
                       f.BtnSearch.PerformClick()
                       ' Row 1 of the search grid is request item 2. Select takes only it, and it
                       ' becomes the first order line, with REQ_ITEM "2".
                       ClickGridRow(f.GridView2, 1)
                       f.BtnSelect.PerformClick()
                       Assert.Equal("2", f.GridView1.GetRowCellValue(0, "REQ_ITEM").ToString)
                       ' Line 1 is taken, then line 2 is refused as already in the order.
                       TypeIn(f.TbxReqNo.popupTextbox, ip, f.TbxRefNo)
                       f.BtnSearch.PerformClick()
                       f.BtnSelectAll.PerformClick()
                       Assert.Equal("รายการนี้ซ้ำกับ item ที่ 1", UI.LastSaid())
                       Assert.Equal(2, f.GridView1.RowCount)
                       ' The line refused as a duplicate stays in the search grid. The other line
                       ' moved into the order, which now has two lines.
                       Assert.Equal(1, f.GridView2.RowCount)
                       ' Two taken lines of 50 each give 100.
                       Assert.Equal(100D, CDec(f.TbxPS_AMT.EditValue))
                       ' A fresh request line takes a quantity before it has a price.
                       ClickNavigator(f.GridControl2, "+")
                       f.GridView2.SetFocusedRowCellValue("PQTY", 3)
                   End Sub)
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub

    <Fact>
    Public Sub ApprovedOrderPrintsForTheVendorClosesAndCannotBeCancelledOnceReceived()
        Dim main = App.Main()
        Dim k = NewKey("P")
        PsRefs(k)
        Dim f = App.Open(Of PSP01)(main.mnuPSP01)
        Try
            Dim po As String = ""
            UI.ClearSaid()
            UI.Run(Sub()
                       TypeOrder(f, k, 0)
                       ' The order is saved unapproved. Approval and a receipt are then written
                       ' straight into the tables outside the form.
                       f.btnSAVE.PerformClick()
                       po = f.TbxPO_NO.Text
                   End Sub)
            ' Setting APPROVE_FLAG on every line of the order makes it approved. With no limit row
            ' set here, one approval is enough for the vendor printout.
            App.Scalar("UPDATE PS_PURCHASE_ORDER SET APPROVE_FLAG = '*', APPROVE_BY = 'ADMIN' WHERE PO_NO = @p0", po)
            App.Scalar("INSERT INTO PS_PURCHASE_ITEM (ACTYPE, PS_NO, ITEM, PO_NO, PO_ITEM) VALUES ('0', @p0, 1, @p0, '1')", po)
            UI.Run(Sub()
                       ' Retyping the number reloads the order, now with the approval state read
                       ' from the table.
                       TypeIn(f.TbxPO_NO.popupTextbox, po, f.TbxPO_DATE)
                       ' Approved lines are kept as approved.
                       Assert.False(f.GridView1.Columns("PNAME").OptionsColumn.AllowEdit)
                       f.BtnPrint.PerformClick()
                       Assert.True(f.BtnPrintPO.Enabled)
                       ' Print for the vendor opens a window titled "Print - POD_ENG_Report".
                       ' PsClosePrintouts shuts it so that no window outlives the test.
                       f.BtnPrintPO.PerformClick()
                       Assert.Contains(Application.OpenForms.Cast(Of Form)(), Function(x) x.Text.StartsWith("Print - POD_ENG_Report"))
                       PsClosePrintouts()
                       ' Cancel is refused because the order has a receipt. The message names the
                       ' receiving form PSP02.
                       f.btnCANCEL.PerformClick()
                       Assert.Equal("ไม่สามารถยกเลิก P/O นี้ได้ เนื่องจากมีการกรอกรับข้อมูลที่หน้าจอ PSP02 เรียบร้อยแล้ว", UI.LastSaid())
                       Assert.True(f.BtnClosePO.Enabled)
                       ' Closing stays open to an approved, received order and succeeds.
                       f.BtnClosePO.PerformClick()
                       Assert.Equal("ปิด P/O นี้เรียบร้อยแล้ว", UI.LastSaid())
                   End Sub)
            ' MAX over the order's lines shows the flags were set: the vendor printout marked
            ' PRINT_FLAG and closing marked CLOSE_FLAG. The count of 1 shows the refused cancel
            ' deleted nothing.
            Assert.Equal("*", App.Scalar("SELECT MAX(PRINT_FLAG) FROM PS_PURCHASE_ORDER WHERE PO_NO = @p0", po))
            Assert.Equal("*", App.Scalar("SELECT MAX(CLOSE_FLAG) FROM PS_PURCHASE_ORDER WHERE PO_NO = @p0", po))
            Assert.Equal(1L, CLng(App.Scalar("SELECT COUNT(*) FROM PS_PURCHASE_ORDER WHERE PO_NO = @p0", po)))
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub

    <Fact>
    Public Sub OrderOverTheLimitPrintsForTheVendorOnlyOnceApprovedTwice()
        Dim main = App.Main()
        Dim k = NewKey("P")
        Dim po = NewKey("PO", 9)
        PsRefs(k)
        PsOrder(k, po, 1)
        ' The order gets its first approval, and INPUT_DATE is set to PO_DATE.
        App.Scalar("UPDATE PS_PURCHASE_ORDER SET APPROVE_FLAG = '*', INPUT_DATE = PO_DATE WHERE PO_NO = @p0", po)
        ' Any APPROVE_THB row is removed before one with value 10 is added, so exactly one limit
        ' applies. The one-line order is 200, above 10, so one approval is not enough to print for
        ' the vendor.
        App.Scalar("DELETE FROM CS_LOV_MASTER WHERE PARAM = 'APPROVE_THB'")
        App.Scalar("INSERT INTO CS_LOV_MASTER (PARAM, VALUE) VALUES ('APPROVE_THB', '10')")
        Dim f = App.Open(Of PSP01)(main.mnuPSP01)
        Try
            UI.Run(Sub()
                       TypeIn(f.TbxPO_NO.popupTextbox, po, f.TbxPO_DATE)
                       f.BtnPrint.PerformClick()
                       Assert.Equal(1, f.GridView1.RowCount)
                       ' With only the first approval, the vendor printout stays off.
                       Assert.False(f.BtnPrintPO.Enabled)
                   End Sub)
            ' The second approval flag is set on every line of the order.
            App.Scalar("UPDATE PS_PURCHASE_ORDER SET APPROVE_FLAG2 = '*' WHERE PO_NO = @p0", po)
            UI.Run(Sub()
                       ' Print left the form on its second tab, so the first tab is selected again
                       ' before the number is retyped.
                       f.XtraTabControl1.SelectedTabPage = f.XtraTabPage1
                       TypeIn(f.TbxPO_NO.popupTextbox, po, f.TbxPO_DATE)
                       f.BtnPrint.PerformClick()
                       Assert.True(f.BtnPrintPO.Enabled)
                   End Sub)
        Finally
            UI.Run(Sub() f.Close())
            ' The limit row is removed in Finally, so a limit of 10 doesn't carry over to other
            ' tests.
            App.Scalar("DELETE FROM CS_LOV_MASTER WHERE PARAM = 'APPROVE_THB'")
        End Try
    End Sub

    <Fact>
    Public Sub LockedMonthLeavesTheFormForViewingOnly()
        Dim main = App.Main()
        ' The lock is lifted in the outer Finally, so a failure while opening or checking still
        ' leaves the month unlocked.
        LockMonth("PS_YEARMONTH_LOCK", True)
        Try
            UI.ClearSaid()
            Dim f = App.Open(Of PSP01)(main.mnuPSP01)
            Try
                ' The pump lets the form finish opening and show its lock message before LastSaid
                ' is read.
                UI.Pump(200)
                Assert.Equal("ข้อมูลในเดือนนี้ถูกล็อคแล้ว ไม่สามารถเปลี่ยนแปลงแก้ไขได้", UI.LastSaid())
                UI.Run(Sub()
                           ' With save and cancel both hidden, the form can only be used to view
                           ' orders.
                           Assert.False(f.btnSAVE.Visible)
                           Assert.False(f.btnCANCEL.Visible)
                       End Sub)
            Finally
                UI.Run(Sub() f.Close())
            End Try
        Finally
            LockMonth("PS_YEARMONTH_LOCK", False)
        End Try
    End Sub
End Class

''' <summary>
''' Drives the bill form PSP02: the due date, taking order lines into a bill, saving and receiving,
''' editing, cancelling, and the refusals and the month lock.
''' </summary>
Public Class PSP02Tests
    ''' <summary>The header of a bill from vendor k (credit 30 days), typed as a user does.</summary>
    Private Shared Sub TypeBill(ByVal f As PSP02, ByVal k As String)
        ' The DO number is "DO" & k. The form copies it into the VAT reference box, which the bill
        ' test checks and the refusal test uses to find saved rows.
        TypeIn(f.TbxDO_NO, "DO" & k, f.TbxINV_DATE)
        ' The invoice date is PeriodDay(10). Vendor and type are then typed through their popups,
        ' with the key whose reference rows PsRefs added.
        TypeIn(f.TbxINV_DATE, PeriodDay(10), f.TbxREM)
        TypeIn(f.TbxVCode.popupTextbox, k, f.TbxREM)
        TypeIn(f.TbxPS_CODE.popupTextbox, k, f.TbxREM)
    End Sub

    <Fact>
    Public Sub DueDateOfAnInvoiceOnTheLastDayStartsFromTheFirstOfTheNextMonth()
        Dim main = App.Main()
        Dim k = NewKey("R")
        PsRefs(k)
        ' 30 credit days for the vendor feed the due date the form works out from the invoice
        ' date.
        App.Scalar("UPDATE PS_VENDER SET VCREDIT = 30 WHERE VCODE = @p0", k)
        Dim f = App.Open(Of PSP02)(main.mnuPSP02)
        Try
            UI.Run(Sub()
                       TypeIn(f.TbxVCode.popupTextbox, k, f.TbxREM)
                       ' The vendor is entered before the date, so its 30 credit days are known.
                       ' An invoice of 31/01/2024 must then give the due date 05/03/2024.
                       TypeIn(f.TbxINV_DATE, "31/01/2024", f.TbxREM)
                       Assert.Equal("05/03/2024", f.TbxDUE_DATE.Text)
                   End Sub)
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub

    <Fact>
    Public Sub BillTakesTheOrderLinesSavesReceivesAndIsCancelled()
        Dim main = App.Main()
        Dim k = NewKey("R")
        Dim po = NewKey("PO", 9)
        PsRefs(k)
        ' The vendor gets 30 credit days, so the due date is filled when the bill header is typed.
        App.Scalar("UPDATE PS_VENDER SET VCREDIT = 30 WHERE VCODE = @p0", k)
        ' A two-line order for vendor k, 10 units at 20 (200) on each line.
        PsOrder(k, po, 2)
        Dim f = App.Open(Of PSP02)(main.mnuPSP02)
        Dim psNo As String = ""
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       Assert.False(main.mnuPSP02.Enabled)
                       TypeBill(f, k)
                       ' From the typed header, the VAT reference takes the DO number and the
                       ' second name box takes the vendor's name. VAT is ticked from the vendor's
                       ' flag, and a due date is filled.
                       Assert.Equal("DO" & k, f.TbxVAT_REFNO.Text)
                       Assert.Equal("Vendor " & k, f.TbxVName2.Text)
                       Assert.True(f.ChkVAT_FLAG.Checked)
                       Assert.NotEqual("", f.TbxDUE_DATE.Text)
                       TypeIn(f.TbxPONo.popupTextbox, po, f.TbxREM)
                       f.BtnSearch.PerformClick()
                       Assert.Equal(2, f.GridView2.RowCount)
                       ' Row 0 of the search grid is chosen, and Select takes one order line of
                       ' 200 into the bill.
                       ClickGridRow(f.GridView2, 0)
                       f.BtnSelect.PerformClick()
                       Assert.Equal(200D, CDec(f.TbxPS_AMT.EditValue))
                       ' Select All takes the remaining line, leaving the search grid empty. The
                       ' bill now has two lines, 400 net.
                       f.BtnSelectAll.PerformClick()
                       Assert.Equal(2, f.GridView1.RowCount)
                       Assert.Equal(0, f.GridView2.RowCount)
                       ' The taken line's account is the product's ACODE, which PsOrder set to k.
                       Assert.Equal(k, f.GridView1.GetRowCellValue(0, "ACODE").ToString)
                       f.btnSAVE.PerformClick()
                       psNo = f.TbxPS_NO.Text
                   End Sub)
            Assert.Equal("บันทึกข้อมูลเรียบร้อยแล้ว", UI.LastSaid())
            Dim today = CDate(App.Scalar("SELECT PS_DATE FROM PS_PURCHASE WHERE ACTYPE = '0' AND PS_NO = @p0", psNo))
            ' The bill number starts with its PS_DATE as yyMMdd, as read back from the table. For
            ' example, a PS_DATE of 5 March 2024 gives "240305".
            Assert.Equal(today.ToString("yyMMdd"), psNo.Substring(0, 6))
            ' Two lines of 200 give 400.
            Assert.Equal(400D, CDec(App.Scalar("SELECT PS_AMT FROM PS_PURCHASE WHERE ACTYPE = '0' AND PS_NO = @p0", psNo)))
            ' VAT at 7 percent of 400 is 28.
            Assert.Equal(28D, CDec(App.Scalar("SELECT VAT_AMT FROM PS_PURCHASE WHERE ACTYPE = '0' AND PS_NO = @p0", psNo)))
            Assert.Equal(10D, CDec(App.Scalar("SELECT RCV_QTY FROM PS_PURCHASE_ORDER WHERE PO_NO = @p0 AND ITEM = 2", po)))
            ' The saved bill has exactly two item rows.
            Assert.Equal(2L, CLng(App.Scalar("SELECT COUNT(*) FROM PS_PURCHASE_ITEM WHERE ACTYPE = '0' AND PS_NO = @p0", psNo)))
            UI.Run(Sub()
                       f.btnCLEAR.PerformClick()
                       ' After Clear, the bill is reloaded by its number, with both of its lines.
                       TypeIn(f.TbxPS_NO.popupTextbox, psNo, f.TbxREM)
                       Assert.Equal("DO" & k, f.TbxDO_NO.Text)
                       Assert.Equal(2, f.GridView1.RowCount)
                       ' The second order line is taken out and the first received at 4 only (the search lists
                       ' the order's lines in no set order).
                       f.GridView1.FocusedRowHandle = If(CInt(f.GridView1.GetRowCellValue(0, "PO_ITEM")) = 2, 0, 1)
                       ClickNavigator(f.GridControl1, "-")
                       Assert.Equal(1, f.GridView1.RowCount)
                       f.GridView1.FocusedRowHandle = 0
                       f.GridView1.SetFocusedRowCellValue("PQTY", 4)
                       f.GridView1.UpdateCurrentRow()
                       f.btnSAVE.PerformClick()
                   End Sub)
            Assert.Equal("บันทึกข้อมูลเรียบร้อยแล้ว", UI.LastSaid())
            Assert.Equal(4D, CDec(App.Scalar("SELECT RCV_QTY FROM PS_PURCHASE_ORDER WHERE PO_NO = @p0 AND ITEM = 1", po)))
            Assert.Equal(0D, CDec(App.Scalar("SELECT RCV_QTY FROM PS_PURCHASE_ORDER WHERE PO_NO = @p0 AND ITEM = 2", po)))
            ' Cancelling the bill is checked after the run. The receipts on the order fall back to
            ' 0, and both the bill header and its item rows are gone.
            UI.Run(Sub() f.btnCANCEL.PerformClick())
            Assert.Equal("ยกเลิกข้อมูลเรียบร้อยแล้ว", UI.LastSaid())
            Assert.Equal(0D, CDec(App.Scalar("SELECT RCV_QTY FROM PS_PURCHASE_ORDER WHERE PO_NO = @p0 AND ITEM = 1", po)))
            Assert.Equal(0L, CLng(App.Scalar("SELECT COUNT(*) FROM PS_PURCHASE_ITEM WHERE ACTYPE = '0' AND PS_NO = @p0", psNo)))
            Assert.Equal(0L, CLng(App.Scalar("SELECT COUNT(*) FROM PS_PURCHASE WHERE ACTYPE = '0' AND PS_NO = @p0", psNo)))
        Finally
            UI.Run(Sub() f.Close())
        End Try
        UI.Run(Sub() Assert.True(main.mnuPSP02.Enabled))
    End Sub
    <Fact>
    Public Sub WrongTypeOtherVendorsOrderAndLockedMonthAreRefused()
        Dim main = App.Main()
        Dim k = NewKey("R")
        Dim other = NewKey("R")
        Dim po = NewKey("PO", 9)
        PsRefs(k)
        PsRefs(other)
        ' The other vendor has no VAT flag and is marked cash, so the form will allow it only a
        ' purchase type that claims no VAT back.
        App.Scalar("UPDATE PS_VENDER SET VAT_FLAG = NULL, CASH_FLAG = '*' WHERE VCODE = @p0", other)
        ' The order belongs to the other vendor. The bill is later typed for vendor k, which
        ' causes the mismatch.
        PsOrder(other, po, 1)
        Dim f = App.Open(Of PSP02)(main.mnuPSP02)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       ' On an empty form, save stops first at the DO/Invoice check.
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอก DO, Invoice", UI.LastSaid())
                       TypeBill(f, other)
                       ' Without VAT the purchase type must be the one that claims no VAT back (NR).
                       Assert.Equal("ต้องกรอกประเภท..คืน VAT ไม่ได้", UI.LastSaid())
                       ' The type k typed in TypeBill is not a no-VAT-back type, so it is refused
                       ' and cleared.
                       Assert.Equal("", f.TbxPS_CODE.Text)
                       TypeIn(f.TbxVCode.popupTextbox, k, f.TbxREM)
                       ' The due date is set directly to PeriodDay(28) after the vendor changes to
                       ' k.
                       f.TbxDUE_DATE.Text = PeriodDay(28)
                       TypeIn(f.TbxPS_CODE.popupTextbox, k, f.TbxREM)
                       Assert.Equal("Type " & k, f.TbxPS_NAME.Text)
                       ' The order searched for belongs to the other vendor, while the bill's
                       ' vendor is now k.
                       TypeIn(f.TbxPONo.popupTextbox, po, f.TbxREM)
                       f.BtnSearch.PerformClick()
                       f.BtnSelectAll.PerformClick()
                       f.btnSAVE.PerformClick()
                       ' Save compares the bill's vendor with the order's vendor and refuses when
                       ' they differ.
                       Assert.Equal("สั่งซื้อร้านไม่ตรงกัน", UI.LastSaid())
                   End Sub)
            ' No row carries VAT_REFNO "DO" & other, the DO number the bill was typed with, so the
            ' refused save wrote nothing.
            Assert.Equal(0L, CLng(App.Scalar("SELECT COUNT(*) FROM PS_PURCHASE WHERE VAT_REFNO = @p0", "DO" & other)))
        Finally
            UI.Run(Sub() f.Close())
        End Try
        ' The same form, opened in a locked month, must show the lock message and hide save.
        LockMonth("PS_YEARMONTH_LOCK", True)
        Try
            UI.ClearSaid()
            f = App.Open(Of PSP02)(main.mnuPSP02)
            Try
                UI.Pump(200)
                Assert.Equal("ข้อมูลในเดือนนี้ถูกล็อคแล้ว ไม่สามารถเปลี่ยนแปลงแก้ไขได้", UI.LastSaid())
                UI.Run(Sub() Assert.False(f.btnSAVE.Visible))
            Finally
                UI.Run(Sub() f.Close())
            End Try
        Finally
            LockMonth("PS_YEARMONTH_LOCK", False)
        End Try
    End Sub

    <Fact>
    Public Sub NewLineCountsInTheTotalAfterALineIsTakenOut()
        Dim main = App.Main()
        Dim k = NewKey("R")
        Dim po = NewKey("PO", 9)
        PsRefs(k)
        PsOrder(k, po, 2)
        Dim f = App.Open(Of PSP02)(main.mnuPSP02)
        Try
            UI.Run(Sub()
                       TypeBill(f, k)
                       TypeIn(f.TbxPONo.popupTextbox, po, f.TbxREM)
                       f.BtnSearch.PerformClick()
                       f.BtnSelectAll.PerformClick()
                       ' Of the two taken lines of 200, the first is removed, leaving 200.
                       f.GridView1.FocusedRowHandle = 0
                       ClickNavigator(f.GridControl1, "-")
                       Assert.Equal(200D, CDec(f.TbxPS_AMT.EditValue))
                       f.GridControl1.Focus()
                       ' A new row with amount 50 must count in the total, 200 + 50 = 250, even
                       ' after a line was removed before it.
                       f.GridView1.AddNewRow()
                       TypeCell(f.GridView1, "BAMT", "50")
                       Assert.Equal(250D, CDec(f.TbxPS_AMT.EditValue))
                   End Sub)
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub
End Class

''' <summary>
''' Drives the approval form PSAP: first and second approval of an order over the THB limit, the
''' filter for orders not approved, and withdrawing an approval.
''' </summary>
Public Class PSAPTests
    Private Shared Sub Focus(ByVal f As PSAP, ByVal po As String)
        ' LocateByValue searches the PO_NO column from row 0, and the handle it returns becomes
        ' the focused row, so the form shows that order.
        f.GridView1.FocusedRowHandle = f.GridView1.LocateByValue(0, f.GridView1.Columns("PO_NO"), po)
    End Sub

    <Fact>
    Public Sub OrderOverTheLimitIsApprovedTwiceAndWithdrawn()
        Dim main = App.Main()
        Dim k = NewKey("A")
        Dim k2 = NewKey("A")
        Dim big = NewKey("PO", 9)
        Dim small = NewKey("PO", 9)
        PsRefs(k)
        PsOrder(k, big, 2)
        ' A second one-line order of 200 under another key. It is used to move focus away from the
        ' big order and to check the filter.
        PsOrder(k2, small, 1)
        App.Scalar("DELETE FROM CS_LOV_MASTER WHERE PARAM = 'APPROVE_THB'")
        ' The limit is 30, so the big order's 400 needs a second approval. The Finally removes the
        ' limit row again.
        App.Scalar("INSERT INTO CS_LOV_MASTER (PARAM, VALUE) VALUES ('APPROVE_THB', '30')")
        Dim f As PSAP = Nothing
        Try
            f = App.Open(Of PSAP)(main.mnuPSAP)
            UI.ClearSaid()
            UI.Run(Sub()
                       Assert.False(main.mnuPSAP.Enabled)
                       Focus(f, big)
                       ' Status "3" is the big order before any approval; after the first it is
                       ' "2", and after the second "1".
                       Assert.Equal("3", f.GridView1.GetFocusedRowCellValue("STATUS").ToString)
                       ' The purchase amount of the big order is 2 × 200 = 400.
                       Assert.Equal(400D, CDec(f.GridView1.GetFocusedRowCellValue("PURCHASE_AMOUNT")))
                       ' Focusing an order loads POD_ENG_Report with its PO_NO, so the approver
                       ' sees the printout.
                       Dim report = DirectCast(f.ReportViewerMini1.CrystalReportViewer1.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
                       Assert.IsType(Of POD_ENG_Report)(report)
                       Assert.Equal(big, report.DataDefinition.ParameterFields.Single(Function(p) p.ParameterFieldName = "PO_NO").CurrentValues(0).Value)
                       Assert.True(f.BtnApprove.Visible)
                       ' The answer is set before the click, so the question the approval asks is
                       ' answered OK.
                       UI.Answer(DialogResult.OK)
                       f.BtnApprove.PerformClick()
                       Assert.Equal("Administrator", f.TbxApproveBy.Text)
                       ' Once approved, the order can be withdrawn, so BtnCancel shows.
                       Assert.True(f.BtnCancel.Visible)
                       ' Over the THB limit, the order waits for its second approval.
                       Focus(f, small)
                       Focus(f, big)
                       ' Back on the big order, the status is "2", still waiting for its second
                       ' approval, and the second approve button shows.
                       Assert.Equal("2", f.GridView1.GetFocusedRowCellValue("STATUS").ToString)
                       Assert.True(f.BtnApprove2.Visible)
                       UI.Answer(DialogResult.OK)
                       f.BtnApprove2.PerformClick()
                       ' The approver's name appears in the second approval box, and the status
                       ' becomes "1".
                       Assert.Equal("Administrator", f.TbxApproveBy2.Text)
                       Assert.Equal("1", f.GridView1.GetFocusedRowCellValue("STATUS").ToString)
                       ' With only unapproved orders shown, the fully approved big order is absent
                       ' and the small one is still listed.
                       f.ChkNotApproveOnly.Checked = True
                       Assert.Equal(DevExpress.XtraGrid.GridControl.InvalidRowHandle, f.GridView1.LocateByValue(0, f.GridView1.Columns("PO_NO"), big))
                       Assert.NotEqual(DevExpress.XtraGrid.GridControl.InvalidRowHandle, f.GridView1.LocateByValue(0, f.GridView1.Columns("PO_NO"), small))
                       f.ChkNotApproveOnly.Checked = False
                       Focus(f, big)
                       ' Withdrawing the approval brings the approve button back.
                       f.BtnCancel.PerformClick()
                       Assert.True(f.BtnApprove.Visible)
                   End Sub)
            ' MAX over all the order's lines is DBNull only when every line's APPROVE_FLAG is
            ' NULL, so the withdrawal cleared them all.
            Assert.IsType(Of DBNull)(App.Scalar("SELECT MAX(APPROVE_FLAG) FROM PS_PURCHASE_ORDER WHERE PO_NO = @p0", big))
        Finally
            ' f is set inside Try, so it is Nothing if App.Open failed, and there is then no form
            ' to close.
            If f IsNot Nothing Then UI.Run(Sub() f.Close())
            App.Scalar("DELETE FROM CS_LOV_MASTER WHERE PARAM = 'APPROVE_THB'")
        End Try
        UI.Run(Sub() Assert.True(main.mnuPSAP.Enabled))
    End Sub
End Class

''' <summary>
''' Drives the purchase-type form PSF01: adding, reloading, cancelling and reusing a type, and
''' refusing an empty code or name.
''' </summary>
Public Class PSF01Tests
    <Fact>
    Public Sub TypeIsAddedFoundAgainCancelledAndReUsed()
        Dim main = App.Main()
        Dim code = NewKey("T", 6)
        Dim f = App.Open(Of PSF01)(main.mnuPSF01)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       Assert.False(main.mnuPSF01.Enabled)
                       TypeIn(f.TbxPS_CODE.popupTextbox, code, f.TbxPS_NAME)
                       ' The save button reads "ADD" for a code not yet on file and "UPDATE" once
                       ' it is, as the reload below shows.
                       Assert.Equal("ADD", f.btnSAVE.Text)
                       f.TbxPS_NAME.Text = "Repair " & code
                       ' The type is saved with PS_FLAG set, and the reload must show it ticked
                       ' again.
                       f.ChkPS_FLAG.Checked = True
                       f.btnSAVE.PerformClick()
                       Assert.Equal("บันทึกข้อมูลเรียบร้อยแล้ว", UI.LastSaid())
                       f.btnCLEAR.PerformClick()
                       TypeIn(f.TbxPS_CODE.popupTextbox, code, f.TbxPS_NAME)
                       Assert.Equal("UPDATE", f.btnSAVE.Text)
                       Assert.Equal("Repair " & code, f.TbxPS_NAME.Text)
                       Assert.True(f.ChkPS_FLAG.Checked)
                       ' Cancelling only flags the type. The box is ticked, and the same button
                       ' turns into "RE-USE".
                       f.btnCANCEL.PerformClick()
                       Assert.Equal("ยกเลิกข้อมูลเรียบร้อยแล้ว", UI.LastSaid())
                       Assert.True(f.ChkCancelled.Checked)
                       Assert.Equal("RE-USE", f.btnCANCEL.Text)
                       ' Clear unticks the box. Loading the code again shows it ticked, so the
                       ' flag was read from the table.
                       f.btnCLEAR.PerformClick()
                       Assert.False(f.ChkCancelled.Checked)
                       TypeIn(f.TbxPS_CODE.popupTextbox, code, f.TbxPS_NAME)
                       Assert.True(f.ChkCancelled.Checked)
                   End Sub)
            ' The stored CANCEL_FLAG is '*'.
            Assert.Equal("*", App.Scalar("SELECT CANCEL_FLAG FROM PS_PSTYPE WHERE PS_CODE = @p0", code))
            ' The cancel button, now "RE-USE", recovers the type and sets CANCEL_FLAG back to
            ' NULL.
            UI.Run(Sub() f.btnCANCEL.PerformClick())
            Assert.Equal("Recover Data Completed.", UI.LastSaid())
            Assert.IsType(Of DBNull)(App.Scalar("SELECT CANCEL_FLAG FROM PS_PSTYPE WHERE PS_CODE = @p0", code))
        Finally
            UI.Run(Sub() f.Close())
        End Try
        UI.Run(Sub() Assert.True(main.mnuPSF01.Enabled))
    End Sub

    <Fact>
    Public Sub EmptyCodeOrNameIsRefused()
        Dim main = App.Main()
        Dim code = NewKey("T", 6)
        Dim f = App.Open(Of PSF01)(main.mnuPSF01)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       ' The code is checked before the name, so the first refusal names PS-CODE.
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอก PS-CODE ก่อนสั่งบันทึก", UI.LastSaid())
                       TypeIn(f.TbxPS_CODE.popupTextbox, code, f.TbxPS_NAME)
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอก PS-NAME ก่อนสั่งบันทึก", UI.LastSaid())
                   End Sub)
            ' Neither refused save wrote a row.
            Assert.Equal(0L, CLng(App.Scalar("SELECT COUNT(*) FROM PS_PSTYPE WHERE PS_CODE = @p0", code)))
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub
End Class

Public Class PSF02Tests
    ''' <summary>A vendor code the form's mask takes: two letters or digits, then two digits.</summary>
    Private Shared Function VendorCode() As String
        Dim chars = "ABCDEFGHIJKLMNOPQRSTUVWXYZ"
        Return chars(RandomNumber(0, 26)) & chars(RandomNumber(0, 26)) & RandomNumber(10, 100).ToString()
    End Function

    <Fact>
    Public Sub VendorIsAddedFoundAgainCancelledAndReUsed()
        Dim main = App.Main()
        Dim code = VendorCode()
        ' A random code can repeat a vendor left by an earlier run, so any such row is deleted
        ' first and the form starts in ADD.
        App.Scalar("DELETE FROM PS_VENDER WHERE VCODE = @p0", code)
        Dim f = App.Open(Of PSF02)(main.mnuPSF02)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       Assert.False(main.mnuPSF02.Enabled)
                       ' Save without a code is refused by the code check.
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอก รหัสผู้ขาย ก่อนสั่งบันทึก", UI.LastSaid())
                       TypeIn(f.TbxVCODE.popupTextbox, code, f.TbxVABV)
                       Assert.Equal("ADD", f.btnSAVE.Text)
                       f.TbxVABV.Text = "ABV"
                       f.TbxVNAME.Text = "Vendor " & code
                       f.TbxVNAMEENG.Text = "Eng " & code
                       ' Credit days are given as 30. Val reads the number back from the box on
                       ' reload, whatever follows the digits.
                       f.TbxVCREDIT.Text = "30"
                       f.ChkVAT_FLAG.Checked = True
                       f.TbxVAT_PCT.Text = "7"
                       ' The type radio is set to index 2 and the domestic/import radio to index
                       ' 1. Index 1 is stored as DOMESTIC_IMPORT "I", as checked after the run.
                       f.RdoVenderType.SelectedIndex = 2
                       f.RdoINOUT.SelectedIndex = 1
                       ' The person type is set through EditValue "JURISTIC", not by index. The
                       ' reload compares the same value.
                       f.Rdo_PERSON_TYPE.EditValue = "JURISTIC"
                       f.btnSAVE.PerformClick()
                       Assert.Equal("บันทึกข้อมูลเรียบร้อยแล้ว", UI.LastSaid())
                       Assert.Equal("UPDATE", f.btnSAVE.Text)
                       ' Clear must empty both names, so the values seen after the reload can only
                       ' come from the table.
                       f.btnCLEAR.PerformClick()
                       Assert.Equal("", f.TbxVNAME.Text)
                       Assert.Equal("", f.TbxVNAMEENG.Text)
                       TypeIn(f.TbxVCODE.popupTextbox, code, f.TbxVABV)
                       Assert.Equal("Vendor " & code, f.TbxVNAME.Text)
                       Assert.Equal(30, CInt(Val(f.TbxVCREDIT.Text)))
                       Assert.True(f.ChkVAT_FLAG.Checked)
                       Assert.Equal(2, f.RdoVenderType.SelectedIndex)
                       Assert.Equal(1, f.RdoINOUT.SelectedIndex)
                       Assert.Equal("JURISTIC", f.Rdo_PERSON_TYPE.EditValue.ToString)
                       ' Cancel ticks the cancel box and stamps today's date as dd/MM/yyyy. A
                       ' second click recovers the vendor and unticks the box.
                       f.btnCANCEL.PerformClick()
                       Assert.Equal("ยกเลิกข้อมูลเรียบร้อยแล้ว", UI.LastSaid())
                       Assert.True(f.chkCANCEL_FLAG.Checked)
                       Assert.Equal(Date.Today.ToString("dd/MM/yyyy"), f.tbxCANCEL_DATE.Text)
                       f.btnCANCEL.PerformClick()
                       Assert.Equal("เรียกข้อมูลกลับเรียบร้อยแล้ว", UI.LastSaid())
                       Assert.False(f.chkCANCEL_FLAG.Checked)
                   End Sub)
            ' The stored DOMESTIC_IMPORT is "I", and CANCEL_FLAG is NULL after the recovery.
            Assert.Equal("I", App.Scalar("SELECT DOMESTIC_IMPORT FROM PS_VENDER WHERE VCODE = @p0", code))
            Assert.IsType(Of DBNull)(App.Scalar("SELECT CANCEL_FLAG FROM PS_VENDER WHERE VCODE = @p0", code))
        Finally
            UI.Run(Sub() f.Close())
        End Try
        UI.Run(Sub() Assert.True(main.mnuPSF02.Enabled))
    End Sub
End Class

''' <summary>
''' Drives the account form PSF03: the required fields, adding an account with a depreciation
''' percent, finding it in the list and again by code, and deleting it.
''' </summary>
Public Class PSF03Tests
    <Fact>
    Public Sub AccountIsAddedListedFoundAgainAndDeleted()
        Dim main = App.Main()
        Dim code = NewKey("C", 8)
        Dim f = App.Open(Of PSF03)(main.mnuPSF03)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       Assert.False(main.mnuPSF03.Enabled)
                       ' Clear runs first, so the empty save checks a blank form.
                       f.btnCLEAR.PerformClick()
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอก รหัสบัญชี ก่อนสั่งบันทึก", UI.LastSaid())
                       TypeIn(f.TbxACODE.popupTextbox, code, f.TbxANAME)
                       Assert.Equal("ADD", f.btnSAVE.Text)
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอก ชื่อบัญชี ก่อนสั่งบันทึก", UI.LastSaid())
                       f.TbxANAME.Text = "Tools " & code
                       ' The depreciation percent is 20, read back on reload as the decimal 20.
                       f.TbxPERCENT_DEPRE.Text = "20"
                       f.btnSAVE.PerformClick()
                       Assert.Equal("บันทึกข้อมูลเรียบร้อยแล้ว", UI.LastSaid())
                       ' A saved account is listed in the form's grid. LocateByValue returns a
                       ' valid handle only if the row is there.
                       Dim handle = f.GridView1.LocateByValue(0, f.GridView1.Columns("ACODE"), code)
                       Assert.NotEqual(DevExpress.XtraGrid.GridControl.InvalidRowHandle, handle)
                       f.btnCLEAR.PerformClick()
                       TypeIn(f.TbxACODE.popupTextbox, code, f.TbxANAME)
                       Assert.Equal("UPDATE", f.btnSAVE.Text)
                       Assert.Equal("Tools " & code, f.TbxANAME.Text)
                       Assert.Equal(20D, CDec(f.TbxPERCENT_DEPRE.Text))
                       ' Cancelling an account takes it off the list, and the table count of 0
                       ' shows the row was deleted, not flagged.
                       f.btnCANCEL.PerformClick()
                       Assert.Equal("ยกเลิกข้อมูลเรียบร้อยแล้ว", UI.LastSaid())
                       Assert.Equal(DevExpress.XtraGrid.GridControl.InvalidRowHandle, f.GridView1.LocateByValue(0, f.GridView1.Columns("ACODE"), code))
                   End Sub)
            Assert.Equal(0L, CLng(App.Scalar("SELECT COUNT(*) FROM PS_ACCCODE WHERE ACODE = @p0", code)))
        Finally
            UI.Run(Sub() f.Close())
        End Try
        UI.Run(Sub() Assert.True(main.mnuPSF03.Enabled))
    End Sub
End Class

''' <summary>
''' Drives the product-group form PSF06: the required fields, adding a group, picking it from the
''' list, cancelling and reusing it.
''' </summary>
Public Class PSF06Tests
    <Fact>
    Public Sub GroupIsAddedPickedFromTheListCancelledAndReUsed()
        Dim main = App.Main()
        Dim code = NewKey("G", 8)
        Dim f = App.Open(Of PSF06)(main.mnuPSF06)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       Assert.False(main.mnuPSF06.Enabled)
                       f.btnCLEAR.PerformClick()
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอก กลุ่มสินค้า ก่อนสั่งบันทึก", UI.LastSaid())
                       ' The group code is typed into the text box itself, which has no popup.
                       TypeIn(f.TbxGROUP_PCODE, code, f.TbxGROUP_PNAME)
                       Assert.Equal("ADD", f.btnSAVE.Text)
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอก ชื่อกลุ่มสินค้า ก่อนสั่งบันทึก", UI.LastSaid())
                       f.TbxGROUP_PNAME.Text = "Group " & code
                       f.btnSAVE.PerformClick()
                       Assert.Equal("บันทึกข้อมูลเรียบร้อยแล้ว", UI.LastSaid())
                       f.btnCLEAR.PerformClick()
                       TypeIn(f.TbxGROUP_PCODE, code, f.TbxGROUP_PNAME)
                       Assert.Equal("Group " & code, f.TbxGROUP_PNAME.Text)
                       Assert.Equal("UPDATE", f.btnSAVE.Text)
                       ' Row 0 is focused first, so setting the located row is a change of focus
                       ' even if that row was already focused. The fields are then filled from the
                       ' list row.
                       f.GridView1.FocusedRowHandle = 0
                       f.GridView1.FocusedRowHandle = f.GridView1.LocateByValue(0, f.GridView1.Columns("GROUP_PCODE"), code)
                       Assert.Equal("Group " & code, f.TbxGROUP_PNAME.Text)
                       Assert.Equal("UPDATE", f.btnSAVE.Text)
                       f.btnCANCEL.PerformClick()
                       Assert.Equal("ยกเลิกข้อมูลเรียบร้อยแล้ว", UI.LastSaid())
                       ' After the cancel, loading the code shows the cancel box ticked and the
                       ' button as "RE-USE". Clicking it recovers the group.
                       TypeIn(f.TbxGROUP_PCODE, code, f.TbxGROUP_PNAME)
                       Assert.True(f.chkCANCEL_FLAG.Checked)
                       Assert.Equal("RE-USE", f.btnCANCEL.Text)
                       f.btnCANCEL.PerformClick()
                       Assert.Equal("เรียกข้อมูลกลับเรียบร้อยแล้ว", UI.LastSaid())
                   End Sub)
            Assert.IsType(Of DBNull)(App.Scalar("SELECT CANCEL_FLAG FROM PS_GR_PRODUCT_CODE WHERE GROUP_PCODE = @p0", code))
            ' After the recovery, CANCEL_FLAG is NULL and the name is unchanged.
            Assert.Equal("Group " & code, App.Scalar("SELECT GROUP_PNAME FROM PS_GR_PRODUCT_CODE WHERE GROUP_PCODE = @p0", code))
        Finally
            UI.Run(Sub() f.Close())
        End Try
        UI.Run(Sub() Assert.True(main.mnuPSF06.Enabled))
    End Sub
End Class

''' <summary>The look-up files (PSD): each finds and shows the rows its keys name.</summary>
Public Class PSDTests
    ''' <summary>A purchase document of type 0 under number ps, vendor k, with one line.</summary>
    Private Shared Sub AddBill(ByVal k As String, ByVal ps As String, ByVal vatNo As Object)
        ' The bill is of type '0' with amount 123.45, DO "DO" & k, VAT flagged, and a VAT number
        ' given by the caller (DBNull for none). It is filed under 2024/5. A name row and one item
        ' line of 3 units worth 30 come with it.
        App.Scalar("INSERT INTO PS_PURCHASE (ACTYPE, PS_NO, PS_DATE, VCODE, DO_NO, VAT_NO, VAT_FLAG, PS_AMT, YEAR, MONTH) " &
                   "VALUES ('0', @p0, GETDATE(), @p1, 'DO' + @p1, @p2, '*', 123.45, 2024, 5)", ps, k, vatNo)
        App.Scalar("INSERT INTO PS_PSVENDER (ACTYPE, PS_NO, VCODE, VNAME, VREF) VALUES ('0', @p0, @p1, 'Name ' + @p1, 'REF')", ps, k)
        App.Scalar("INSERT INTO PS_PURCHASE_ITEM (ACTYPE, PS_NO, ITEM, PNAME, PQTY, BAMT) VALUES ('0', @p0, 1, 'Line ' + @p0, 3, 30)", ps)
    End Sub

    <Fact>
    Public Sub PSD01ShowsTheLinesOfAnOrder()
        Dim main = App.Main()
        Dim k = NewKey("D")
        Dim po = NewKey("PO", 9)
        ' A two-line order of product k, which PsOrder names "Prod " & k.
        PsOrder(k, po, 2)
        Dim f = App.Open(Of PSD01)(main.mnuPSD01)
        Try
            UI.Run(Sub()
                       Assert.False(main.mnuPSD01.Enabled)
                       ' Leaving the PO number box lists the order's lines, and Clear empties the
                       ' list.
                       TypeIn(f.TbxPO_NO.popupTextbox, po, f.btnCLEAR)
                       Assert.Equal(2, f.GridView1.RowCount)
                       Assert.Equal("Prod " & k, f.GridView1.GetRowCellValue(0, "PNAME").ToString)
                       f.btnCLEAR.PerformClick()
                       Assert.Equal(0, f.GridView1.RowCount)
                   End Sub)
        Finally
            UI.Run(Sub() f.Close())
        End Try
        UI.Run(Sub() Assert.True(main.mnuPSD01.Enabled))
    End Sub

    <Fact>
    Public Sub PSD02AndPSD03ShowTheHeaderAndLinesOfADocument()
        Dim main = App.Main()
        Dim k = NewKey("D")
        Dim ps = NewKey("9", 9)
        ' No VAT number is needed to find the bill by its type and number.
        AddBill(k, ps, DBNull.Value)
        Dim h = App.Open(Of PSD02)(main.mnuPSD02)
        Try
            UI.Run(Sub()
                       ' The document type 0 is typed before the number, because a number is
                       ' looked up within a type.
                       TypeIn(h.TbxACTYPE, "0", h.TbxPS_NO)
                       TypeIn(h.TbxPS_NO.popupTextbox, ps, h.TbxREM)
                       Assert.Equal(k, h.TbxVCODE.Text)
                       Assert.Equal("DO" & k, h.TbxDO_NO.Text)
                       Assert.True(h.ChkVAT_FLAG.Checked)
                       ' The shown amount is the 123.45 stored by AddBill.
                       Assert.Equal(123.45D, CDec(h.TbxPS_AMT.Text))
                   End Sub)
        Finally
            UI.Run(Sub() h.Close())
        End Try
        Dim d = App.Open(Of PSD03)(main.mnuPSD03)
        Try
            UI.Run(Sub()
                       TypeIn(d.TbxACTYPE, "0", d.TbxPS_NO)
                       ' PSD03 takes the same type and number and lists the bill's item line,
                       ' named "Line " & ps.
                       TypeIn(d.TbxPS_NO.popupTextbox, ps, d.btnCLEAR)
                       Assert.Equal(1, d.GridView1.RowCount)
                       Assert.Equal("Line " & ps, d.GridView1.GetRowCellValue(0, "PNAME").ToString)
                   End Sub)
        Finally
            UI.Run(Sub() d.Close())
        End Try
        ' After both forms are closed, both menu items are enabled again.
        UI.Run(Sub() Assert.True(main.mnuPSD02.Enabled AndAlso main.mnuPSD03.Enabled))
    End Sub

    <Fact>
    Public Sub PSD04ShowsAVendorsPurchaseTotalsOfTheYear()
        Dim main = App.Main()
        Dim k = NewKey("D")
        ' A yearly totals row for this year: group G1, March 300 and December 1200. The other
        ' months are NULL and show as empty boxes.
        App.Scalar("INSERT INTO PS_PSTOTAL (YEAR, VCODE, GROUP_PCODE, MAR_AMT, DEC_AMT) VALUES (@p0, @p1, 'G1', 300, 1200)", Date.Now.Year, k)
        Dim f = App.Open(Of PSD04)(main.mnuPSD04)
        Try
            UI.Run(Sub()
                       ' The year box starts at the current year.
                       Assert.Equal(Date.Now.Year.ToString, f.TbxYEAR.Text)
                       ' Entering the vendor fills the group and the month amounts of that year's
                       ' row.
                       TypeIn(f.TbxVCODE.popupTextbox, k, f.TbxGROUP_PCODE)
                       Assert.Equal("G1", f.TbxGROUP_PCODE.Text)
                       Assert.Equal(300D, CDec(f.TbxMAR_AMT.Text))
                       Assert.Equal(1200D, CDec(f.TbxDEC_AMT.Text))
                       Assert.Equal("", f.TbxJAN_AMT.Text)
                       ' The next year has no row, so the month boxes are emptied.
                       TypeIn(f.TbxYEAR, (Date.Now.Year + 1).ToString, f.TbxGROUP_PCODE)
                       Assert.Equal("", f.TbxMAR_AMT.Text)
                       ' Back to the year of the record, with the group code now empty.
                       TypeIn(f.TbxYEAR, Date.Now.Year.ToString, f.TbxGROUP_PCODE)
                       Assert.Equal(300D, CDec(f.TbxMAR_AMT.Text))
                   End Sub)
        Finally
            UI.Run(Sub() f.Close())
        End Try
        UI.Run(Sub() Assert.True(main.mnuPSD04.Enabled))
    End Sub

    <Fact>
    Public Sub PSD05ListsTheAdjustmentsOfANumber()
        Dim main = App.Main()
        Dim ps = NewKey("P", 9)
        ' An adjustment of type '5' whose reference number is "OLD".
        App.Scalar("INSERT INTO PS_DEBIT_CREDIT (ACTYPE, PS_NO, POST_TYPE, REF_TYPE, REF_NO) VALUES ('5', @p0, '1', '0', 'OLD')", ps)
        Dim f = App.Open(Of PSD05)(main.mnuPSD05)
        Try
            UI.Run(Sub()
                       f.TbxACTYPE.Text = "5"
                       ' Only the first seven characters of the number are typed, and the search
                       ' still finds the one row, so it matches by prefix.
                       f.TbxPS_NO.Text = ps.Substring(0, 7)
                       f.btnSearch.PerformClick()
                       Assert.Equal(1, f.GridView1.RowCount)
                       Assert.Equal("OLD", f.GridView1.GetRowCellValue(0, "REF_NO").ToString)
                       f.btnCLEAR.PerformClick()
                       Assert.Equal(0, f.GridView1.RowCount)
                   End Sub)
        Finally
            UI.Run(Sub() f.Close())
        End Try
        UI.Run(Sub() Assert.True(main.mnuPSD05.Enabled))
    End Sub

    <Fact>
    Public Sub PSD06ListsTheDocumentsOfAVatNumberPrefix()
        Dim main = App.Main()
        Dim k = NewKey("D")
        Dim vat = NewKey("V", 9)
        AddBill(k, NewKey("9", 9), vat)
        Dim f = App.Open(Of PSD06)(main.mnuPSD06)
        Try
            UI.Run(Sub()
                       ' The first eight characters of the VAT number find the bill, and the grid
                       ' shows its full VAT number.
                       f.TbxVAT_NO.Text = vat.Substring(0, 8)
                       f.btnSearch.PerformClick()
                       Assert.Equal(1, f.GridView1.RowCount)
                       Assert.Equal(vat, f.GridView1.GetRowCellValue(0, "VAT_NO").ToString)
                       f.btnCLEAR.PerformClick()
                       Assert.Equal(0, f.GridView1.RowCount)
                   End Sub)
        Finally
            UI.Run(Sub() f.Close())
        End Try
        UI.Run(Sub() Assert.True(main.mnuPSD06.Enabled))
    End Sub

    <Fact>
    Public Sub PSD08ListsTheNamesOnTheDocuments()
        Dim main = App.Main()
        Dim k = NewKey("D")
        Dim ps = NewKey("9", 9)
        AddBill(k, ps, DBNull.Value)
        Dim f = App.Open(Of PSD08)(main.mnuPSD08)
        Try
            UI.Run(Sub()
                       f.TbxACTYPE.Text = "0"
                       ' The full type and number list the bill's name row, "Name " & k.
                       f.TbxPS_NO.Text = ps
                       f.btnSearch.PerformClick()
                       Assert.Equal(1, f.GridView1.RowCount)
                       Assert.Equal("Name " & k, f.GridView1.GetRowCellValue(0, "VNAME").ToString)
                       f.btnCLEAR.PerformClick()
                       Assert.Equal(0, f.GridView1.RowCount)
                   End Sub)
        Finally
            UI.Run(Sub() f.Close())
        End Try
        UI.Run(Sub() Assert.True(main.mnuPSD08.Enabled))
    End Sub
End Class

''' <summary>
''' Drives the description form PSP02A: an account is required and must exist, a description is
''' filed under it, and it is listed and cancelled.
''' </summary>
Public Class PSP02ATests
    <Fact>
    Public Sub DescriptionIsFiledUnderItsAccountListedAndCancelled()
        Dim main = App.Main()
        Dim k = NewKey("E")
        App.Scalar("INSERT INTO PS_ACCCODE (ACODE, ANAME) VALUES (@p0, 'Acc ' + @p0)", k)
        Dim f = App.Open(Of PSP02A)(main.mnuPSP02A)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       Assert.False(main.mnuPSP02A.Enabled)
                       f.btnCLEAR.PerformClick()
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอก รหัสบัญชี ก่อนสั่งบันทึก", UI.LastSaid())
                       ' An account code with "NO" in front names no account. The form refuses it.
                       TypeIn(f.TbxACODE.popupTextbox, "NO" & k, f.TbxPname)
                       Assert.Equal("ไม่มีรหัสบัญชีนี้", UI.LastSaid())
                       TypeIn(f.TbxACODE.popupTextbox, k, f.TbxPname)
                       ' An existing code fills the account name from PS_ACCCODE ("Acc " & k).
                       Assert.Equal("Acc " & k, f.TbxANAME.Text)
                       f.btnSAVE.PerformClick()
                       ' With an account but no description, save is refused at the description.
                       Assert.Equal("กรุณากรอก รายการ ก่อนสั่งบันทึก", UI.LastSaid())
                       f.TbxPname.Text = "Paint " & k
                       f.btnSAVE.PerformClick()
                       Assert.Equal("บันทึกข้อมูลเรียบร้อยแล้ว", UI.LastSaid())
                       f.btnCLEAR.PerformClick()
                   End Sub)
            ' Cleared, the list is shown again when the form opens next.
            UI.Run(Sub() f.Close())
            ' A fresh form lists saved descriptions, so this one can be picked from its grid.
            f = App.Open(Of PSP02A)(main.mnuPSP02A)
            UI.Run(Sub()
                       ' Picking the row by its description fills the account code and its name.
                       f.GridView1.FocusedRowHandle = f.GridView1.LocateByValue(0, f.GridView1.Columns("PNAME"), "Paint " & k)
                       Assert.Equal(k, f.TbxACODE.Text)
                       Assert.Equal("Acc " & k, f.TbxANAME.Text)
                       ' Cancelling deletes the row. It leaves the list, and no PS_ACODE_DESC row
                       ' for the account is left.
                       f.btnCANCEL.PerformClick()
                       Assert.Equal("ยกเลิกข้อมูลเรียบร้อยแล้ว", UI.LastSaid())
                       Assert.Equal(DevExpress.XtraGrid.GridControl.InvalidRowHandle, f.GridView1.LocateByValue(0, f.GridView1.Columns("PNAME"), "Paint " & k))
                   End Sub)
            Assert.Equal(0L, CLng(App.Scalar("SELECT COUNT(*) FROM PS_ACODE_DESC WHERE ACODE = @p0", k)))
        Finally
            UI.Run(Sub() f.Close())
        End Try
        UI.Run(Sub() Assert.True(main.mnuPSP02A.Enabled))
    End Sub
End Class

Public Class PSP03Tests
    <Fact>
    Public Sub VatNumbersOfTheMonthAreRenumberedByInvoiceDate()
        Dim main = App.Main()
        Dim k = NewKey("F")
        ' The invoice days are inserted out of order: 20, 5, then 12.
        Dim days = New Integer() {20, 5, 12}
        Dim nos As New List(Of String)
        For Each d In days
            Dim ps = NewKey("8", 9)
            nos.Add(ps)
            ' Each bill has a refund flag, the same PS and invoice date, and the VAT number 'X',
            ' which the process must replace.
            App.Scalar("INSERT INTO PS_PURCHASE (ACTYPE, PS_NO, VCODE, PS_DATE, INV_DATE, REFUND_FLAG, VAT_NO, YEAR, MONTH) " &
                       "VALUES ('0', @p0, @p1, @p2, @p2, '*', 'X', @p3, @p4)", ps, k, New Date(ACC_YEAR, ACC_MONTH, d), ACC_YEAR, ACC_MONTH)
        Next
        Dim f = App.Open(Of PSP03)(main.mnuPSP03)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       Assert.False(main.mnuPSP03.Enabled)
                       ' The month box starts at ACC_MONTH, written without a leading zero.
                       Assert.Equal(ACC_MONTH.ToString, f.TbxMONTH.Text)
                       f.btnProcess.PerformClick()
                   End Sub)
            Assert.Equal("ประมวลผลเรียบร้อยแล้ว", UI.LastSaid())
            ' The numbers are read back in insertion order, so vat(0) is day 20, vat(1) day 5 and
            ' vat(2) day 12.
            Dim vat = nos.Select(Function(n) CStr(App.Scalar("SELECT VAT_NO FROM PS_PURCHASE WHERE ACTYPE = '0' AND PS_NO = @p0", n))).ToList()
            ' Each number is two-digit year and month, a slash and four digits. For example, 2024
            ' and 3 give "2403/0001".
            Dim pre = (ACC_YEAR Mod 100).ToString("00") & ACC_MONTH.ToString("00") & "/"
            Assert.All(vat, Sub(v) Assert.Matches("^" & pre & "[0-9]{4}$", v))
            ' Invoice days 20, 5, 12: the 5th comes first, then the 12th, then the 20th.
            Assert.True(String.CompareOrdinal(vat(1), vat(2)) < 0 AndAlso String.CompareOrdinal(vat(2), vat(0)) < 0)
        Finally
            UI.Run(Sub() f.Close())
        End Try
        ' In a locked month, the form shows the lock message and disables Process.
        LockMonth("PS_YEARMONTH_LOCK", True)
        Try
            f = App.Open(Of PSP03)(main.mnuPSP03)
            Try
                UI.Pump(200)
                Assert.Equal("ข้อมูลในเดือนนี้ถูกล็อคแล้ว ไม่สามารถเปลี่ยนแปลงแก้ไขได้", UI.LastSaid())
                UI.Run(Sub() Assert.False(f.btnProcess.Enabled))
            Finally
                UI.Run(Sub() f.Close())
            End Try
        Finally
            LockMonth("PS_YEARMONTH_LOCK", False)
        End Try
    End Sub
End Class

''' <summary>
''' Drives PSP04, where the lines of a bill are given product codes, marking them for the store, and
''' have them taken off again.
''' </summary>
Public Class PSP04Tests
    <Fact>
    Public Sub LinesOfABillTakeAndGiveBackTheirProductCodes()
        Dim main = App.Main()
        Dim k = NewKey("G")
        Dim ps = NewKey("7", 9)
        App.Scalar("INSERT INTO PS_PRODUCT_CODE (PCODE, PNAME) VALUES (@p0, 'Prod')", k)
        ' A bill of type '0' with two item lines, neither with a product code.
        App.Scalar("INSERT INTO PS_PURCHASE (ACTYPE, PS_NO, VCODE) VALUES ('0', @p0, @p1)", ps, k)
        For i = 1 To 2
            App.Scalar("INSERT INTO PS_PURCHASE_ITEM (ACTYPE, PS_NO, ITEM, PNAME, BAMT) VALUES ('0', @p0, @p1, 'Line', 10)", ps, i)
        Next
        Dim f = App.Open(Of PSP04)(main.mnuPSP04)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       Assert.False(main.mnuPSP04.Enabled)
                       ' Save with no from-number is refused.
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอกตั้งแต่เลขที่รับ", UI.LastSaid())
                       ' A number that doesn't exist is refused, and the from-box is emptied.
                       TypeIn(f.tbxRefNoFrom, "X" & ps, f.TbxRefNoTo)
                       Assert.Equal("ไม่มีเลขที่รับนี้", UI.LastSaid())
                       Assert.Equal("", f.tbxRefNoFrom.Text)
                       TypeIn(f.tbxRefNoFrom, ps, f.TbxRefNoTo)
                       TypeIn(f.TbxRefNoTo, ps, f.btnSearch)
                       ' With from and to both the bill's number, Search lists its two lines.
                       f.btnSearch.PerformClick()
                       Assert.Equal(2, f.GridView1.RowCount)
                       f.GridView1.SetRowCellValue(0, "PCODE", k)
                       f.GridView1.UpdateCurrentRow()
                       f.btnSAVE.PerformClick()
                       Assert.Equal("บันทึกข้อมูลเรียบร้อย", UI.LastSaid())
                       Assert.Equal(k, f.GridView1.GetRowCellValue(0, "PCODE").ToString)
                   End Sub)
            ' The coded line is flagged for the store and the uncoded one is not. With one of its
            ' two lines coded, the bill header is flagged too.
            Assert.Equal("*", App.Scalar("SELECT STORE_FLAG FROM PS_PURCHASE_ITEM WHERE ACTYPE = '0' AND PS_NO = @p0 AND ITEM = 1", ps))
            Assert.IsType(Of DBNull)(App.Scalar("SELECT STORE_FLAG FROM PS_PURCHASE_ITEM WHERE ACTYPE = '0' AND PS_NO = @p0 AND ITEM = 2", ps))
            Assert.Equal("*", App.Scalar("SELECT STORE_FLAG FROM PS_PURCHASE WHERE ACTYPE = '0' AND PS_NO = @p0", ps))
            ' A code taken off again leaves the line (and the bill) out of the store.
            UI.Run(Sub()
                       ' An empty code is stored as NULL. With no coded line left, the bill's
                       ' store flag is cleared as well.
                       f.GridView1.SetRowCellValue(0, "PCODE", "")
                       f.GridView1.UpdateCurrentRow()
                       f.btnSAVE.PerformClick()
                   End Sub)
            Assert.Equal("บันทึกข้อมูลเรียบร้อย", UI.LastSaid())
            Assert.IsType(Of DBNull)(App.Scalar("SELECT PCODE FROM PS_PURCHASE_ITEM WHERE ACTYPE = '0' AND PS_NO = @p0 AND ITEM = 1", ps))
            Assert.IsType(Of DBNull)(App.Scalar("SELECT STORE_FLAG FROM PS_PURCHASE WHERE ACTYPE = '0' AND PS_NO = @p0", ps))
        Finally
            UI.Run(Sub() f.Close())
        End Try
        UI.Run(Sub() Assert.True(main.mnuPSP04.Enabled))
    End Sub
End Class

Public Class PSP05Tests
    <Fact>
    Public Sub StoreLinesOfADayAreTransferredAgainAndRefusedInALockedStoreMonth()
        Dim main = App.Main()
        Dim k = NewKey("H")
        ' Day 27 is used unless today is the 27th, in which case day 26 is used.
        Dim day = If(Date.Today.Day = 27, 26, 27)
        ' The bill number is two-digit year, month, day, "9" and two random digits. For example,
        ' 2024, 3, day 27 and 42 give "240327942".
        Dim ps = (ACC_YEAR Mod 100).ToString("00") & ACC_MONTH.ToString("00") & day.ToString("00") & "9" & RandomNumber(10, 99).ToString()
        ' The receipt reference drops the year: "240327942" gives "0327942".
        Dim refNo = ps.Substring(2, 7)
        ' The day's store lines of an earlier run of this test are taken away first.
        App.Scalar("DELETE FROM PS_PURCHASE_ITEM WHERE PS_NO LIKE @p0 AND PNAME = 'Store line'", ps.Substring(0, 6) & "%")
        ' Receipts of earlier runs on the same day are matched by the reference's month and day,
        ' for example "0327%".
        App.Scalar("DELETE FROM PS_RECEIVE WHERE REFNO LIKE @p0 AND PNAME = 'Store line'", refNo.Substring(0, 4) & "%")
        For i = 1 To 2
            ' Two flagged store lines of 4 at 2.5, worth 10, with product code k and an invoice
            ' date on the chosen day.
            App.Scalar("INSERT INTO PS_PURCHASE_ITEM (ACTYPE, PS_NO, ITEM, VCODE, PNAME, PQTY, PPRC, BAMT, PCODE, STORE_FLAG, INV_DATE, DO_NO, YEAR, MONTH) " &
                       "VALUES ('0', @p0, @p1, @p2, 'Store line', 4, 2.5, 10, @p2, '*', @p3, 'DO', @p4, @p5)", ps, i, k, New Date(ACC_YEAR, ACC_MONTH, day), ACC_YEAR, ACC_MONTH)
        Next
        Dim f = App.Open(Of PSP05)(main.mnuPSP05)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       Assert.False(main.mnuPSP05.Enabled)
                       ' Process with no date is refused.
                       f.btnPROCESS.PerformClick()
                       Assert.Equal("กรุณากรอกวันที่ ที่ต้องการประมวลผล", UI.LastSaid())
                       TypeIn(f.TbxProcessDate, PeriodDay(day), f.BtnList)
                       f.BtnList.PerformClick()
                       ' Listing the day shows both store lines.
                       Assert.Equal(2, f.BandedGridView1.RowCount)
                       f.btnPROCESS.PerformClick()
                       Assert.Equal("บันทึกข้อมูลเรียบร้อย", UI.LastSaid())
                   End Sub)
            ' Two receipt rows are written under the reference in ACC_YEAR. Receipt item '2'
            ' carries amount 10.
            Assert.Equal(2L, CLng(App.Scalar("SELECT COUNT(*) FROM PS_RECEIVE WHERE REFNO = @p0 AND YEAR = @p1", refNo, ACC_YEAR)))
            Assert.Equal(10D, CDec(App.Scalar("SELECT PAMT FROM PS_RECEIVE WHERE REFNO = @p0 AND ITEM = '2'", refNo)))
            ' Transferred again (asked first): the receipts are replaced, not doubled.
            UI.Run(Sub()
                       f.BtnList.PerformClick()
                       ' A line already transferred is listed with ISEXIST "Y".
                       Assert.Equal("Y", f.BandedGridView1.GetRowCellValue(0, "ISEXIST").ToString)
                       f.btnPROCESS.PerformClick()
                   End Sub)
            ' Processing again first asks about the earlier transfer; the question is recorded in
            ' Said. The process then completes.
            Assert.Contains("ข้อมูลนี้ได้เคยมีการโอนข้อมูลแล้ว ต้องการโอนข้อมูลเข้า Store หรือไม่", UI.Said)
            Assert.Equal("บันทึกข้อมูลเรียบร้อย", UI.LastSaid())
            ' Still two receipts, so the old ones were replaced, not doubled.
            Assert.Equal(2L, CLng(App.Scalar("SELECT COUNT(*) FROM PS_RECEIVE WHERE REFNO = @p0 AND YEAR = @p1", refNo, ACC_YEAR)))
            ' A lock on the store month makes the process refuse. The lock row is removed in
            ' Finally, so other runs are not blocked.
            App.Scalar("INSERT INTO PS_STORE_YEARMONTH_LOCK (YEAR, MONTH, LOCK_FLAG) VALUES (@p0, @p1, '*')", ACC_YEAR, ACC_MONTH)
            Try
                UI.Run(Sub()
                           f.BtnList.PerformClick()
                           f.btnPROCESS.PerformClick()
                       End Sub)
                Assert.Equal("ข้อมูลของ เดือน-ปี นี้ถูกประมวลผลแล้ว ไม่สามารถประมวลผลได้", UI.LastSaid())
            Finally
                App.Scalar("DELETE FROM PS_STORE_YEARMONTH_LOCK WHERE YEAR = @p0 AND MONTH = @p1", ACC_YEAR, ACC_MONTH)
            End Try
        Finally
            UI.Run(Sub() f.Close())
        End Try
        UI.Run(Sub() Assert.True(main.mnuPSP05.Enabled))
    End Sub

    <Fact>
    Public Sub TenthLineReceivedUnderTheLetterAIsListedAsTransferred()
        Dim main = App.Main()
        Dim k = NewKey("H")
        ' Day 25 is used unless today is the 25th, in which case day 24 is used.
        Dim day = If(Date.Today.Day = 25, 24, 25)
        ' The number has the same layout as above: two-digit year, month, day, "9" and two random
        ' digits.
        Dim ps = (ACC_YEAR Mod 100).ToString("00") & ACC_MONTH.ToString("00") & day.ToString("00") & "9" & RandomNumber(10, 99).ToString()
        App.Scalar("DELETE FROM PS_PURCHASE_ITEM WHERE PS_NO LIKE @p0 AND PNAME = 'Store line'", ps.Substring(0, 6) & "%")
        ' Ten flagged store lines for the same bill, numbered 1 to 10.
        For i = 1 To 10
            App.Scalar("INSERT INTO PS_PURCHASE_ITEM (ACTYPE, PS_NO, ITEM, VCODE, PNAME, PQTY, PPRC, BAMT, STORE_FLAG, INV_DATE, YEAR, MONTH) " &
                       "VALUES ('0', @p0, @p1, @p2, 'Store line', 4, 2.5, 10, '*', @p3, @p4, @p5)", ps, i, k, New Date(ACC_YEAR, ACC_MONTH, day), ACC_YEAR, ACC_MONTH)
        Next
        ' The store keeps a tenth line under the letter A.
        App.Scalar("INSERT INTO PS_RECEIVE (REFNO, ITEM, YEAR, PNAME, PQTY, REMAIN_QTY) VALUES (@p0, 'A', @p1, 'Store line', 4, 4)", ps.Substring(2, 7), ACC_YEAR)
        Dim f = App.Open(Of PSP05)(main.mnuPSP05)
        Try
            UI.Run(Sub()
                       TypeIn(f.TbxProcessDate, PeriodDay(day), f.BtnList)
                       f.BtnList.PerformClick()
                       ' All ten lines are listed, and the tenth (grid row 9) must show ISEXIST
                       ' "Y", matched to receipt item 'A'.
                       Assert.Equal(10, f.BandedGridView1.RowCount)
                       Assert.Equal("Y", f.BandedGridView1.GetRowCellValue(9, "ISEXIST").ToString)
                   End Sub)
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub
End Class

''' <summary>
''' Drives PSP07, which totals a vendor's purchases of the month into the year's totals row.
''' </summary>
Public Class PSP07Tests
    <Fact>
    Public Sub PurchasesOfTheMonthAreTotalledForTheVendor()
        Dim main = App.Main()
        Dim k = NewKey("J")
        PsRefs(k)
        ' Two purchases of the month, 100 and 50.5, under new numbers for vendor k.
        For Each amt In New Decimal() {100D, 50.5D}
            App.Scalar("INSERT INTO PS_PURCHASE (ACTYPE, PS_NO, VCODE, PS_AMT, YEAR, MONTH) VALUES ('0', @p0, @p1, @p2, @p3, @p4)",
                       NewKey("6", 9), k, amt, ACC_YEAR, ACC_MONTH)
        Next
        Dim f = App.Open(Of PSP_07)(main.mnuPSP07)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       Assert.False(main.mnuPSP07.Enabled)
                       ' The vendor list of the form includes k before it is chosen.
                       Assert.Contains(k, f.CboVCODE.Properties.Items.Cast(Of Object)().Select(Function(x) x.ToString()))
                       f.CboVCODE.Text = k
                       f.btnProcess.PerformClick()
                   End Sub)
            Assert.Equal("ประมวลผลเรียบร้อยแล้ว", UI.LastSaid())
            ' The month's column is chosen by ACC_MONTH - 1. For example, month 3 picks "MAR", so
            ' the column read is MAR_AMT.
            Dim col = New String() {"JAN", "FEB", "MAR", "APR", "MAY", "JUN", "JUL", "AUG", "SEP", "OCT", "NOV", "DEC"}(ACC_MONTH - 1) & "_AMT"
            ' 100 + 50.5 = 150.5 is stored in the month's column.
            Assert.Equal(150.5D, CDec(App.Scalar("SELECT " & col & " FROM PS_PSTOTAL WHERE YEAR = @p0 AND VCODE = @p1", ACC_YEAR, k)))
        Finally
            UI.Run(Sub() f.Close())
        End Try
        UI.Run(Sub() Assert.True(main.mnuPSP07.Enabled))
    End Sub
End Class

''' <summary>
''' Drives the credit-note form PSP08: numbering, saving against an order line, cancelling, the
''' refusals, and out-of-turn numbers.
''' </summary>
Public Class PSP08Tests
    ''' <summary>Vendor k's type, a VAT number of the month for the next to follow, and an order po of k.</summary>
    Private Shared Function Prepare(ByVal k As String) As String
        PsRefs(k)
        ' A bill with VAT number year-month "/0001" is already on file, so the note's VAT number
        ' follows it. For example, 2024 and 3 give "2403/0001".
        App.Scalar("INSERT INTO PS_PURCHASE (ACTYPE, PS_NO, VAT_NO, YEAR, MONTH) VALUES ('0', @p0, @p1, @p2, @p3)",
                   NewKey("5", 9), (ACC_YEAR Mod 100).ToString("00") & ACC_MONTH.ToString("00") & "/0001", ACC_YEAR, ACC_MONTH)
        ' The order number is a random nine-digit number.
        Dim po = RandomNumber(100000000, 999999999).ToString()
        PsOrder(k, po, 1)
        Return po
    End Function

    ''' <summary>A credit note of vendor k with one line of 2 units at -100 on order line po-1.</summary>
    Private Shared Sub TypeNote(ByVal f As PSP08, ByVal k As String, ByVal po As String, ByVal amount As Decimal)
        ' Leaving the date numbers the note; leaving the number gives it the next VAT number.
        f.TbxDATE.Focus()
        f.TbxPS_NO.Focus()
        f.TbxDO_NO.Focus()
        TypeIn(f.TbxDO_NO, "CN" & k, f.TbxINV_DATE)
        TypeIn(f.TbxINV_DATE, PeriodDay(10), f.TbxVCODE)
        TypeIn(f.TbxVCODE, k, f.TbxDUE_DATE)
        f.TbxDUE_DATE.Text = PeriodDay(28)
        ' The purchase type is picked by finding code k among the combo's items.
        f.CboPS_CODE.SelectedIndex = f.CboPS_CODE.Properties.Items.IndexOf(k)
        f.TbxREM.Text = "Returned " & k
        f.GridControl1.Focus()
        f.GridView1.AddNewRow()
        f.GridView1.SetFocusedRowCellValue("ACODE", k)
        f.GridView1.SetFocusedRowCellValue("PNAME", "Prod " & k)
        f.GridView1.SetFocusedRowCellValue("PQTY", 2)
        f.GridView1.SetFocusedRowCellValue("BAMT", amount)
        f.GridView1.SetFocusedRowCellValue("PO_NO", po & "-1")
        f.GridView1.UpdateCurrentRow()
    End Sub

    <Fact>
    Public Sub CreditNoteIsNumberedSavedCountsOnItsOrderAndIsCancelled()
        Dim main = App.Main()
        Dim k = NewKey("K")
        Dim po = Prepare(k)
        Dim f = App.Open(Of PSP08)(main.mnuPSP08)
        Dim psNo As String = ""
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       Assert.False(main.mnuPSP08.Enabled)
                       TypeNote(f, k, po, -100D)
                       psNo = f.TbxPS_NO.Text
                       ' The note number is six digits, "9", a digit from 0 to 4, then one more
                       ' digit.
                       Assert.Matches("^[0-9]{6}9[0-4][0-9]$", psNo)
                       Assert.Matches("^[0-9]{4}/[0-9]{4}$", f.TbxVAT_NO.Text)
                       Assert.Equal("Vendor " & k, f.TbxVNAME2.Text)
                       ' An amount of -100 with 7 percent VAT gives -107.
                       Assert.Equal(-107D, CDec(f.TbxTOTAL_AMT.EditValue))
                       f.btnSAVE.PerformClick()
                   End Sub)
            Assert.Equal("บันทึกข้อมูลเรียบร้อยแล้ว", UI.LastSaid())
            Assert.Equal(-100D, CDec(App.Scalar("SELECT PS_AMT FROM PS_PURCHASE WHERE ACTYPE = '1' AND PS_NO = @p0", psNo)))
            ' The "%" cell was left empty: the line's percent is 0.
            Assert.Equal(0D, CDec(App.Scalar("SELECT [PERCENT] FROM PS_PURCHASE_ITEM WHERE ACTYPE = '1' AND PS_NO = @p0", psNo)))
            Assert.Equal(2D, CDec(App.Scalar("SELECT RCV_QTY FROM PS_PURCHASE_ORDER WHERE PO_NO = @p0 AND ITEM = 1", po)))
            UI.Run(Sub()
                       ' After the save, the form still holds the note with its one line and its
                       ' text, and cancel is enabled.
                       Assert.Equal(1, f.GridView1.RowCount)
                       Assert.Equal("Returned " & k, f.TbxREM.Text)
                       Assert.True(f.btnCANCEL.Enabled)
                       f.btnCANCEL.PerformClick()
                   End Sub)
            Assert.Equal("ยกเลิกข้อมูลเรียบร้อยแล้ว", UI.LastSaid())
            Assert.Equal(0L, CLng(App.Scalar("SELECT COUNT(*) FROM PS_PURCHASE_ITEM WHERE ACTYPE = '1' AND PS_NO = @p0", psNo)))
            ' Cancelling the note deletes its lines and takes the 2 units back off the order line.
            Assert.Equal(0D, CDec(App.Scalar("SELECT RCV_QTY FROM PS_PURCHASE_ORDER WHERE PO_NO = @p0 AND ITEM = 1", po)))
        Finally
            UI.Run(Sub() f.Close())
        End Try
        UI.Run(Sub() Assert.True(main.mnuPSP08.Enabled))
    End Sub

    <Fact>
    Public Sub PositiveCreditNoteMissingTextAndNumberOutOfTurnAreRefused()
        Dim main = App.Main()
        Dim k = NewKey("K")
        Dim po = Prepare(k)
        Dim f = App.Open(Of PSP08)(main.mnuPSP08)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       TypeNote(f, k, po, 100D)
                       Dim psNo = f.TbxPS_NO.Text
                       f.btnSAVE.PerformClick()
                       ' A credit note with a positive amount is refused.
                       Assert.Equal("เป็นใบลดหนี้ต้องกรอกเป็นค่าติดลบ", UI.LastSaid())
                       f.TbxREM.Text = ""
                       f.btnSAVE.PerformClick()
                       ' An empty description is refused, and neither refusal saved the note.
                       Assert.Equal("กรุณากรอก อธิบายรายการ ก่อนสั่งบันทึก", UI.LastSaid())
                       Assert.Equal(0L, CLng(App.Scalar("SELECT COUNT(*) FROM PS_PURCHASE WHERE ACTYPE = '1' AND PS_NO = @p0", psNo)))
                       ' A number two past the last one is out of turn.
                       TypeIn(f.TbxPS_NO, psNo.Substring(0, 7) & (Val(f.TbxLAST_NO.Text.Substring(7, 2)) + 2).ToString("00"), f.TbxDO_NO)
                       Assert.Equal("ต้องกรอกตามลำดับ", UI.LastSaid())
                   End Sub)
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub
End Class

''' <summary>
''' Drives the adjustment form PSP09: loading an old bill, reversing it and entering it again under
''' new numbers, and the quantity rule.
''' </summary>
Public Class PSP09Tests
    <Fact>
    Public Sub DocumentsOwnVatFlagAndALineWithoutQuantityAreLoaded()
        Dim main = App.Main()
        Dim k = NewKey("L")
        PsRefs(k)
        ' Two-digit year, month, day 05, "8" and two random digits.
        Dim old = (ACC_YEAR Mod 100).ToString("00") & ACC_MONTH.ToString("00") & "05" & "8" & RandomNumber(10, 99).ToString()
        ' Vendor k charges VAT; this bill of k was entered without it.
        App.Scalar("INSERT INTO PS_PURCHASE (ACTYPE, PS_NO, PS_DATE, DO_NO, VCODE, PS_CODE, VAT_PCT, PS_AMT, VAT_AMT, YEAR, MONTH) " &
                   "VALUES ('0', @p0, @p1, 'INV' + @p2, @p2, @p2, 0, 300, 0, @p3, @p4)", old, New Date(ACC_YEAR, ACC_MONTH, 5), k, ACC_YEAR, ACC_MONTH)
        App.Scalar("INSERT INTO PS_PSVENDER (ACTYPE, PS_NO, VCODE, VNAME) VALUES ('0', @p0, @p1, 'Vendor ' + @p1)", old, k)
        For i = 1 To 2
            App.Scalar("INSERT INTO PS_PURCHASE_ITEM (ACTYPE, PS_NO, ITEM, ACODE, PNAME, PQTY, BAMT, PERCENT, YEAR, MONTH) " &
                       "VALUES ('0', @p0, @p1, @p2, 'Prod', @p3, 150, 0, @p4, @p5)", old, i, k, 2 - i, ACC_YEAR, ACC_MONTH)
        Next
        Dim f = App.Open(Of PSP09)(main.mnuPSP09)
        Try
            UI.Run(Sub()
                       ' Post type index 2 is the one that reverses a bill and enters it again.
                       f.RdoPOST_TYPE.SelectedIndex = 2
                       TypeIn(f.TbxPS_NO_Del, old, f.TbxR_PS_NO)
                       ' Both VAT boxes stay unticked, following the bill's own flag rather than
                       ' the vendor's.
                       Assert.False(f.ChkVAT_FLAG_Del.Checked)
                       Assert.False(f.ChkVAT_FLAG.Checked)
                       ' Both lines load, including the one with zero quantity.
                       Assert.Equal(2, f.GridView1.RowCount)
                   End Sub)
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub

    <Fact>
    Public Sub BillIsReversedAndEnteredAgainUnderAdjustmentNumbersOnce()
        Dim main = App.Main()
        Dim k = NewKey("L")
        PsRefs(k)
        Dim yymm = (ACC_YEAR Mod 100).ToString("00") & ACC_MONTH.ToString("00")
        Dim old = yymm & "03" & "8" & RandomNumber(10, 99).ToString()
        Dim po = RandomNumber(100000000, 999999999).ToString()
        PsOrder(k, po, 1)
        ' The order line already shows the 2 units of the old bill as received.
        App.Scalar("UPDATE PS_PURCHASE_ORDER SET RCV_QTY = 2 WHERE PO_NO = @p0", po)
        ' The old bill is 200 plus 14 of VAT (7 percent), with VAT number year-month "/0001",
        ' dated day 3.
        App.Scalar("INSERT INTO PS_PURCHASE (ACTYPE, PS_NO, PS_DATE, INV_DATE, DUE_DATE, DO_NO, VCODE, PS_CODE, VAT_FLAG, VAT_PCT, REFUND_FLAG, " &
                   "VAT_NO, PS_AMT, VAT_AMT, REM, YEAR, MONTH) VALUES ('0', @p0, @p1, @p1, @p1, 'INV' + @p2, @p2, @p2, '*', 7, '*', @p3, 200, 14, 'Bill', @p4, @p5)",
                   old, New Date(ACC_YEAR, ACC_MONTH, 3), k, yymm & "/0001", ACC_YEAR, ACC_MONTH)
        App.Scalar("INSERT INTO PS_PSVENDER (ACTYPE, PS_NO, VCODE, VNAME) VALUES ('0', @p0, @p1, 'Vendor ' + @p1)", old, k)
        ' Its one line, 2 units at 100, points at order line "po-1".
        App.Scalar("INSERT INTO PS_PURCHASE_ITEM (ACTYPE, PS_NO, ITEM, ACODE, PNAME, PQTY, BAMT, PERCENT, PPRC, PO_NO, VAT_FLAG, YEAR, MONTH) " &
                   "VALUES ('0', @p0, 1, @p1, 'Prod', 2, 200, 0, 100, @p2, '*', @p3, @p4)", old, k, po & "-1", ACC_YEAR, ACC_MONTH)
        Dim f = App.Open(Of PSP09)(main.mnuPSP09)
        Dim rev As String = "", renew As String = ""
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       Assert.False(main.mnuPSP09.Enabled)
                       f.RdoPOST_TYPE.SelectedIndex = 2
                       ' Choosing post type 2 gives both new numbers. The reversal number is P,
                       ' two-digit year, month and four digits.
                       rev = f.TbxR_PS_NO.Text
                       renew = f.TbxPS_NO.Text
                       Assert.Matches("^P" & yymm & "[0-9]{4}$", rev)
                       ' Entering the old number asks whether to copy the old bill into the new
                       ' one. It fills both vendor boxes and the single line, worth 200.
                       TypeIn(f.TbxPS_NO_Del, old, f.TbxR_PS_NO)
                       Assert.Equal("ต้องการเรียกข้อมูลเก่ามาใส่ในรายการใหม่หรือไม่?", UI.LastSaid())
                       Assert.Equal(k, f.TbxVCODE_Del.Text)
                       Assert.Equal(k, f.TbxVCODE.Text)
                       Assert.Equal(1, f.GridView1.RowCount)
                       Assert.Equal(200D, CDec(f.TbxPS_AMT.EditValue))
                       f.btnSAVE.PerformClick()
                   End Sub)
            Assert.Equal("บันทึกข้อมูลเรียบร้อยแล้ว", UI.LastSaid())
            ' The reversal is the old bill negated (-200, quantity -2); the new entry is +200.
            Assert.Equal(-200D, CDec(App.Scalar("SELECT PS_AMT FROM PS_PURCHASE WHERE ACTYPE = '0' AND PS_NO = @p0", rev)))
            Assert.Equal(-2D, CDec(App.Scalar("SELECT PQTY FROM PS_PURCHASE_ITEM WHERE ACTYPE = '0' AND PS_NO = @p0", rev)))
            Assert.Equal(200D, CDec(App.Scalar("SELECT PS_AMT FROM PS_PURCHASE WHERE ACTYPE = '0' AND PS_NO = @p0", renew)))
            ' The adjustment row of the reversal refers back to the old number, and the new entry
            ' has one adjustment row of its own.
            Assert.Equal(old, App.Scalar("SELECT REF_NO FROM PS_DEBIT_CREDIT WHERE ACTYPE = '5' AND PS_NO = @p0", rev))
            Assert.Equal(1L, CLng(App.Scalar("SELECT COUNT(*) FROM PS_DEBIT_CREDIT WHERE ACTYPE = '5' AND PS_NO = @p0", renew)))
            ' The reversal takes the quantity off its order, the new bill puts it back.
            Assert.Equal(2D, CDec(App.Scalar("SELECT RCV_QTY FROM PS_PURCHASE_ORDER WHERE PO_NO = @p0", po)))
            UI.Run(Sub()
                       f.btnCLEAR.PerformClick()
                       ' Loading the same old number again, under post type 0, is refused because
                       ' it was already adjusted.
                       f.RdoPOST_TYPE.SelectedIndex = 0
                       TypeIn(f.TbxPS_NO_Del, old, f.TbxR_PS_NO)
                   End Sub)
            Assert.Equal("เลขที่นี้ได้เคยปรับปรุงโดยยกเลิกไปแล้ว", UI.LastSaid())
        Finally
            UI.Run(Sub() f.Close())
        End Try
        UI.Run(Sub() Assert.True(main.mnuPSP09.Enabled))
    End Sub

    <Fact>
    Public Sub NegativeQuantityIsRefused()
        Dim main = App.Main()
        Dim f = App.Open(Of PSP09)(main.mnuPSP09)
        Try
            UI.Run(Sub()
                       ' Post type 1 allows new lines to be typed in the grid.
                       f.RdoPOST_TYPE.SelectedIndex = 1
                       f.GridControl1.Focus()
                       f.GridView1.AddNewRow()
                       TypeCell(f.GridView1, "PQTY", "-2")
                       ' A negative quantity is rejected in the cell itself, with the error text
                       ' on the grid's current cell.
                       Assert.Equal("ห้ามมีค่าน้อยกว่า 1", GridBody(f.GridControl1).CurrentCell.ErrorText)
                       ' The edit is cancelled, so the rejected value doesn't stay in the cell
                       ' editor when the form closes.
                       GridBody(f.GridControl1).CancelEdit()
                   End Sub)
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub
End Class

''' <summary>
''' Opens the credit-note and adjustment forms in a locked month, which must both show the lock
''' message and hide save.
''' </summary>
Public Class ProcurementLockTests
    <Fact>
    Public Sub LockedMonthHidesSaveOnNotesAndAdjustments()
        Dim main = App.Main()
        LockMonth("PS_YEARMONTH_LOCK", True)
        Try
            UI.ClearSaid()
            Dim n = App.Open(Of PSP08)(main.mnuPSP08)
            Dim a = App.Open(Of PSP09)(main.mnuPSP09)
            Try
                UI.Pump(200)
                ' Each form shows the lock message once, so there are two in all.
                Assert.Equal(2, UI.Said.Where(Function(x) x = "ข้อมูลในเดือนนี้ถูกล็อคแล้ว ไม่สามารถเปลี่ยนแปลงแก้ไขได้").Count())
                UI.Run(Sub()
                           Assert.False(n.btnSAVE.Visible)
                           ' On the credit-note form, cancel is hidden as well as save.
                           Assert.False(n.btnCANCEL.Visible)
                           Assert.False(a.btnSAVE.Visible)
                       End Sub)
            Finally
                UI.Run(Sub()
                           n.Close()
                           a.Close()
                       End Sub)
            End Try
        Finally
            ' The lock is lifted in Finally, so other tests find the month open.
            LockMonth("PS_YEARMONTH_LOCK", False)
        End Try
    End Sub
End Class
