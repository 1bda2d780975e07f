' The store transaction forms (issue 11): each opened from its main-menu item, its job done through
' the form, then the rules its code checks.

''' <summary>What a user does on these forms, and the rows they need (the base of the test classes here).</summary>
Public MustInherit Class StoreFormTest
    Private Shared ReadOnly rnd As New Random()

    ''' <summary>A key unique to this run, at most n characters.</summary>
    Protected Shared Function NewKey(ByVal prefix As String, Optional ByVal n As Integer = 10) As String
        Dim s = prefix & Guid.NewGuid().ToString("N").ToUpper()
        Return s.Substring(0, n)
    End Function

    ''' <summary>A new product code in the program's mask (99-99999-99) with its product row.</summary>
    Protected Shared Function NewProduct(ByVal name As String, Optional ByVal unit As String = "ช") As String
        Dim pcode As String
        SyncLock rnd
            pcode = rnd.Next(10, 99) & "-" & rnd.Next(10000, 99999) & "-" & rnd.Next(10, 99)
        End SyncLock
        App.Scalar("INSERT INTO PS_PRODUCT_CODE (PCODE, PNAME, PSIZE, PUNIT, UNIT_TYPE, REFER_PRC, ACODE) " &
                   "VALUES (@p0, @p1, 'L', @p2, 'PCS', 12.5, '51100')", pcode, name, unit)
        Return pcode
    End Function

    ''' <summary>Types the text into the box (focused first), then leaves it for the next box.</summary>
    Protected Shared Sub TypeIn(ByVal box As Control, ByVal text As String, ByVal nextBox As Control)
        box.Focus()
        box.Text = text
        nextBox.Focus()
    End Sub

    ''' <summary>Clicks the row with that handle: the grid takes the focus, the row is focused, then the click.</summary>
    Protected Shared Sub ClickGridRow(ByVal view As DevExpress.XtraGrid.Views.Grid.GridView, ByVal handle As Integer)
        Dim dgv = view.GridControl.Controls.OfType(Of DataGridView)().First()
        dgv.Focus()
        view.FocusedRowHandle = handle
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(dgv, {EventArgs.Empty})
    End Sub

    ''' <summary>Clicks the grid's navigator button with that text ("+" appends, "-" removes).</summary>
    Protected Shared Sub ClickNavigator(ByVal grid As DevExpress.XtraGrid.GridControl, ByVal text As String)
        grid.EmbeddedNavigator.Items.Cast(Of ToolStripItem)().First(Function(i) i.Text = text).PerformClick()
    End Sub

    ''' <summary>Types into the focused row's cell of that field, as a user does in the grid, and posts it.</summary>
    Protected Shared Sub TypeCell(ByVal view As DevExpress.XtraGrid.Views.Grid.GridView, ByVal field As String, ByVal text As String)
        Dim dgv = view.GridControl.Controls.OfType(Of DataGridView)().First()
        dgv.Focus()
        view.FocusedColumn = view.Columns(field)
        dgv.BeginEdit(True)
        Dim ed = dgv.EditingControl
        If TypeOf ed Is ComboBox Then
            Dim cb = DirectCast(ed, ComboBox)
            cb.SelectedValue = text
            If cb.SelectedIndex < 0 Then cb.Text = text
        Else
            ed.Text = text
        End If
        dgv.NotifyCurrentCellDirty(True)
        view.CloseEditor()
    End Sub

    ''' <summary>Locks (or unlocks) the store month of the accounting period, as STP00 does.</summary>
    Protected Shared Sub LockStoreMonth(ByVal locked As Boolean)
        App.Scalar("DELETE FROM PS_STORE_YEARMONTH_LOCK WHERE [YEAR] = @p0 AND [MONTH] = @p1", ACC_YEAR, ACC_MONTH)
        If locked Then
            App.Scalar("INSERT INTO PS_STORE_YEARMONTH_LOCK ([YEAR], [MONTH], LOCK_FLAG) VALUES (@p0, @p1, '*')", ACC_YEAR, ACC_MONTH)
        End If
    End Sub
End Class

Public Class STP01Tests
    Inherits StoreFormTest

    Private Shared Function NewVendorAndDepartment() As String()
        Dim v = NewKey("V", 8), g = NewKey("G", 8)
        App.Scalar("INSERT INTO PS_VENDER (VCODE, VNAME) VALUES (@p0, 'Vendor 11')", v)
        App.Scalar("INSERT INTO PS_DEPARTMENT (GCODE, GNAME) VALUES (@p0, 'Dept 11')", g)
        Return {v, g}
    End Function

    ''' <summary>Fills the receipt's header and one line from the product code, and adds the line.</summary>
    Private Shared Sub EnterReceipt(ByVal f As STP01, ByVal vcode As String, ByVal gcode As String, ByVal pcode As String, ByVal qty As String)
        TypeIn(f.TbxInvNo, "INV11", f.TbxInvDate)
        TypeIn(f.TbxInvDate, f.TbxCurrentDate.Text, f.TbxVCode)
        TypeIn(f.TbxVCode, vcode, f.TbxStampNo)
        AddLine(f, gcode, pcode, qty)
    End Sub

    Private Shared Sub AddLine(ByVal f As STP01, ByVal gcode As String, ByVal pcode As String, ByVal qty As String)
        TypeIn(f.TbxPCODE, pcode, f.tbxGPNAME)
        TypeIn(f.tbxGGCODE, gcode, f.tbxGPQTY)
        TypeIn(f.tbxGPQTY, qty, f.tbxGBAMT)
        TypeIn(f.tbxGBAMT, "100", f.tbxGPERCENT)
        f.btnGAdd.PerformClick()
    End Sub

    <Fact>
    Public Sub ReceiptIsSavedAndFoundAgainByItsNumber()
        Dim main = App.Main()
        Dim vg = NewVendorAndDepartment()
        Dim pcode = NewProduct("Glove")
        Dim f = App.Open(Of STP01)(main.mnuSTP01)
        Dim refno As String = ""
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       Assert.False(main.mnuSTP01.Enabled)
                       EnterReceipt(f, vg(0), vg(1), pcode, "5")
                       Assert.Equal("Vendor 11", f.TbxVName.Text)
                       Assert.Equal(1, f.DataTable1.Rows.Count)
                       Assert.Equal("Glove", f.DataTable1.Rows(0)("PNAME"))
                       Assert.Equal("100.00", f.TbxBahtAmt.Text)
                       f.btnSAVE.PerformClick()
                       refno = f.TbxRefNo.Text
                   End Sub)
            Assert.Equal("Ref# " & refno & " บันทึกข้อมูลเรียบร้อย", UI.LastSaid())
            Assert.Equal(pcode, App.Scalar("SELECT PCODE FROM PS_RECEIVE WHERE [YEAR] = @p0 AND REFNO = @p1 AND ITEM = '1'", ACC_YEAR, refno))
            Assert.Equal(20D, CDec(App.Scalar("SELECT PPRC FROM PS_RECEIVE WHERE [YEAR] = @p0 AND REFNO = @p1", ACC_YEAR, refno)))
            UI.Run(Sub()
                       f.btnCLEAR.PerformClick()
                       Assert.Equal(0, f.DataTable1.Rows.Count)
                       Assert.Equal(refno, f.TbxLastNo.Text)
                       TypeIn(f.TbxRefNo, refno, f.TbxInvNo)
                       Assert.Equal(vg(0), f.TbxVCode.Text)
                       Assert.Equal("INV11", f.TbxInvNo.Text)
                       Assert.Equal(1, f.DataTable1.Rows.Count)
                       Assert.Equal(pcode, f.DataTable1.Rows(0)("PCODE"))
                   End Sub)
        Finally
            UI.Run(Sub() f.Close())
        End Try
        UI.Run(Sub() Assert.True(main.mnuSTP01.Enabled))
    End Sub
    <Fact>
    Public Sub LineTakenAgainstARequestCountsAsReceivedUntilItIsRemoved()
        Dim main = App.Main()
        Dim vg = NewVendorAndDepartment()
        Dim pcode = NewProduct("Helmet")
        Dim ip = NewKey("IP"), po = NewKey("PO")
        App.Scalar("INSERT INTO PS_REQUEST (IP_NO, ITEM, PO_REQ_NO, PCODE, ORDER_QTY, RCV_QTY) VALUES (@p0, 1, @p1, @p2, 10, 0)", ip, po, pcode)
        Dim received = Function() CDec(App.Scalar("SELECT RCV_QTY FROM PS_REQUEST WHERE IP_NO = @p0", ip))
        Dim f = App.Open(Of STP01)(main.mnuSTP01)
        Dim refno As String = "", other As String = ""
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       ' A second receipt, saved first, that the removal below must leave alone.
                       EnterReceipt(f, vg(0), vg(1), pcode, "3")
                       f.btnSAVE.PerformClick()
                       other = f.TbxRefNo.Text
                       f.btnCLEAR.PerformClick()
                       TypeIn(f.TbxInvNo, "INV11", f.TbxInvDate)
                       TypeIn(f.TbxInvDate, f.TbxCurrentDate.Text, f.TbxVCode)
                       TypeIn(f.TbxVCode, vg(0), f.TbxStampNo)
                       TypeIn(f.TbxPCODE, pcode, f.tbxGPNAME)
                       TypeIn(f.tbxGGCODE, vg(1), f.tbxGORDER)
                       TypeIn(f.tbxGORDER, po, f.TbxGOrderItem)
                       TypeIn(f.TbxGOrderItem, "1", f.tbxGPQTY)
                       Assert.Equal(ip, f.TbxIPNO.Text)
                       Assert.Equal(10D, CDec(f.TbxOrderQty.EditValue))
                       TypeIn(f.tbxGPQTY, "20", f.tbxGBAMT)
                       Assert.Equal("กรอก [จำนวนรับ] เกิน [จำนวนสั่ง]", UI.LastSaid())
                       Assert.Equal(0D, CDec(f.tbxGPQTY.EditValue))
                       TypeIn(f.tbxGPQTY, "4", f.tbxGBAMT)
                       TypeIn(f.tbxGBAMT, "100", f.tbxGPERCENT)
                       f.btnGAdd.PerformClick()
                       f.btnSAVE.PerformClick()
                       refno = f.TbxRefNo.Text
                   End Sub)
            Assert.Equal(4D, received())
            UI.Run(Sub()
                       f.btnCLEAR.PerformClick()
                       TypeIn(f.TbxRefNo, refno, f.TbxInvNo)
                       ClickGridRow(f.GridView1, 0)
                       Assert.True(f.BtnGUpdate.Visible)
                       Assert.Equal(po, f.tbxGORDER.Text)
                       TypeIn(f.tbxGPQTY, "6", f.tbxGBAMT)
                       f.BtnGUpdate.PerformClick()
                       f.btnSAVE.PerformClick()
                   End Sub)
            Assert.Equal(6D, received())
            UI.Run(Sub()
                       f.btnCLEAR.PerformClick()
                       TypeIn(f.TbxRefNo, refno, f.TbxInvNo)
                       ClickGridRow(f.GridView1, 0)
                       f.btnGDelete.PerformClick()
                       Assert.Equal(0, f.DataTable1.Rows.Count)
                       f.btnSAVE.PerformClick()
                   End Sub)
            Assert.Equal(0D, received())
            Assert.Equal(0, CInt(App.Scalar("SELECT COUNT(*) FROM PS_RECEIVE WHERE [YEAR] = @p0 AND REFNO = @p1", ACC_YEAR, refno)))
            ' The other receipt's line, given its account code (STP02), is saved again as it is.
            App.Scalar("UPDATE PS_RECEIVE SET ACODE = '51100' WHERE [YEAR] = @p0 AND REFNO = @p1", ACC_YEAR, other)
            UI.Run(Sub()
                       TypeIn(f.TbxRefNo, other, f.TbxInvNo)
                       f.btnSAVE.PerformClick()
                   End Sub)
            Assert.Equal("Ref# " & other & " บันทึกข้อมูลเรียบร้อย", UI.LastSaid())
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
        Dim f = App.Open(Of STP01)(main.mnuSTP01)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       Dim wrongMonth = (ACC_MONTH Mod 12 + 1).ToString("00")
                       TypeIn(f.TbxRefNo, wrongMonth & f.TbxCurrentDate.Text.Substring(0, 2) & "001", f.TbxInvNo)
                       Assert.Equal("เลขที่รับนี้ เดือนผิด", UI.LastSaid())
                       f.TbxRefNo.Text = ""
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอกวันที่รับ", UI.LastSaid())
                       TypeIn(f.TbxInvDate, f.TbxCurrentDate.Text, f.TbxInvNo)
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอกเลขที่ใบส่ง", UI.LastSaid())
                       TypeIn(f.TbxInvNo, "INV11", f.TbxVCode)
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอกรหัสผู้ขาย", UI.LastSaid())
                       TypeIn(f.TbxVCode, NewKey("X", 8), f.TbxStampNo)
                       Assert.Equal("ไม่มีรหัสผู้ขายนี้", UI.LastSaid())
                       Assert.Equal("", f.TbxVCode.Text)
                       TypeIn(f.TbxVCode, vg(0), f.TbxStampNo)
                       TypeIn(f.tbxGGCODE, NewKey("X", 8), f.tbxGPQTY)
                       Assert.Equal("ไม่พบรหัสหน่วยงานที่ระบุหรือรหัสหน่วยงานนี้ได้ถูกยกเลิกไปแล้ว", UI.LastSaid())
                       Assert.Equal("", f.tbxGGCODE.Text)
                       ' A line of a known product goes into the grid without its department ...
                       TypeIn(f.TbxPCODE, pcode, f.tbxGPNAME)
                       TypeIn(f.tbxGPQTY, "2", f.tbxGBAMT)
                       f.btnGAdd.PerformClick()
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอก [รหัสผู้สั่ง] ในตารางให้ครบถ้วน", UI.LastSaid())
                       f.DataTable1.Rows(0)("GCODE") = vg(1)
                   End Sub)
            LockStoreMonth(True)
            Try
                UI.Run(Sub() f.btnSAVE.PerformClick())
                Assert.Equal("ข้อมูลของ เดือน-ปี นี้ถูกประมวลผลแล้ว ไม่สามารถแก้ไขได้", UI.LastSaid())
            Finally
                LockStoreMonth(False)
            End Try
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
                       AddLine(f, vg(1), pcode, "7")
                       f.btnSAVE.PerformClick()
                       refno = f.TbxRefNo.Text
                   End Sub)
            App.Scalar("UPDATE PS_RECEIVE SET COMPLETE_FLAG = '*', REMAIN_QTY = 0 WHERE [YEAR] = @p0 AND REFNO = @p1 AND ITEM = '1'", ACC_YEAR, refno)
            UI.Run(Sub()
                       f.btnCLEAR.PerformClick()
                       TypeIn(f.TbxRefNo, refno, f.TbxInvNo)
                       Assert.Equal(2, f.DataTable1.Rows.Count)
                       ClickGridRow(f.GridView1, 0)
                       Assert.Equal("รายการนี้เบิกไปแล้ว  ห้ามแก้ไขจำนวน", UI.LastSaid())
                       Assert.False(f.tbxGPQTY.Enabled)
                       f.btnGDelete.PerformClick()
                       Assert.Equal("Item ที่ 1ไม่สามารถลบได้เนื่องจากถูกเบิกไปหมดแล้ว", UI.LastSaid())
                       Assert.Equal(2, f.DataTable1.Rows.Count)
                       f.btnCANCEL.PerformClick()
                       Assert.Equal(0, f.DataTable1.Rows.Count)
                   End Sub)
            Assert.Equal("ยกเลิกรายการเรียบร้อยโดยที่ " & vbCrLf & "ไอเท็มที่ 1 ไม่สามารถลบได้เนื่องจากถูกเบิกไปหมดแล้ว", UI.LastSaid())
            Assert.Equal("1", App.Scalar("SELECT STRING_AGG(ITEM, ',') FROM PS_RECEIVE WHERE [YEAR] = @p0 AND REFNO = @p1", ACC_YEAR, refno))
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub
End Class

Public Class STP16Tests
    Inherits StoreFormTest

    Private Shared Function NewWarehouseAndDepartment() As String()
        Dim wh = NewKey("W", 3), g = NewKey("D", 6)
        App.Scalar("INSERT INTO PS_WHCODE (WH_CODE, WH_NAME) VALUES (@p0, 'Store 11')", wh)
        App.Scalar("INSERT INTO PS_DEPARTMENT (GCODE, GNAME) VALUES (@p0, 'Dept 11')", g)
        Return {wh, g}
    End Function

    Private Shared Sub EnterHeader(ByVal f As STP16, ByVal wh As String, ByVal dep As String)
        TypeIn(f.TbxIP_Date, Date.Today.Day.ToString("00") & "/" & ACC_MONTH.ToString("00") & "/" & ACC_YEAR, f.LlkWH_Code)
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
                       ClickNavigator(f.GridControl1, "+")
                       TypeCell(f.GridView1, "PCODE", pcode)
                       TypeCell(f.GridView1, "ORDER_PACK_QTY", "8")
                       f.GridView1.UpdateCurrentRow()
                       Assert.Equal("Drill", f.DataTable1.Rows(0)("PNAME"))
                       Assert.Equal(8D, CDec(f.DataTable1.Rows(0)("ORDER_QTY")))
                       f.btnSAVE.PerformClick()
                       ipNo = f.TbxIP_NO.Text
                   End Sub)
            Assert.Equal("บันทึกข้อมูลเรียบร้อยแล้ว", UI.LastSaid())
            Dim prefix = (ACC_YEAR + 543).ToString().Substring(2) & ACC_MONTH.ToString("00") & Date.Today.Day.ToString("00") & wd(0)
            Assert.Equal(prefix & "001", ipNo)
            Assert.Equal(8D, CDec(App.Scalar("SELECT ORDER_QTY FROM PS_REQUEST WHERE IP_NO = @p0 AND ITEM = 1", ipNo)))
            Dim poNo = CStr(App.Scalar("SELECT PO_REQ_NO FROM PS_REQUEST WHERE IP_NO = @p0", ipNo))
            Assert.StartsWith(wd(1), poNo)
            UI.Run(Sub()
                       f.btnCLEAR.PerformClick()
                       Assert.Equal(0, f.DataTable1.Rows.Count)
                       TypeIn(f.TbxIP_NO.popupTextbox, ipNo, f.TbxRemark)
                       Assert.Equal(wd(1), f.LlkDep_code.EditValue)
                       Assert.Equal(poNo, f.TbxPO_NO.Text)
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
                       ClickNavigator(f.GridControl1, "-")
                       Assert.Equal(1, f.DataTable1.Select().Length)
                       Assert.Equal(1, f.DataTable2.Rows.Count)
                       f.GridView1.FocusedRowHandle = 0
                       TypeCell(f.GridView1, "ORDER_PACK_QTY", "5")
                       ClickNavigator(f.GridControl1, "+")
                       TypeCell(f.GridView1, "PCODE", p3)
                       TypeCell(f.GridView1, "ORDER_PACK_QTY", "1")
                       f.GridView1.UpdateCurrentRow()
                       f.btnSAVE.PerformClick()
                       Assert.Equal(ipNo, f.TbxIP_NO.Text)
                       Assert.Equal(poNo, f.TbxPO_NO.Text)
                   End Sub)
            Assert.Equal("บันทึกข้อมูลเรียบร้อยแล้ว", UI.LastSaid())
            Assert.Equal(p2 & ",5.00;" & p3 & ",1.00", App.Scalar("SELECT STRING_AGG(PCODE + ',' + CONVERT(VARCHAR(20), ORDER_QTY), ';') FROM (SELECT PCODE, ORDER_QTY FROM PS_REQUEST WHERE IP_NO = @p0 ORDER BY ITEM) R", ipNo))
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
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณาระบุวันที่ขอซื้อ", UI.LastSaid())
                       TypeIn(f.TbxIP_Date, Date.Today.Day.ToString("00") & "/" & ACC_MONTH.ToString("00") & "/" & ACC_YEAR, f.TbxRemark)
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอก WH Code ก่อนสั่งบันทึก", UI.LastSaid())
                       f.LlkWH_Code.EditValue = wd(0)
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอก [รหัสแผนก] ก่อนสั่งบันทึก", UI.LastSaid())
                       f.LlkDep_code.Focus()
                       f.LlkDep_code.EditValue = NewKey("X", 6)
                       f.TbxRemark.Focus()
                       Assert.Equal("ไม่มีรหัส [แผนก] นี้", UI.LastSaid())
                       Assert.Null(f.LlkDep_code.EditValue)
                       f.LlkDep_code.EditValue = wd(1)
                       ClickNavigator(f.GridControl1, "+")
                       TypeCell(f.GridView1, "PCODE", pcode)
                       f.GridView1.UpdateCurrentRow()
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอก [จำนวนสั่ง] ในตารางให้ครบถ้วน", UI.LastSaid())
                       f.GridView1.FocusedRowHandle = 0
                       TypeCell(f.GridView1, "ORDER_PACK_QTY", "3")
                       f.GridView1.UpdateCurrentRow()
                   End Sub)
            LockStoreMonth(True)
            Try
                UI.Run(Sub() f.btnSAVE.PerformClick())
                Assert.Equal("ข้อมูลของ เดือน-ปี นี้ถูกประมวลผลแล้ว ไม่สามารถแก้ไขได้", UI.LastSaid())
            Finally
                LockStoreMonth(False)
            End Try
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
                       f.BtnBookPONO.PerformClick()
                       Assert.Equal("จองเลข P/O เรียบร้อยแล้ว", UI.LastSaid())
                       ipNo = f.TbxIP_NO.Text
                       poNo = f.TbxPO_NO.Text
                       f.BtnBookPONO.PerformClick()
                       Assert.Equal("ไม่สามารถจองเลข P/O ได้ เนื่องจาก มีหมายเลข P/O เรียบร้อยแล้ว", UI.LastSaid())
                       f.BtnPrint.PerformClick()
                       Assert.Same(f.XtraTabPage2, f.XtraTabControl1.SelectedTabPage)
                       Assert.IsType(Of STR37_Report)(f.ReportViewerMini1.CrystalReportViewer1.ReportSource)
                       Dim field = f.ReportViewerMini1.CrystalReportViewer1.ParameterFieldInfo.Cast(Of CrystalDecisions.Shared.ParameterField)().Single()
                       Assert.Equal("IP_NO", field.ParameterFieldName)
                       Assert.Equal(ipNo, CType(field.CurrentValues(0), CrystalDecisions.Shared.ParameterDiscreteValue).Value)
                   End Sub)
            Assert.Equal(poNo, App.Scalar("SELECT PO_REQ_NO FROM PS_REQUEST WHERE IP_NO = @p0 AND ITEM = 1", ipNo))
            ' A line already received in STP01 stays, and so does a request already ordered.
            App.Scalar("INSERT INTO PS_RECEIVE ([YEAR], REFNO, ITEM, IP_NO, IP_ITEM) VALUES (@p0, 'X', '1', @p1, 1)", ACC_YEAR, ipNo)
            App.Scalar("INSERT INTO PS_PURCHASE_ORDER (IP_NO) VALUES (@p0)", ipNo)
            UI.Run(Sub()
                       f.GridView1.FocusedRowHandle = 0
                       ClickNavigator(f.GridControl1, "-")
                       Assert.Equal("ไม่สามารถลบ item นี้ได้ เนื่องจากมีการกรอกรับสินค้าที่หน้าจอ STP01 เรียบร้อยแล้ว", UI.LastSaid())
                       Assert.Equal(1, f.DataTable1.Select().Length)
                       f.btnCANCEL.PerformClick()
                       Assert.Equal("ไม่สามารถยกเลิก P/O นี้ได้ เนื่องจากมีการกรอกรับข้อมูลที่หน้าจอ STP01 เรียบร้อยแล้ว", UI.LastSaid())
                   End Sub)
            App.Scalar("DELETE FROM PS_PURCHASE_ORDER WHERE IP_NO = @p0", ipNo)
            UI.Run(Sub() f.btnCANCEL.PerformClick())
            Assert.Equal("ลบข้อมูลเรียบร้อยแล้ว", UI.LastSaid())
            Assert.Equal(0, CInt(App.Scalar("SELECT COUNT(*) FROM PS_REQUEST WHERE IP_NO = @p0", ipNo)))
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub
End Class

Public Class F11Explore
    <Fact>
    Public Sub OpenAll()
        If Environment.GetEnvironmentVariable("F11_ONLY") Is Nothing Then Return
        Dim log As New List(Of String)
        Dim main = App.Main()
        Dim items As New List(Of Tuple(Of String, DevExpress.XtraBars.BarItem))
        UI.Run(Sub()
                   items.Add(Tuple.Create("STP00", CType(main.mnuSTP00, DevExpress.XtraBars.BarItem)))
                   items.Add(Tuple.Create("STP01", CType(main.mnuSTP01, DevExpress.XtraBars.BarItem)))
                   items.Add(Tuple.Create("STP02", CType(main.mnuSTP02, DevExpress.XtraBars.BarItem)))
                   items.Add(Tuple.Create("STP03", CType(main.mnuSTP03, DevExpress.XtraBars.BarItem)))
                   items.Add(Tuple.Create("STP06", CType(main.mnuSTP06, DevExpress.XtraBars.BarItem)))
                   items.Add(Tuple.Create("STP07", CType(main.mnuSTP07, DevExpress.XtraBars.BarItem)))
                   items.Add(Tuple.Create("STP08S", CType(main.mnuSTP08S, DevExpress.XtraBars.BarItem)))
                   items.Add(Tuple.Create("STP10", CType(main.mnuSTP10, DevExpress.XtraBars.BarItem)))
                   items.Add(Tuple.Create("STP11", CType(main.mnuSTP11, DevExpress.XtraBars.BarItem)))
                   items.Add(Tuple.Create("STP11_1", CType(main.mnuSTP11_1, DevExpress.XtraBars.BarItem)))
                   items.Add(Tuple.Create("STP13", CType(main.mnuSTP13, DevExpress.XtraBars.BarItem)))
                   items.Add(Tuple.Create("STP16", CType(main.mnuSTP16, DevExpress.XtraBars.BarItem)))
                   items.Add(Tuple.Create("STR29", CType(main.mnuSTR29, DevExpress.XtraBars.BarItem)))
               End Sub)
        Dim only = Environment.GetEnvironmentVariable("F11_ONLY")
        For Each it In items
            If only IsNot Nothing AndAlso Not only.Split(","c).Contains(it.Item1) Then Continue For
            IO.File.AppendAllText("/tmp/f11/explore.txt", "opening " & it.Item1 & vbLf)
            UI.ClearSaid()
            Try
                Dim f = App.Open(Of Form)(it.Item2)
                UI.Pump(200)
                IO.File.AppendAllText("/tmp/f11/explore.txt", "opened " & it.Item1 & vbLf)
                log.Add(it.Item1 & ": opened " & f.GetType().Name & " enabled=" & UI.Run(Function() it.Item2.Enabled) & " said=" & String.Join(" | ", UI.Said))
                UI.Run(Sub() f.Close())
                log.Add("   after close enabled=" & UI.Run(Function() it.Item2.Enabled))
            Catch ex As Exception
                log.Add(it.Item1 & ": " & ex.ToString())
            End Try
        Next
        IO.File.AppendAllLines("/tmp/f11/explore.txt", log)
    End Sub
End Class

Public Class F11Explore2
    Private Shared Sub TypeIn(ByVal box As Control, ByVal text As String, ByVal nextBox As Control)
        box.Focus()
        box.Text = text
        nextBox.Focus()
    End Sub
    Private Shared Sub L(ByVal s As String)
        IO.File.AppendAllText("/tmp/f11/explore.txt", s & vbLf)
    End Sub

    <Fact>
    Public Sub Stp01()
        If Environment.GetEnvironmentVariable("F11_ONLY") <> "X01" Then Return
        Dim main = App.Main()
        Dim r = New Random()
        Dim pcode = r.Next(10, 99) & "-" & r.Next(10000, 99999) & "-" & r.Next(10, 99)
        Dim v = "V" & r.Next(10000, 99999), g = "G" & r.Next(1000, 9999)
        App.Scalar("INSERT INTO PS_VENDER (VCODE, VNAME) VALUES (@p0, 'Vendor X')", v)
        App.Scalar("INSERT INTO PS_DEPARTMENT (GCODE, GNAME) VALUES (@p0, 'Dept X')", g)
        App.Scalar("INSERT INTO PS_PRODUCT_CODE (PCODE, PNAME, PSIZE, PUNIT, UNIT_TYPE, REFER_PRC) VALUES (@p0, 'Glove', 'L', 'ช', 'PAIR', 12.5)", pcode)
        Dim f = App.Open(Of STP01)(main.mnuSTP01)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       L("date=" & f.TbxCurrentDate.Text & " last=" & f.TbxLastNo.Text)
                       TypeIn(f.TbxInvNo, "INV1", f.TbxInvDate)
                       TypeIn(f.TbxInvDate, f.TbxCurrentDate.Text, f.TbxVCode)
                       TypeIn(f.TbxVCode, v, f.TbxStampNo)
                       L("vname=" & f.TbxVName.Text)
                       TypeIn(f.TbxPCODE, pcode, f.tbxGPNAME)
                       L("pname=" & f.tbxGPNAME.Text & " unit=" & f.tbxGPUNIT.Text & " TbxUnit=" & f.TbxUnit.Text & " prc=" & f.tbxPRC.Text)
                       TypeIn(f.tbxGGCODE, g, f.tbxGPQTY)
                       TypeIn(f.tbxGPQTY, "5", f.tbxGBAMT)
                       TypeIn(f.tbxGBAMT, "100", f.tbxGPERCENT)
                       L("bamt=" & f.tbxGBAMT.Text & " qty=" & f.tbxGPQTY.Text & "/" & CStr(f.tbxGPQTY.EditValue))
                       f.btnGAdd.PerformClick()
                       L("rows=" & f.DataTable1.Rows.Count & " total=" & f.TbxBahtAmt.Text & " said=" & String.Join("|", UI.Said))
                       f.btnSAVE.PerformClick()
                       L("said=" & String.Join("|", UI.Said) & " refno=" & f.TbxRefNo.Text & " rows=" & f.DataTable1.Rows.Count)
                   End Sub)
            L("db=" & CStr(App.Scalar("SELECT REFNO + ' ' + ITEM + ' ' + CONVERT(VARCHAR(20), PQTY) + ' ' + CONVERT(VARCHAR(20), PAMT) + ' ' + CONVERT(VARCHAR(20), PPRC) + ' ' + GCODE + PCODE FROM PS_RECEIVE WHERE VCODE = @p0", v)))
            UI.Run(Sub()
                       Dim refno = f.TbxRefNo.Text
                       f.btnCLEAR.PerformClick()
                       L("after clear rows=" & f.DataTable1.Rows.Count & " last=" & f.TbxLastNo.Text)
                       TypeIn(f.TbxRefNo, refno, f.TbxInvNo)
                       L("reload rows=" & f.DataTable1.Rows.Count & " vcode=" & f.TbxVCode.Text & " inv=" & f.TbxInvNo.Text)
                   End Sub)
        Catch ex As Exception
            L(ex.ToString)
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub
End Class
