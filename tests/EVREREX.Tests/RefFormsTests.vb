' The reference and setup forms: each opened from its main-menu item, its job done through
' the form, then the rules its code checks.

''' <summary>The steps on these forms beyond FormDriver's: a new department code, a grid row picked by its
''' key, a lookup box's list.</summary>
Public MustInherit Class RefFormTest
    ''' <summary>A four-digit department code no department or subcontractor has yet.</summary>
    Protected Shared Function NewGCode() As String
        Do
            Dim code = RandomNumber(1000, 10000).ToString()
            ' Each candidate is counted in both the department and the subcontractor tables, and
            ' the loop only returns one that is absent from both. The tests put the same code into
            ' either table, and COP01 and STF01 show a code's name from the subcontractor table
            ' when the department is cancelled or missing, so a code that is already used anywhere
            ' could change the name a form shows. COUNT(*) comes back as an object, hence CInt,
            ' and AndAlso skips the second query once the first finds the code.
            If CInt(App.Scalar("SELECT COUNT(*) FROM PS_DEPARTMENT WHERE GCODE = @p0", code)) = 0 AndAlso
               CInt(App.Scalar("SELECT COUNT(*) FROM PS_SUBCONTRACT WHERE GCODE = @p0", code)) = 0 Then Return code
        Loop
    End Function

    ''' <summary>Picks the grid row of that key the way a user clicks it.</summary>
    Protected Shared Sub PickRow(ByVal view As DevExpress.XtraGrid.Views.Grid.GridView, ByVal table As DataTable, ByVal column As String, ByVal key As String)
        ' Select builds a DataTable filter expression with the key in single quotes, and (0) takes
        ' the first match. The key must therefore already be a row of the grid's table, or the
        ' index fails here before any click.
        Dim row = table.Select(column & " = '" & key & "'")(0)
        ' IndexOf gives the row's position in the data source, and GetRowHandle turns that
        ' position into the view's own handle, which can differ once the view sorts or groups.
        ' Clicking by that handle reaches the row that holds the key, wherever the view shows it.
        ClickGridRow(view, view.GetRowHandle(table.Rows.IndexOf(row)))
    End Sub

    ''' <summary>A member of the program's lookup box by its designer name.</summary>
    Private Shared Function Part(Of T)(ByVal box As lookupTextBoxStyle, ByVal name As String) As T
        ' Reflection on lookupTextBoxStyle with NonPublic and Instance reaches members the test
        ' project cannot name directly. A name that matches no property makes GetProperty return
        ' Nothing, so GetValue then throws, and asking for the wrong T makes CType throw.
        Return CType(GetType(lookupTextBoxStyle).GetProperty(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box), T)
    End Function

    ''' <summary>The codes a lookup box lists in its popup.</summary>
    Protected Shared Function LookupCodes(ByVal box As lookupTextBoxStyle) As List(Of String)
        ' Reads the box's own DataTable rather than its grid, so rows the view filters out still
        ' count. COL_1 is taken as the code column, and CStr throws on a DBNull there. The list is
        ' whatever the box has loaded, which is why REF07 sees a model inserted later only after
        ' Clear.
        Return Part(Of DataTable)(box, "DataTable1").Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("COL_1"))).ToList()
    End Function

    ''' <summary>Opens a lookup box's list and double-clicks the row of that code.</summary>
    Protected Shared Sub LookupPick(ByVal box As lookupTextBoxStyle, ByVal code As String)
        ' The popup is shown before anything else, so its grid is on screen when it is focused and
        ' double-clicked. The view, the table and the grid are all the box's own, fetched by their
        ' designer names.
        Part(Of DevExpress.XtraEditors.PopupContainerEdit)(box, "PopupContainerEdit1").ShowPopup()
        Dim view = Part(Of DevExpress.XtraGrid.Views.Grid.GridView)(box, "GridView1")
        Dim table = Part(Of DataTable)(box, "DataTable1")
        ' The double-click is raised on this control, the one returned for the box's GridControl,
        ' and it is focused first, as a user's click would focus it.
        Dim inner = GridBody(Part(Of DevExpress.XtraGrid.GridControl)(box, "GridControl1"))
        inner.Focus()
        ' As in PickRow, the code's index in the table becomes a view handle. The code must be in
        ' the box's list, or (0) throws.
        view.FocusedRowHandle = view.GetRowHandle(table.Rows.IndexOf(table.Select("COL_1 = '" & code & "'")(0)))
        ' OnDoubleClick is Protected on Control, so it can only be reached through reflection. The
        ' row is focused beforehand, so whatever handles the double-click finds the wanted row
        ' current.
        GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(inner, {EventArgs.Empty})
    End Sub
End Class

Public Class REF05Tests
    Inherits RefFormTest

    <Fact>
    Public Sub AddedModelIsFoundAgainThroughTheSearchBox()
        Dim main = App.Main()
        Dim model = NewKey("M")
        Dim cust = NewKey("C")
        Dim proj = NewKey("P")
        ' The customer and project rows must exist before the form opens. Leaving their boxes
        ' looks each code up, and an unknown code is refused and cleared, as the third test shows.
        App.Scalar("INSERT INTO PS_CUSTOMER (CCODE, CNAME) VALUES (@p0, 'Customer')", cust)
        App.Scalar("INSERT INTO PS_PROJECT (PROJECT, PROJECT_NAME) VALUES (@p0, 'Project')", proj)
        ' Opening the form through its menu item matters here: while the form is open that item is
        ' disabled, and once it closes the item is enabled again, which the test checks at its
        ' start and end.
        Dim f = App.Open(Of REF05)(main.mnuREF05)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       Assert.False(main.mnuREF05.Enabled)
                       ' Leaving the model box with a model not yet saved sets Save to ADD. The
                       ' box named last is where focus goes, so each box's leave handling runs
                       ' before the next value is entered.
                       TypeIn(f.tbxModel.popupTextbox, model, f.tbxPROJECT)
                       Assert.Equal("ADD", f.btnSAVE.Text)
                       TypeIn(f.tbxPROJECT, proj, f.lkupCustCode)
                       TypeIn(f.lkupCustCode, cust, f.tbxLOT_CHR)
                       f.tbxCAR_NAME.Text = "CAR"
                       f.tbxRE_ORDER.Text = "12"
                       f.btnSAVE.PerformClick()
                   End Sub)
            ' The save must both report completion and write CAR_NAME for the new model. Both are
            ' checked after the block, once the form has finished the click.
            Assert.Equal("Save Data Completed.", UI.LastSaid())
            Assert.Equal("CAR", App.Scalar("SELECT CAR_NAME FROM PS_MODEL WHERE MODEL = @p0", model))
            UI.Run(Sub()
                       ' Clear empties the form, so everything checked next can only come from
                       ' loading the saved model back when its key is typed again. For an existing
                       ' row Save reads UPDATE and Cancel reads DELETE.
                       f.btnCLEAR.PerformClick()
                       TypeIn(f.tbxModel.popupTextbox, model, f.tbxPROJECT)
                       Assert.Equal("UPDATE", f.btnSAVE.Text)
                       Assert.Equal(proj, f.tbxPROJECT.Text)
                       Assert.Equal(cust, f.lkupCustCode.Text)
                       Assert.Equal("12", f.tbxRE_ORDER.Text)
                       Assert.Equal("DELETE", f.btnCANCEL.Text)
                   End Sub)
        Finally
            ' Closing in Finally means a failed assertion does not leave the form open. That would
            ' leave the menu item disabled, and the check after the Try depends on it.
            UI.Run(Sub() f.Close())
        End Try
        ' The menu item, asserted disabled while the form was open, must be enabled again once the
        ' form has closed.
        UI.Run(Sub() Assert.True(main.mnuREF05.Enabled))
    End Sub

    <Fact>
    Public Sub DeleteCancelsTheModelAndReUseTakesItBack()
        Dim main = App.Main()
        Dim model = NewKey("M")
        ' The model is inserted directly with placeholder project and customer codes. Typing it
        ' therefore finds an existing row, and Cancel then acts as DELETE.
        App.Scalar("INSERT INTO PS_MODEL (MODEL, PROJECT, CCODE) VALUES (@p0, 'P', 'C')", model)
        Dim f = App.Open(Of REF05)(main.mnuREF05)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       TypeIn(f.tbxModel.popupTextbox, model, f.tbxPROJECT)
                       ' On an existing model, Delete marks rather than removes. The row stays
                       ' with CANCEL set to '*', the cancelled box is ticked, today's date shows
                       ' in dd/MM/yyyy and the button is relabelled RE-USE.
                       f.btnCANCEL.PerformClick()
                       Assert.True(f.ChkCancelled.Checked)
                       Assert.Equal("RE-USE", f.btnCANCEL.Text)
                       Assert.Equal(Date.Today.ToString("dd/MM/yyyy"), f.tbxCANCELDATE.Text)
                   End Sub)
            Assert.Equal("Delete Data Completed.", UI.LastSaid())
            Assert.Equal("*", App.Scalar("SELECT CANCEL FROM PS_MODEL WHERE MODEL = @p0", model))
            UI.Run(Sub()
                       ' The same button now recovers the model: the form unticks the box and
                       ' shows DELETE again, and CANCEL goes back to NULL, which the query returns
                       ' as DBNull.
                       f.btnCANCEL.PerformClick()
                       Assert.False(f.ChkCancelled.Checked)
                       Assert.Equal("DELETE", f.btnCANCEL.Text)
                   End Sub)
            Assert.Equal("Recover Data Completed.", UI.LastSaid())
            Assert.IsType(Of DBNull)(App.Scalar("SELECT CANCEL FROM PS_MODEL WHERE MODEL = @p0", model))
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub

    <Fact>
    Public Sub UnknownProjectAndCustomerAndEmptyFieldsAreRefused()
        Dim main = App.Main()
        Dim model = NewKey("M")
        Dim cancelled = NewKey("P")
        ' This project row exists but carries CANCEL_FLAG '*'. Leaving the project box with it is
        ' still refused below, so a cancelled project counts as unknown to this form.
        App.Scalar("INSERT INTO PS_PROJECT (PROJECT, CANCEL_FLAG) VALUES (@p0, '*')", cancelled)
        ' The customer list holds cancelled customers too; picking one is refused on leaving.
        App.Scalar("INSERT INTO PS_CUSTOMER (CCODE, CANCEL) VALUES (@p0, '*')", cancelled)
        Dim f = App.Open(Of REF05)(main.mnuREF05)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       ' Save checks the fields in order, the model first and then the project.
                       ' Each refusal names only the first empty field it meets, so filling one
                       ' field moves the refusal on to the next.
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอก [รุ่น] ก่อนบันทึกข้อมูล", UI.LastSaid())
                       TypeIn(f.tbxModel.popupTextbox, model, f.tbxPROJECT)
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอก [รหัสโปรเจคต์] ก่อนบันทึกข้อมูล", UI.LastSaid())
                       ' The cancelled project is refused as the focus leaves its box, and the box
                       ' is emptied. A refused code therefore cannot stay behind to be saved; the
                       ' customer box below behaves the same way.
                       TypeIn(f.tbxPROJECT, cancelled, f.lkupCustCode)
                       Assert.Equal("ไม่พบรหัสโปรเจคต์นี้!!!", UI.LastSaid())
                       Assert.Equal("", f.tbxPROJECT.Text)
                       TypeIn(f.lkupCustCode, cancelled, f.tbxLOT_CHR)
                       Assert.Equal("ไม่พบรหัสลูกค้านี้!!!", UI.LastSaid())
                       Assert.Equal("", f.lkupCustCode.Text)
                   End Sub)
            ' After all these refusals, no model row may have been written.
            Assert.Equal(0, CInt(App.Scalar("SELECT COUNT(*) FROM PS_MODEL WHERE MODEL = @p0", model)))
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub
End Class

Public Class REF13Tests
    Inherits RefFormTest

    <Fact>
    Public Sub SavedProjectIsFoundAgainThroughItsBox()
        Dim main = App.Main()
        Dim proj = NewKey("P")
        Dim cust = NewKey("C")
        App.Scalar("INSERT INTO PS_CUSTOMER (CCODE, CNAME) VALUES (@p0, 'Customer 13')", cust)
        Dim f = App.Open(Of REF13)(main.mnuREF13)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       ' REF13's project box is a lookup control, so the key goes into its
                       ' PopupContainerEdit1. Leaving for the name box runs the lookup, which
                       ' finds nothing for a new key and leaves the name empty.
                       TypeIn(f.tbxPROJECT.PopupContainerEdit1, proj, f.tbxPROJECT_NAME)
                       f.tbxPROJECT_NAME.Text = "Project 13"
                       ' Leaving the customer box looks the code up in PS_CUSTOMER and fills
                       ' tbxCNAME with the customer's name before Save is clicked.
                       TypeIn(f.tbxCCODE, cust, f.tbxMIN_PRO)
                       Assert.Equal("Customer 13", f.tbxCNAME.Text)
                       f.tbxMIN_PRO.Text = "5"
                       f.tbxMAX_PRO.Text = "50"
                       f.btnSAVE.PerformClick()
                   End Sub)
            ' REF13 says its own save message, not REF05's English one. After a successful save
            ' the form clears itself, which the empty name box below confirms.
            Assert.Equal("บันทึกขึ้มูลเรียบร้อย", UI.LastSaid())
            Assert.Equal("Project 13", App.Scalar("SELECT PROJECT_NAME FROM PS_PROJECT WHERE PROJECT = @p0", proj))
            UI.Run(Sub()
                       ' The name is empty straight after the save, so the values that reappear
                       ' next come from reloading the project by its key.
                       Assert.Equal("", f.tbxPROJECT_NAME.Text)
                       TypeIn(f.tbxPROJECT.PopupContainerEdit1, proj, f.tbxPROJECT_NAME)
                       Assert.Equal("Project 13", f.tbxPROJECT_NAME.Text)
                       Assert.Equal("Customer 13", f.tbxCNAME.Text)
                       ' MAX_PRO, typed as 50, comes back as 50.00, so the form formats the stored
                       ' number with two decimals when it loads.
                       Assert.Equal("50.00", f.tbxMAX_PRO.Text)
                   End Sub)
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub

    <Fact>
    Public Sub RequiredFieldsAndUnknownCustomerAreRefused()
        Dim main = App.Main()
        Dim proj = NewKey("P")
        Dim f = App.Open(Of REF13)(main.mnuREF13)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       f.btnSAVE.PerformClick()
                       ' Save checks the project code, then the name, then the customer code. The
                       ' unknown customer is refused as its box is left and the code is cleared,
                       ' which is why the last Save stops at the empty customer code.
                       Assert.Equal("กรุณากรอก PROJECT Code", UI.LastSaid())
                       TypeIn(f.tbxPROJECT.PopupContainerEdit1, proj, f.tbxPROJECT_NAME)
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอก Project Name", UI.LastSaid())
                       f.tbxPROJECT_NAME.Text = "Name"
                       TypeIn(f.tbxCCODE, NewKey("X"), f.tbxMIN_PRO)
                       Assert.Equal("ไม่พบรหัสลูกค้าที่ระบุ", UI.LastSaid())
                       Assert.Equal("", f.tbxCCODE.Text)
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอก CCODE", UI.LastSaid())
                   End Sub)
            ' None of the refused saves may have written the project.
            Assert.Equal(0, CInt(App.Scalar("SELECT COUNT(*) FROM PS_PROJECT WHERE PROJECT = @p0", proj)))
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub

    <Fact>
    Public Sub CancelFlagIsSavedWithItsDateAndDeleteAsksFirst()
        Dim main = App.Main()
        Dim proj = NewKey("P")
        ' The customer and the project share one key, so the project row points at a customer that
        ' exists when the form loads it.
        App.Scalar("INSERT INTO PS_CUSTOMER (CCODE, CNAME) VALUES (@p0, 'C')", proj)
        App.Scalar("INSERT INTO PS_PROJECT (PROJECT, PROJECT_NAME, CCODE, MIN_PRO, MAX_PRO) VALUES (@p0, 'N', @p0, 1, 2)", proj)
        Dim f = App.Open(Of REF13)(main.mnuREF13)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       TypeIn(f.tbxPROJECT.PopupContainerEdit1, proj, f.tbxPROJECT_NAME)
                       ' Ticking the cancel flag and saving stores it. Reloading the project must
                       ' then show the flag ticked and today's date in the cancel date box, so the
                       ' save stamps that date when it stores the flag.
                       f.chkCANCEL_FLAG.Checked = True
                       f.btnSAVE.PerformClick()
                       TypeIn(f.tbxPROJECT.PopupContainerEdit1, proj, f.tbxPROJECT_NAME)
                       Assert.True(f.chkCANCEL_FLAG.Checked)
                       Assert.Equal(Date.Today.ToString("dd/MM/yyyy"), f.tbxCANCEL_DATE.Text)
                   End Sub)
            ' With DialogResult.No given beforehand, the first Delete must leave the row in place,
            ' as the count of one shows. The second Delete removes it outright and empties the
            ' project box.
            UI.Answer(DialogResult.No)
            UI.Run(Sub() f.btnCANCEL.PerformClick())
            Assert.Equal(1, CInt(App.Scalar("SELECT COUNT(*) FROM PS_PROJECT WHERE PROJECT = @p0", proj)))
            UI.Run(Sub()
                       f.btnCANCEL.PerformClick()
                       Assert.Equal("", f.tbxPROJECT.Text)
                   End Sub)
            Assert.Equal("ลบข้อมูลเรียบร้อย", UI.LastSaid())
            Assert.Equal(0, CInt(App.Scalar("SELECT COUNT(*) FROM PS_PROJECT WHERE PROJECT = @p0", proj)))
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub
End Class

Public Class REF17Tests
    Inherits RefFormTest

    ''' <summary>Fills every box REF17 requires (the code and customer as typed, moving on).</summary>
    Private Shared Sub FillGoods(ByVal f As REF17, ByVal code As String, ByVal cust As String)
        ' Fills REF17's boxes in screen order. The goods code and the customer go in by typing and
        ' leaving, so their leave handling runs and the customer lookup fills its name. The other
        ' boxes are set directly, and a test can blank one of them afterwards to reach its
        ' refusal.
        TypeIn(f.tbxGOODS_CODE.PopupContainerEdit1, code, f.tbxGOODS_TYPE)
        f.tbxGOODS_TYPE.Text = "T"
        f.tbxPART_NO.Text = "PN-1"
        f.tbxGOODS_NAME.Text = "Goods 17"
        f.tbxREORDER.Text = "12.5"
        f.tbxORDER_QTY.Text = "40"
        ' The customer must already be in PS_CUSTOMER, or leaving the box refuses the code and
        ' clears it.
        TypeIn(f.tbxCUST_CODE, cust, f.tbxST_AREA)
        f.tbxST_AREA.Text = "A1"
        f.tbxPCS_CAR.Text = "2"
        f.tbxPROJECT.Text = "PJ"
        f.tbxITEM.Text = "3"
        f.tbxGROUP_PROJECT.Text = "GP"
        f.tbxGROUP_SERIES.Text = "7"
        f.tbxGROUP_GOODS.Text = "GG"
        f.tbxLOT_LEADER.Text = "LL"
        f.tbxSELLER_CODE.Text = "S1"
    End Sub

    <Fact>
    Public Sub SavedGoodsCodeIsFoundAgainThroughItsBox()
        Dim main = App.Main()
        Dim code = NewKey("G")
        Dim cust = NewKey("C")
        App.Scalar("INSERT INTO PS_CUSTOMER (CCODE, CNAME) VALUES (@p0, 'Customer 17')", cust)
        Dim f = App.Open(Of REF17)(main.mnuREF17)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       FillGoods(f, code, cust)
                       Assert.Equal("Customer 17", f.tbxCUST_NAME.Text)
                       ' The outsize flag is ticked just before Save so that reloading can show it
                       ' was stored.
                       f.chkOUTSIZE_FLAG.Checked = True
                       f.btnSAVE.PerformClick()
                   End Sub)
            Assert.Equal("บันทึกข้อมูลเรียบร้อย", UI.LastSaid())
            UI.Run(Sub()
                       ' The name box is empty after the save, so the values checked next come
                       ' from reloading the goods code.
                       Assert.Equal("", f.tbxGOODS_NAME.Text)
                       TypeIn(f.tbxGOODS_CODE.PopupContainerEdit1, code, f.tbxGOODS_TYPE)
                       Assert.Equal("Goods 17", f.tbxGOODS_NAME.Text)
                       Assert.Equal("Customer 17", f.tbxCUST_NAME.Text)
                       ' REORDER comes back as typed, 12.5, with no fixed two decimals, unlike
                       ' MAX_PRO on REF13.
                       Assert.Equal("12.5", f.tbxREORDER.Text)
                       Assert.Equal("40", f.tbxORDER_QTY.Text)
                       Assert.True(f.chkOUTSIZE_FLAG.Checked)
                       ' USER_ID was never typed, so ADMIN there shows that the save stamps the
                       ' user on the row.
                       Assert.Equal("ADMIN", f.tbxUSER_ID.Text)
                   End Sub)
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub

    <Fact>
    Public Sub RequiredFieldsAndUnknownCustomerAreRefusedAndDeleteRemoves()
        Dim main = App.Main()
        Dim code = NewKey("G")
        Dim cust = NewKey("C")
        App.Scalar("INSERT INTO PS_CUSTOMER (CCODE, CNAME) VALUES (@p0, 'C')", cust)
        Dim f = App.Open(Of REF17)(main.mnuREF17)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       f.btnSAVE.PerformClick()
                       ' An empty goods code is refused first. After FillGoods only the seller
                       ' code is blank, so the next refusal names it.
                       Assert.Equal("กรุณากรอก GOODS CODE", UI.LastSaid())
                       FillGoods(f, code, cust)
                       f.tbxSELLER_CODE.Text = ""
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอก SELLER CODE", UI.LastSaid())
                       f.tbxSELLER_CODE.Text = "S1"
                       ' A made-up customer is refused as the box is left and the box is cleared.
                       ' The next Save therefore stops at the customer code, and typing the real
                       ' customer lets the save through.
                       TypeIn(f.tbxCUST_CODE, NewKey("X"), f.tbxST_AREA)
                       Assert.Equal("ไม่พบรหัสลูกค้าที่ระบุ", UI.LastSaid())
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอก CUST CODE", UI.LastSaid())
                       TypeIn(f.tbxCUST_CODE, cust, f.tbxST_AREA)
                       f.btnSAVE.PerformClick()
                       Assert.Equal("บันทึกข้อมูลเรียบร้อย", UI.LastSaid())
                       ' Reloading the saved code before Cancel makes the form act on an existing
                       ' row. For goods, Cancel removes the row outright, so the count below falls
                       ' to zero, where REF05 and STF01 only mark the row.
                       TypeIn(f.tbxGOODS_CODE.PopupContainerEdit1, code, f.tbxGOODS_TYPE)
                       f.btnCANCEL.PerformClick()
                   End Sub)
            Assert.Equal("ลบข้อมูลเรียบร้อย", UI.LastSaid())
            Assert.Equal(0, CInt(App.Scalar("SELECT COUNT(*) FROM PS_GOODS WHERE GOODS_CODE = @p0", code)))
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub
End Class

Public Class STF02Tests
    Inherits RefFormTest

    <Fact>
    Public Sub AddedTypeIsListedAndPickedFromTheGrid()
        Dim main = App.Main()
        Dim type = NewKey("T", 8)
        Dim f = App.Open(Of STF02)(main.mnuSTF02)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       ' A type not yet stored turns Save into ADD. After the save the button
                       ' reads UPDATE at once, without a Clear, so the form switches to the row it
                       ' has just written.
                       TypeIn(f.TbxType.popupTextbox, type, f.tbxTYPE_NAME)
                       Assert.Equal("ADD", f.btnSAVE.Text)
                       f.tbxTYPE_NAME.Text = "Type 02"
                       f.btnSAVE.PerformClick()
                       Assert.Equal("UPDATE", f.btnSAVE.Text)
                       Assert.Equal("ADMIN", f.tbxUSERID.Text)
                       ' Clear empties the name. Picking the grid row by its STF_TYPE then reloads
                       ' every box, which shows that the grid's table already lists the new type
                       ' and that clicking a row loads it.
                       f.btnCLEAR.PerformClick()
                       Assert.Equal("", f.tbxTYPE_NAME.Text)
                       PickRow(f.GridView1, f.DataTable1, "STF_TYPE", type)
                       Assert.Equal(type, f.TbxType.Text)
                       Assert.Equal("Type 02", f.tbxTYPE_NAME.Text)
                       Assert.Equal("DELETE", f.btnCANCEL.Text)
                   End Sub)
            ' Index 0 is used rather than the last message, since Clear and the grid pick come
            ' after the save in the same block.
            Assert.Equal("Save Data Completed.", UI.Said(0))
            Assert.Equal("Type 02", App.Scalar("SELECT TYPE_NAME FROM PS_SPECIAL_STORE_TYPE WHERE STF_TYPE = @p0", type))
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub

    <Fact>
    Public Sub EmptyFieldsAreRefusedAndDeleteCancelsUntilReUse()
        Dim main = App.Main()
        Dim type = NewKey("T", 8)
        App.Scalar("INSERT INTO PS_SPECIAL_STORE_TYPE (STF_TYPE, TYPE_NAME) VALUES (@p0, 'N')", type)
        Dim f = App.Open(Of STF02)(main.mnuSTF02)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอกรหัสประเภท", UI.LastSaid())
                       ' A type that is not stored, with no name, is refused for the missing name.
                       ' Switching to the stored type loads its name, so Cancel then acts on a
                       ' saved row.
                       TypeIn(f.TbxType.popupTextbox, NewKey("T", 8), f.tbxTYPE_NAME)
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอกชื่อประเภทด้วย", UI.LastSaid())
                       TypeIn(f.TbxType.popupTextbox, type, f.tbxTYPE_NAME)
                       ' Delete marks the type as cancelled and relabels the button RE-USE, and a
                       ' second click recovers it. Both messages come in the same block, each
                       ' checked straight after its click.
                       f.btnCANCEL.PerformClick()
                       Assert.Equal("Delete Data Completed.", UI.LastSaid())
                       Assert.True(f.ChkCancelled.Checked)
                       Assert.Equal("RE-USE", f.btnCANCEL.Text)
                       f.btnCANCEL.PerformClick()
                       Assert.Equal("Recover Data Completed.", UI.LastSaid())
                       Assert.False(f.ChkCancelled.Checked)
                   End Sub)
            ' After the recover, CANCEL_FLAG is NULL again and comes back as DBNull.
            Assert.IsType(Of DBNull)(App.Scalar("SELECT CANCEL_FLAG FROM PS_SPECIAL_STORE_TYPE WHERE STF_TYPE = @p0", type))
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub
End Class

Public Class STF01Tests
    Inherits RefFormTest

    <Fact>
    Public Sub AddedStoreIsListedAndPickedFromTheGrid()
        Dim main = App.Main()
        Dim code = NewKey("S")
        Dim type = NewKey("T", 8)
        ' A code unused in both tables, so the department name shown can only come from the row
        ' inserted below.
        Dim gcode = NewGCode()
        App.Scalar("INSERT INTO PS_SPECIAL_STORE_TYPE (STF_TYPE, TYPE_NAME) VALUES (@p0, 'Type')", type)
        App.Scalar("INSERT INTO PS_DEPARTMENT (GCODE, GNAME) VALUES (@p0, 'Dept 01')", gcode)
        Dim f = App.Open(Of STF01)(main.mnuSTF01)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       TypeIn(f.TbxSTF_CODE.popupTextbox, code, f.tbxSTF_NAME)
                       Assert.Equal("ADD", f.btnSAVE.Text)
                       f.tbxSTF_NAME.Text = "Store 01"
                       ' The store type is a choice box, so it is set through EditValue rather
                       ' than typed.
                       f.tbxSTF_TYPE.EditValue = type
                       ' Leaving the department code box fills TbxSTF_GName from PS_DEPARTMENT.
                       ' Focus goes back to the name box because the name is already filled.
                       TypeIn(f.tbxSTF_GCODE, gcode, f.tbxSTF_NAME)
                       Assert.Equal("Dept 01", f.TbxSTF_GName.Text)
                       f.btnSAVE.PerformClick()
                       Assert.Equal("UPDATE", f.btnSAVE.Text)
                       f.btnCLEAR.PerformClick()
                       Assert.Equal("", f.tbxSTF_NAME.Text)
                       ' After Clear, the grid row is picked by STF_CODE, and the code, name, type
                       ' and department name must all come back from the stored row.
                       PickRow(f.GridView1, f.DataTable1, "STF_CODE", code)
                       Assert.Equal(code, f.TbxSTF_CODE.Text)
                       Assert.Equal("Store 01", f.tbxSTF_NAME.Text)
                       Assert.Equal(type, f.tbxSTF_TYPE.EditValue)
                       Assert.Equal("Dept 01", f.TbxSTF_GName.Text)
                   End Sub)
            Assert.Equal("Save Data Completed.", UI.Said(0))
            ' The row stores the department code exactly as it was typed.
            Assert.Equal(gcode, App.Scalar("SELECT STF_GCODE FROM PS_SPECIAL_STORE WHERE STF_CODE = @p0", code))
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub

    <Fact>
    Public Sub BadCodesAndEmptyFieldsAreRefused()
        Dim main = App.Main()
        Dim gcode = NewGCode()
        ' The department exists but is cancelled, so the form must refuse it rather than treat it
        ' as missing.
        App.Scalar("INSERT INTO PS_DEPARTMENT (GCODE, GNAME, CANCEL_FLAG) VALUES (@p0, 'Old', '*')", gcode)
        Dim f = App.Open(Of STF01)(main.mnuSTF01)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอกรหัสทะเบียน", UI.LastSaid())
                       ' Eleven letters, one more than the code box allows, give their own refusal
                       ' as the box is left.
                       TypeIn(f.TbxSTF_CODE.popupTextbox, "ABCDEFGHIJK", f.tbxSTF_NAME)
                       Assert.Equal("กรอกได้ไม่เกิน 10 ตัวอักษร", UI.LastSaid())
                       TypeIn(f.TbxSTF_CODE.popupTextbox, NewKey("S"), f.tbxSTF_NAME)
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอกชื่อทะเบียน", UI.LastSaid())
                       f.tbxSTF_NAME.Text = "N"
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอกประเภททะเบียน", UI.LastSaid())
                       ' The messages are cleared first so the exact pair below can be compared,
                       ' in order: the cancelled department gives two messages, not one.
                       UI.ClearSaid()
                       TypeIn(f.tbxSTF_GCODE, gcode, f.tbxSTF_NAME)
                       Assert.Equal({"รหัสหน่วยงานนี้ ยกเลิกแล้ว", "กรอกรหัสหน่วยงาน ไม่ถูกต้อง"}, UI.Said.ToArray())
                       Assert.Equal("", f.TbxSTF_GName.Text)
                       ' the refused code does not stay in the box to be saved
                       Assert.Equal("", f.tbxSTF_GCODE.Text)
                   End Sub)
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub

    <Fact>
    Public Sub DeleteCancelsTheStoreUntilReUse()
        Dim main = App.Main()
        Dim code = NewKey("S")
        Dim gcode = NewGCode()
        ' The store's department code exists only as a subcontractor, and its name still shows, so
        ' the form's name lookup also reads PS_SUBCONTRACT.
        App.Scalar("INSERT INTO PS_SUBCONTRACT (GCODE, GNAME) VALUES (@p0, 'Sub')", gcode)
        ' @p0 is the store code and @p1 is the department code, in argument order.
        App.Scalar("INSERT INTO PS_SPECIAL_STORE (STF_CODE, STF_NAME, STF_TYPE, STF_GCODE) VALUES (@p0, 'N', 'T', @p1)", code, gcode)
        Dim f = App.Open(Of STF01)(main.mnuSTF01)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       TypeIn(f.TbxSTF_CODE.popupTextbox, code, f.tbxSTF_NAME)
                       Assert.Equal("Sub", f.TbxSTF_GName.Text)
                       ' Delete marks the store rather than removing it: the box is ticked, the
                       ' button reads RE-USE, and CANCEL_FLAG is '*' in the table.
                       f.btnCANCEL.PerformClick()
                       Assert.Equal("Delete Data Completed.", UI.LastSaid())
                       Assert.True(f.ChkCancelled.Checked)
                       Assert.Equal("RE-USE", f.btnCANCEL.Text)
                   End Sub)
            Assert.Equal("*", App.Scalar("SELECT CANCEL_FLAG FROM PS_SPECIAL_STORE WHERE STF_CODE = @p0", code))
            UI.Run(Sub()
                       ' RE-USE recovers the store, putting DELETE back on the button and
                       ' CANCEL_FLAG back to NULL.
                       f.btnCANCEL.PerformClick()
                       Assert.Equal("Recover Data Completed.", UI.LastSaid())
                       Assert.Equal("DELETE", f.btnCANCEL.Text)
                   End Sub)
            Assert.IsType(Of DBNull)(App.Scalar("SELECT CANCEL_FLAG FROM PS_SPECIAL_STORE WHERE STF_CODE = @p0", code))
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub
End Class

Public Class PED00Tests
    Inherits RefFormTest

    <Fact>
    Public Sub DepartmentIsFoundThroughTheSearchBoxAndTheGrid()
        Dim main = App.Main()
        Dim gcode = NewGCode()
        ' USER_ID and UPDATE_TIME are written directly so the form's loading of them can be
        ' checked. The date is stored year first and must be shown day first.
        App.Scalar("INSERT INTO PS_DEPARTMENT (GCODE, GNAME, GPOSITION, GNAME_ENG, USER_ID, UPDATE_TIME) VALUES (@p0, 'แผนก', 'หัวหน้า', 'Dept', 'U1', '2024-03-05')", gcode)
        Dim f = App.Open(Of PED00)(main.mnuPED00)
        Try
            UI.Run(Sub()
                       ' Typing the code and leaving fills the Thai and English names and the
                       ' update date.
                       TypeIn(f.TbxGCode.popupTextbox, gcode, f.tbxGNAME)
                       Assert.Equal("แผนก", f.tbxGNAME.Text)
                       Assert.Equal("Dept", f.tbxGNAME_ENG.Text)
                       Assert.Equal("05/03/2024", f.tbxUPDATE_DATE.Text)
                       f.btnCLEAR.PerformClick()
                       Assert.Equal("", f.tbxGNAME.Text)
                       ' After Clear, picking the row from the grid must reload the remaining
                       ' columns too, the position and the user.
                       PickRow(f.GridView1, f.DataTable1, "GCODE", gcode)
                       Assert.Equal(gcode, f.TbxGCode.Text)
                       Assert.Equal("หัวหน้า", f.tbxGPOSITION.Text)
                       Assert.Equal("U1", f.tbxUSER_ID.Text)
                   End Sub)
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub

    <Fact>
    Public Sub CodeLongerThanFourIsRefused()
        Dim main = App.Main()
        Dim f = App.Open(Of PED00)(main.mnuPED00)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       ' Five digits are one more than the department code allows. The refusal
                       ' comes as the box is left, and nothing is loaded into the name.
                       TypeIn(f.TbxGCode.popupTextbox, "12345", f.tbxGNAME)
                       Assert.Equal("กรอกได้ไม่เกิน 4 ตัวอักษร", UI.LastSaid())
                       Assert.Equal("", f.tbxGNAME.Text)
                   End Sub)
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub
End Class

Public Class COP01Tests
    Inherits RefFormTest

    <Fact>
    Public Sub SavedListLoadsInItemOrderAndCancelRemovesIt()
        Dim main = App.Main()
        Dim gcode = NewGCode()
        App.Scalar("INSERT INTO PS_DEPARTMENT (GCODE, GNAME) VALUES (@p0, 'Dept L')", gcode)
        ' The product code reuses the department code as its PCODE, so every list row below can
        ' point at a named product.
        App.Scalar("INSERT INTO PS_PRODUCT_CODE (PCODE, PNAME) VALUES (@p0, 'Washer')", gcode)
        ' Items are inserted from 11 down to 1, so the load order cannot come from the insertion
        ' order. With eleven items, a text sort would give 1, 10, 11, 2, and so on, so the
        ' expected run from 1 to 11 also rules that out.
        For i = 11 To 1 Step -1
            App.Scalar("INSERT INTO PS_COF02 (GCODE, ITEM, PCODE) VALUES (@p0, @p1, @p0)", gcode, i.ToString())
        Next
        Dim f = App.Open(Of COP01)(main.mnuCOP01)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       ' A code unknown in both tables is refused as the box is left. Focus goes
                       ' to the grid body, as it would after a known code.
                       TypeIn(f.TbxGCODE.popupTextbox, NewGCode(), GridBody(f.GridControl1))
                       Assert.Equal("ไม่มีรหัสหน่วยงานนี้", UI.LastSaid())
                       TypeIn(f.TbxGCODE.popupTextbox, gcode, GridBody(f.GridControl1))
                       Assert.Equal("Dept L", f.TbxGNAME.Text)
                       ' Range(1, 11) turned into strings must match ITEM row by row, so both the
                       ' count and the order are checked.
                       Assert.Equal(Enumerable.Range(1, 11).Select(Function(i) i.ToString()),
                                    f.DataTable1.Rows.Cast(Of DataRow)().Select(Function(r) r("ITEM").ToString()))
                       ' PNAME is not stored in PS_COF02, so Washer here is joined in from
                       ' PS_PRODUCT_CODE.
                       Assert.Equal("Washer", f.DataTable1.Rows(0)("PNAME"))
                       ' Cancel deletes the department's whole list: the grid empties, the button
                       ' hides, and no PS_COF02 rows for the code remain.
                       f.btnCANCEL.PerformClick()
                       Assert.Equal("ยกเลิกข้อมูลเรียบร้อยแล้ว", UI.LastSaid())
                       Assert.Equal(0, f.DataTable1.Rows.Count)
                       Assert.False(f.btnCANCEL.Visible)
                   End Sub)
            Assert.Equal(0, CInt(App.Scalar("SELECT COUNT(*) FROM PS_COF02 WHERE GCODE = @p0", gcode)))
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub

    ' Blocked by two faults of the grid stand-in under Mono (reported): ending a cell edit moves the focus
    ' through the form's first box (the department box, whose Leave clears the list), and a new row is
    ' not posted when the focus leaves the grid for the Save button.
    <Fact>
    Public Sub ProductListIsSavedAndLoadedAgainInItemOrder()
        Dim main = App.Main()
        Dim gcode = NewGCode()
        Dim p = NewKey("P")
        App.Scalar("INSERT INTO PS_DEPARTMENT (GCODE, GNAME) VALUES (@p0, 'Dept C')", gcode)
        App.Scalar("INSERT INTO PS_PRODUCT_CODE (PCODE, PNAME) VALUES (@p0, 'Bolt')", p)
        ' nine rows already saved, so the list runs past 9
        For i = 1 To 9
            App.Scalar("INSERT INTO PS_COF02 (GCODE, ITEM, PCODE) VALUES (@p0, @p1, @p2)", gcode, i.ToString(), p)
        Next
        Dim f = App.Open(Of COP01)(main.mnuCOP01)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       TypeIn(f.TbxGCODE.popupTextbox, gcode, GridBody(f.GridControl1))
                       Assert.Equal("Dept C", f.TbxGNAME.Text)
                       ' All nine stored rows load, and Cancel is visible because a saved list
                       ' exists. It stays hidden for a code with no list, as in the next test.
                       Assert.Equal(9, f.DataTable1.Rows.Count)
                       Assert.True(f.btnCANCEL.Visible)
                       ' A new row from the navigator's + button, given a product code, takes
                       ' PNAME from PS_PRODUCT_CODE and ITEM 10, one past the nine rows loaded.
                       ClickNavigator(f.GridControl1, "+")
                       TypeCell(f.GridView1, "PCODE", p)
                       Assert.Equal(p, f.GridView1.GetFocusedRowCellValue("PCODE"))
                       Assert.Equal("Bolt", f.GridView1.GetFocusedRowCellValue("PNAME"))
                       Assert.Equal("10", f.GridView1.GetFocusedRowCellValue("ITEM").ToString())
                       ClickNavigator(f.GridControl1, "+")
                       TypeCell(f.GridView1, "PCODE", p)
                       ' Focus moves to Save before the click, as a user's click would move it, so
                       ' the grid's edit can end before the save reads the table.
                       f.btnSAVE.Focus()
                       f.btnSAVE.PerformClick()
                       Assert.Equal("บันทึกข้อมูลเรียบร้อยแล้ว", UI.LastSaid())
                       ' Nine loaded rows plus two new ones make eleven, and they stay numbered
                       ' from 1 to 11 after the save reloads them.
                       Assert.Equal(11, f.DataTable1.Rows.Count)
                       Assert.Equal(Enumerable.Range(1, 11).Select(Function(i) i.ToString()),
                                    f.DataTable1.Rows.Cast(Of DataRow)().Select(Function(r) r("ITEM").ToString()))
                   End Sub)
            Assert.Equal(11, CInt(App.Scalar("SELECT COUNT(*) FROM PS_COF02 WHERE GCODE = @p0", gcode)))
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub

    <Fact>
    Public Sub BadRowsAreRefusedDeletedRowsRenumberAndCancelEmptiesTheList()
        Dim main = App.Main()
        Dim gcode = NewGCode()
        Dim p = NewKey("P")
        ' One code is both a cancelled department and an active subcontractor, so the name shown
        ' must be Sub C, never Old.
        App.Scalar("INSERT INTO PS_DEPARTMENT (GCODE, GNAME, CANCEL_FLAG) VALUES (@p0, 'Old', '*')", gcode)
        App.Scalar("INSERT INTO PS_SUBCONTRACT (GCODE, GNAME) VALUES (@p0, 'Sub C')", gcode)
        App.Scalar("INSERT INTO PS_PRODUCT_CODE (PCODE, PNAME) VALUES (@p0, 'Nut')", p)
        Dim f = App.Open(Of COP01)(main.mnuCOP01)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       TypeIn(f.TbxGCODE.popupTextbox, NewGCode(), GridBody(f.GridControl1))
                       Assert.Equal("ไม่มีรหัสหน่วยงานนี้", UI.LastSaid())
                       ' a cancelled department is found again among the subcontractors
                       TypeIn(f.TbxGCODE.popupTextbox, gcode, GridBody(f.GridControl1))
                       Assert.Equal("Sub C", f.TbxGNAME.Text)
                       ' No list is saved for this code yet, so Cancel stays hidden.
                       Assert.False(f.btnCANCEL.Visible)
                       f.btnSAVE.PerformClick()
                       ' Saving an empty list is refused, since at least one product row is
                       ' required.
                       Assert.Equal("กรุณากรอก รหัสสินค้า อย่างน้อย 1 รายการ", UI.LastSaid())
                       ClickNavigator(f.GridControl1, "+")
                       ' An unknown product code leaves PNAME as DBNull rather than being refused
                       ' at once. Blanking the code then makes Save refuse the incomplete grid.
                       TypeCell(f.GridView1, "PCODE", "NO-SUCH")
                       Assert.IsType(Of DBNull)(f.GridView1.GetFocusedRowCellValue("PNAME"))
                       TypeCell(f.GridView1, "PCODE", "")
                       f.btnSAVE.Focus()
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอกข้อมูลในตารางให้ครบถ้วน", UI.LastSaid())
                       ' Three rows with the same product are numbered 1, 2 and 3. Deleting the
                       ' middle one, at handle 1, renumbers the rest, so ITEM reads 1 and 2 with
                       ' no gap at 2.
                       TypeCell(f.GridView1, "PCODE", p)
                       ClickNavigator(f.GridControl1, "+")
                       TypeCell(f.GridView1, "PCODE", p)
                       ClickNavigator(f.GridControl1, "+")
                       TypeCell(f.GridView1, "PCODE", p)
                       f.GridView1.FocusedRowHandle = 1
                       ClickNavigator(f.GridControl1, "-")
                       Assert.Equal({"1", "2"}, f.DataTable1.Rows.Cast(Of DataRow)().Select(Function(r) r("ITEM").ToString()))
                       f.btnSAVE.Focus()
                       f.btnSAVE.PerformClick()
                       ' Once a list is saved, Cancel shows, and exactly the two remaining rows
                       ' are stored.
                       Assert.True(f.btnCANCEL.Visible)
                   End Sub)
            Assert.Equal(2, CInt(App.Scalar("SELECT COUNT(*) FROM PS_COF02 WHERE GCODE = @p0", gcode)))
            UI.Run(Sub()
                       ' Cancel empties the grid and hides itself again, and all of the
                       ' department's rows are deleted.
                       f.btnCANCEL.PerformClick()
                       Assert.Equal(0, f.DataTable1.Rows.Count)
                       Assert.False(f.btnCANCEL.Visible)
                   End Sub)
            Assert.Equal("ยกเลิกข้อมูลเรียบร้อยแล้ว", UI.LastSaid())
            Assert.Equal(0, CInt(App.Scalar("SELECT COUNT(*) FROM PS_COF02 WHERE GCODE = @p0", gcode)))
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub
End Class

Public Class CALENDARTests
    Inherits RefFormTest

    <Fact>
    Public Sub ProcessDateShowsItsRunsAndPageKeysMoveBetweenDates()
        Dim main = App.Main()
        ' Rows at these far-future dates are removed first, so leftovers from a failed run cannot
        ' disturb the inserts.
        App.Scalar("DELETE FROM PS_CALENDAR WHERE PROCESS_DATE IN ('2097-12-31', '2098-12-31')")
        ' The first process date has two runs and the second has one. The third run of the first
        ' and the second run of the second should therefore show empty.
        App.Scalar("INSERT INTO PS_CALENDAR (PROCESS_DATE, WORK_DATE1, USER_ID1, WORK_DATE2, USER_ID2) VALUES ('2097-12-31', '2098-01-02', 'U1', '2098-01-03', 'U2')")
        App.Scalar("INSERT INTO PS_CALENDAR (PROCESS_DATE, WORK_DATE1, USER_ID1) VALUES ('2098-12-31', '2099-01-04', 'U3')")
        Dim f = App.Open(Of CALENDAR)(main.mnuCALENDAR)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       ' The process date is typed day first and the work dates are shown day
                       ' first, while the SQL above stores them year first.
                       TypeIn(f.TbxPROCESS_DATE, "31/12/2097", f.TbxWORK_DATE1)
                       Assert.Equal("02/01/2098", f.TbxWORK_DATE1.Text)
                       Assert.Equal("U2", f.TbxUSER_ID2.Text)
                       Assert.Equal("", f.TbxWORK_DATE3.Text)
                       ' PageDown moves to the next stored process date and reloads its runs, and
                       ' PageUp moves back. The boxes follow each move, including clearing
                       ' USER_ID2 where the date has no second run.
                       PressKey(f.TbxPROCESS_DATE, Keys.PageDown, down:=False)
                       Assert.Equal("31/12/2098", f.TbxPROCESS_DATE.Text)
                       Assert.Equal("04/01/2099", f.TbxWORK_DATE1.Text)
                       Assert.Equal("", f.TbxUSER_ID2.Text)
                       PressKey(f.TbxPROCESS_DATE, Keys.PageUp, down:=False)
                       Assert.Equal("31/12/2097", f.TbxPROCESS_DATE.Text)
                       Assert.Equal("U1", f.TbxUSER_ID1.Text)
                   End Sub)
            ' Finding dates and paging between them must raise no message at all.
            Assert.Empty(UI.Said)
            UI.Run(Sub()
                       ' A date with no calendar row gets a message and blanks the run boxes.
                       ' Clear then empties the date box as well.
                       TypeIn(f.TbxPROCESS_DATE, "30/12/2097", f.TbxWORK_DATE1)
                       Assert.Equal("ไม่มีข้อมูลของวันที่นี้", UI.LastSaid())
                       Assert.Equal("", f.TbxUSER_ID1.Text)
                       f.btnCLEAR.PerformClick()
                       Assert.Equal("", f.TbxPROCESS_DATE.Text)
                   End Sub)
        Finally
            UI.Run(Sub() f.Close())
            ' Far-future dates would stand as the last processed day for the store forms' tests.
            App.Scalar("DELETE FROM PS_CALENDAR WHERE PROCESS_DATE IN ('2097-12-31', '2098-12-31')")
        End Try
    End Sub
End Class

Public Class PERIODTests
    Inherits RefFormTest

    <Fact>
    Public Sub PayDateIsSavedFoundAgainUpdatedAndDeleted()
        Dim main = App.Main()
        ' The pay date is removed first, so the first Save has to insert it.
        App.Scalar("DELETE FROM PS_PERIOD WHERE PAY_DATE = '2096-12-25'")
        Dim f = App.Open(Of PERIOD)(main.mnuPERIOD)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       ' The pay date is typed day first. The SQL checks use the year-first form
                       ' of the same day.
                       TypeIn(f.TbxPay_Date.popupTextbox, "25/12/2096", f.tbxMONTH)
                       f.tbxMONTH.Text = "11"
                       f.tbxYEAR.Text = "2096"
                       f.btnSAVE.PerformClick()
                       Assert.Equal("บันทึกข้อมูลเรียบร้อย", UI.LastSaid())
                       ' USER_ID is filled by the save itself, not typed.
                       Assert.Equal("ADMIN", f.tbxUSER_ID.Text)
                       f.btnCLEAR.PerformClick()
                       Assert.Equal("", f.tbxMONTH.Text)
                       ' Typing the same pay date reloads month and year. Changing the month and
                       ' saving updates that row, so the count stays at one and MONTH becomes 12.
                       TypeIn(f.TbxPay_Date.popupTextbox, "25/12/2096", f.tbxMONTH)
                       Assert.Equal("11", f.tbxMONTH.Text)
                       Assert.Equal("2096", f.tbxYEAR.Text)
                       f.tbxMONTH.Text = "12"
                       f.btnSAVE.PerformClick()
                   End Sub)
            Assert.Equal(1, CInt(App.Scalar("SELECT COUNT(*) FROM PS_PERIOD WHERE PAY_DATE = '2096-12-25'")))
            Assert.Equal(12, CInt(App.Scalar("SELECT MONTH FROM PS_PERIOD WHERE PAY_DATE = '2096-12-25'")))
            UI.Run(Sub()
                       ' Delete removes the row and clears the form.
                       f.btnDELETE.PerformClick()
                       Assert.Equal("", f.tbxMONTH.Text)
                   End Sub)
            Assert.Equal(0, CInt(App.Scalar("SELECT COUNT(*) FROM PS_PERIOD WHERE PAY_DATE = '2096-12-25'")))
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub

    <Fact>
    Public Sub EmptyFieldsAreRefusedAndAMissingDateIsNotDeleted()
        Dim main = App.Main()
        App.Scalar("DELETE FROM PS_PERIOD WHERE PAY_DATE = '2096-11-24'")
        Dim f = App.Open(Of PERIOD)(main.mnuPERIOD)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       ' Save refuses first the pay date and then the month. Delete makes the same
                       ' checks and also needs the year, and with all three filled, a pay date
                       ' with no row is not deleted but answered with a message.
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอกวันที่จ่ายเงิน", UI.LastSaid())
                       TypeIn(f.TbxPay_Date.popupTextbox, "24/11/2096", f.tbxMONTH)
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอกเดือนที่จ่าย", UI.LastSaid())
                       f.tbxMONTH.Text = "11"
                       f.btnDELETE.PerformClick()
                       Assert.Equal("กรุณากรอกปีที่จ่าย", UI.LastSaid())
                       f.tbxYEAR.Text = "2096"
                       f.btnDELETE.PerformClick()
                       Assert.StartsWith("ไม่พบข้อมูลดังกล่าวในระบบ", UI.LastSaid())
                   End Sub)
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub
End Class

Public Class PAYTABLETests
    Inherits RefFormTest

    Private Shared Sub FillDues(ByVal f As PAYTABLE, ByVal day30 As String)
        ' Only DUE30 varies between calls, so a caller can pass an empty string to reach its
        ' refusal. The other four due dates are the same fixed days on every call.
        f.tbxDUE30.Text = day30
        f.tbxDUE60.Text = "05/05/2095"
        f.tbxDUE90.Text = "05/06/2095"
        f.tbxDUE120.Text = "05/07/2095"
        f.tbxDUE150.Text = "05/08/2095"
    End Sub

    <Fact>
    Public Sub DueDatesOfAMonthAreSavedFoundAgainUpdatedAndDeleted()
        Dim main = App.Main()
        ' This month's row is removed first, so the first Save has to insert it.
        App.Scalar("DELETE FROM PS_PAYTABLE WHERE PS_YEAR = 2095 AND PS_MONTH = 3")
        Dim f = App.Open(Of PAYTABLE)(main.mnuPAYTABLE)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       ' The purchase month goes in as mm/yyyy, and leaving the box loads any dues
                       ' already stored for it, as the reload below shows.
                       TypeIn(f.tbxMYBuy, "03/2095", f.tbxDUE30)
                       FillDues(f, "05/04/2095")
                       f.btnSAVE.PerformClick()
                       Assert.Equal("บันทึกข้อมูลเรียบร้อย", UI.LastSaid())
                       f.btnCLEAR.PerformClick()
                       Assert.Equal("", f.tbxDUE90.Text)
                       TypeIn(f.tbxMYBuy, "03/2095", f.tbxDUE30)
                       Assert.Equal("05/04/2095", f.tbxDUE30.Text)
                       Assert.Equal("05/08/2095", f.tbxDUE150.Text)
                       Assert.Equal("ADMIN", f.tbxUSER_ID.Text)
                       ' Changing DUE30 on a month that exists and saving updates it. The column
                       ' is read back as a Date and compared with the new day.
                       f.tbxDUE30.Text = "06/04/2095"
                       f.btnSAVE.PerformClick()
                   End Sub)
            Assert.Equal(Date.Parse("2095-04-06"), App.Scalar("SELECT DUE30 FROM PS_PAYTABLE WHERE PS_YEAR = 2095 AND PS_MONTH = 3"))
            UI.Run(Sub()
                       ' Delete removes the month's row and empties the month box.
                       f.btnDELETE.PerformClick()
                       Assert.Equal("", f.tbxMYBuy.Text)
                   End Sub)
            Assert.Equal(0, CInt(App.Scalar("SELECT COUNT(*) FROM PS_PAYTABLE WHERE PS_YEAR = 2095 AND PS_MONTH = 3")))
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub

    <Fact>
    Public Sub EmptyDatesAreRefusedAndASecondSaveOfANewMonthUpdatesIt()
        Dim main = App.Main()
        App.Scalar("DELETE FROM PS_PAYTABLE WHERE PS_YEAR = 2095 AND PS_MONTH = 4")
        Dim f = App.Open(Of PAYTABLE)(main.mnuPAYTABLE)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       ' Save refuses in order: the month and year, then the 30-day due, then the
                       ' 150-day due once the others are filled.
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอกเดือนและปีที่ซื้อในรูปแบบ mm/yyyy", UI.LastSaid())
                       TypeIn(f.tbxMYBuy, "04/2095", f.tbxDUE30)
                       FillDues(f, "")
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอกเครดิต 30 วัน", UI.LastSaid())
                       f.tbxDUE30.Text = "05/05/2095"
                       f.tbxDUE150.Text = ""
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอกเครดิต 150 วัน", UI.LastSaid())
                       f.tbxDUE150.Text = "05/09/2095"
                       f.btnSAVE.PerformClick()
                       Assert.Equal("บันทึกข้อมูลเรียบร้อย", UI.LastSaid())
                       ' saved again without leaving the month: the month now exists and is updated
                       UI.ClearSaid()
                       ' The month was inserted by the save just before, so this second save must
                       ' update that row, not add one: the count stays at one and DUE150 takes the
                       ' new day.
                       f.tbxDUE150.Text = "06/09/2095"
                       f.btnSAVE.PerformClick()
                       Assert.Equal("บันทึกข้อมูลเรียบร้อย", UI.LastSaid())
                   End Sub)
            Assert.Equal(1, CInt(App.Scalar("SELECT COUNT(*) FROM PS_PAYTABLE WHERE PS_YEAR = 2095 AND PS_MONTH = 4")))
            Assert.Equal(Date.Parse("2095-09-06"), App.Scalar("SELECT DUE150 FROM PS_PAYTABLE WHERE PS_YEAR = 2095 AND PS_MONTH = 4"))
        Finally
            UI.Run(Sub() f.Close())
        End Try
        ' a server that cannot be reached is said on Save and Delete, and the screen stays
        Dim kept = CFDataSource
        ' Only the opening of g sees this unreachable data source, since the old value is put back
        ' straight after and before the test's next database call.
        CFDataSource = "127.0.0.1,1"
        Dim g = App.Open(Of PAYTABLE)(main.mnuPAYTABLE)
        CFDataSource = kept
        Try
            ' The lambda returns the Save message, the Delete message and the month box text, so
            ' all three can be checked outside it.
            Dim said = UI.Run(Function()
                                  g.tbxMYBuy.Text = "04/2095"
                                  FillDues(g, "05/05/2095")
                                  UI.ClearSaid()
                                  g.btnSAVE.PerformClick()
                                  Dim onSave = UI.LastSaid()
                                  UI.ClearSaid()
                                  g.btnDELETE.PerformClick()
                                  Return {onSave, UI.LastSaid(), g.tbxMYBuy.Text}
                              End Function)
            ' Each button must report something other than empty or the success message, and the
            ' month box keeps what was typed instead of being cleared.
            Assert.NotEqual("", said(0))
            Assert.NotEqual("บันทึกข้อมูลเรียบร้อย", said(0))
            Assert.NotEqual("", said(1))
            Assert.Equal("04/2095", said(2))
        Finally
            UI.Run(Sub() g.Close())
        End Try
    End Sub
End Class

Public Class BEGINTests
    Inherits RefFormTest

    <Fact>
    Public Sub ChosenPayDateIsStoredAndShownNextTime()
        Dim main = App.Main()
        ' The stored pay date is read before the test changes it and is put back in Finally.
        Dim before = App.Scalar("SELECT VALUE FROM CS_LOV_MASTER WHERE PARAM = 'PAY_DATE'")
        App.Scalar("DELETE FROM PS_PERIOD WHERE PAY_DATE IN ('2094-06-15', '2094-07-15', '1999-06-15')")
        ' Two future pay dates and one old one are inserted, so the offered list can be checked
        ' for both inclusion and exclusion.
        App.Scalar("INSERT INTO PS_PERIOD (PAY_DATE, MONTH, YEAR) VALUES ('2094-06-15', 6, 2094), ('2094-07-15', 7, 2094), ('1999-06-15', 6, 1999)")
        ' no pay date stored yet: the first save adds it
        App.Scalar("DELETE FROM CS_LOV_MASTER WHERE PARAM = 'PAY_DATE'")
        Try
            ' Two passes, each with a fresh form: the first stores a pay date where none existed,
            ' and the second replaces it. The value a form shows on opening therefore comes from
            ' the database.
            For Each choice In {"15/06/2094", "15/07/2094"}
                Dim f = App.Open(Of BEGIN)(main.mnuBEGIN)
                Try
                    UI.ClearSaid()
                    UI.Run(Sub()
                               Dim offered = f.CboPaydate.Properties.Items.Cast(Of Object)().Select(Function(i) i.ToString()).ToList()
                               ' only the pay dates from the working year on are offered
                               Assert.Contains(choice, offered)
                               Assert.DoesNotContain("15/06/1999", offered)
                               ' On the first pass nothing is stored, so the box is empty. On the
                               ' second it shows the date the first pass saved.
                               Assert.Equal(If(choice = "15/06/2094", "", "15/06/2094"), f.CboPaydate.Text)
                               f.CboPaydate.EditValue = choice
                               f.btnSAVE.PerformClick()
                           End Sub)
                    Assert.Equal("บันทึกข้อมูลเรียบร้อยแล้ว", UI.LastSaid())
                Finally
                    UI.Run(Sub() f.Close())
                End Try
                ' The chosen date is stored as shown, day first, under PARAM PAY_DATE.
                Assert.Equal(choice, App.Scalar("SELECT VALUE FROM CS_LOV_MASTER WHERE PARAM = 'PAY_DATE'"))
            Next
        Finally
            ' The row is deleted and inserted again rather than updated, since the test deleted it
            ' earlier and an update would then find nothing.
            App.Scalar("DELETE FROM CS_LOV_MASTER WHERE PARAM = 'PAY_DATE'")
            App.Scalar("INSERT INTO CS_LOV_MASTER (PARAM, VALUE) VALUES ('PAY_DATE', @p0)", before)
        End Try
    End Sub
End Class

Public Class CHG_MYTests
    Inherits RefFormTest

    <Fact>
    Public Sub SavedMonthYearIsUsedAgainFromTheDatabaseAndApplyOnlySetsThisSession()
        Dim main = App.Main()
        ' The stored month and year and the session's ACC_MONTH and ACC_YEAR are kept, to be put
        ' back in Finally.
        Dim month0 = App.Scalar("SELECT VALUE FROM CS_LOV_MASTER WHERE PARAM = 'CURRENT_MONTH'")
        Dim year0 = App.Scalar("SELECT VALUE FROM CS_LOV_MASTER WHERE PARAM = 'CURRENT_YEAR'")
        Dim acc = UI.Run(Function() Tuple.Create(ACC_MONTH, ACC_YEAR))
        Try
            Dim f = App.Open(Of CHG_MY)(main.mnuCHG_MY)
            UI.Run(Sub()
                       ' The form opens showing the session's month and year.
                       Assert.Equal(acc.Item1.ToString(), f.tbxNewMonth.Text)
                       Assert.Equal(acc.Item2.ToString(), f.tbxNewYear.Text)
                       f.tbxNewMonth.Text = "3"
                       f.tbxNewYear.Text = "2093"
                       ' Saving to the database closes the form, re-enables its menu item and
                       ' updates the main form's month and year labels. The database functions
                       ' then return the new values.
                       f.tbxSAVE_DB_MY.PerformClick()
                       Assert.True(f.IsDisposed)
                       Assert.True(main.mnuCHG_MY.Enabled)
                       Assert.Equal("3", main.barLblMonth.Caption)
                       Assert.Equal("2093", main.barLblYear.Caption)
                   End Sub)
            Assert.Equal(3, CInt(App.Scalar("SELECT dbo.GET_CURRENT_MONTH()")))
            Assert.Equal(2093, CInt(App.Scalar("SELECT dbo.GET_CURRENT_year()")))

            f = App.Open(Of CHG_MY)(main.mnuCHG_MY)
            UI.Run(Sub()
                       f.tbxNewMonth.Text = "5"
                       f.tbxNewYear.Text = "2092"
                       ' Apply changes only the session: ACC_MONTH becomes 5 and the year label
                       ' shows 2092, while the database year stays at the 2093 saved before.
                       f.btnAPPLY.PerformClick()
                       Assert.True(f.IsDisposed)
                       Assert.Equal(5, ACC_MONTH)
                       Assert.Equal("2092", main.barLblYear.Caption)
                   End Sub)
            Assert.Equal(2093, CInt(App.Scalar("SELECT dbo.GET_CURRENT_year()")))

            f = App.Open(Of CHG_MY)(main.mnuCHG_MY)
            Try
                UI.Run(Sub()
                           ' The form reopens with the session's month. Using the database's
                           ' values reloads month and year into the boxes, the session and the
                           ' label, and the form stays open.
                           Assert.Equal("5", f.tbxNewMonth.Text)
                           f.tbxUSE_DB_MY.PerformClick()
                           Assert.False(f.IsDisposed)
                           Assert.Equal("3", f.tbxNewMonth.Text)
                           Assert.Equal("2093", f.tbxNewYear.Text)
                           Assert.Equal(2093, ACC_YEAR)
                           Assert.Equal("3", main.barLblMonth.Caption)
                       End Sub)
            Finally
                UI.Run(Sub() f.Close())
            End Try
        Finally
            ' Both stored values and the session fields are put back, so later tests see the month
            ' and year they started with.
            App.Scalar("UPDATE CS_LOV_MASTER SET VALUE = @p0 WHERE PARAM = 'CURRENT_MONTH'", month0)
            App.Scalar("UPDATE CS_LOV_MASTER SET VALUE = @p0 WHERE PARAM = 'CURRENT_YEAR'", year0)
            UI.Run(Sub()
                       ACC_MONTH = acc.Item1
                       ACC_YEAR = acc.Item2
                       main.barLblMonth.Caption = acc.Item1.ToString()
                       main.barLblYear.Caption = acc.Item2.ToString()
                   End Sub)
        End Try
    End Sub

    <Fact>
    Public Sub ApplyWithoutMonthIsRefused()
        Dim main = App.Main()
        Dim month0 = App.Scalar("SELECT VALUE FROM CS_LOV_MASTER WHERE PARAM = 'CURRENT_MONTH'")
        Dim f = App.Open(Of CHG_MY)(main.mnuCHG_MY)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       ' An empty month is refused by Apply and by the database save alike, and in
                       ' both cases the form stays open and the stored month is unchanged.
                       f.tbxNewMonth.Text = ""
                       f.btnAPPLY.PerformClick()
                       Assert.Equal("กรุณากรอกเดือนและปี", UI.LastSaid())
                       Assert.False(f.IsDisposed)
                       ' saving an empty month to the database is refused the same way
                       UI.ClearSaid()
                       f.tbxSAVE_DB_MY.PerformClick()
                       Assert.Equal("กรุณากรอกเดือนและปี", UI.LastSaid())
                       Assert.False(f.IsDisposed)
                   End Sub)
            Assert.Equal(month0, App.Scalar("SELECT VALUE FROM CS_LOV_MASTER WHERE PARAM = 'CURRENT_MONTH'"))
        Finally
            App.Scalar("UPDATE CS_LOV_MASTER SET VALUE = @p0 WHERE PARAM = 'CURRENT_MONTH'", month0)
            ' The form is closed only if it is still open, since Apply would have disposed it had
            ' it passed.
            UI.Run(Sub() If Not f.IsDisposed Then f.Close())
        End Try
    End Sub
End Class

Public Class REF07Tests
    Inherits RefFormTest

    <Fact>
    Public Sub LookupsListModelsCustomersAndProjectsAndClearReloadsThem()
        Dim main = App.Main()
        Dim model = NewKey("M")
        Dim later = NewKey("M")
        ' One key serves as model, customer and project code, so all three lookup boxes can be
        ' checked for the same value.
        App.Scalar("INSERT INTO PS_MODEL (MODEL, PROJECT) VALUES (@p0, 'P')", model)
        App.Scalar("INSERT INTO PS_CUSTOMER (CCODE, CNAME) VALUES (@p0, 'Customer 07')", model)
        App.Scalar("INSERT INTO PS_PROJECT (PROJECT, PROJECT_NAME) VALUES (@p0, 'Project 07')", model)
        Dim f = App.Open(Of REF07)(main.mnuREF07)
        Try
            UI.Run(Sub()
                       ' Each lookup lists the key as it was loaded when the form opened. Picking
                       ' the model from its list fills the model box.
                       Assert.Contains(model, LookupCodes(f.tbxMODEL))
                       Assert.Contains(model, LookupCodes(f.tbxCCODE))
                       Assert.Contains(model, LookupCodes(f.tbxPROJECT))
                       LookupPick(f.tbxMODEL, model)
                       Assert.Equal(model, f.tbxMODEL.Text)
                   End Sub)
            ' A model inserted after opening is missing from the list until Clear reloads the
            ' lookups.
            App.Scalar("INSERT INTO PS_MODEL (MODEL, PROJECT) VALUES (@p0, 'P')", later)
            UI.Run(Sub()
                       Assert.DoesNotContain(later, LookupCodes(f.tbxMODEL))
                       f.btnCLEAR.PerformClick()
                       Assert.Equal("", f.tbxMODEL.Text)
                       Assert.Contains(later, LookupCodes(f.tbxMODEL))
                   End Sub)
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub

    <Fact>
    Public Sub TwoPartsOfAModelAreSavedAndFoundAgainAndDeleteAsksFirst()
        Dim main = App.Main()
        Dim model = NewKey("M")
        Dim p1 = NewKey("P")
        Dim p2 = NewKey("P")
        App.Scalar("INSERT INTO PS_MODEL (MODEL, PROJECT) VALUES (@p0, @p0)", model)
        App.Scalar("INSERT INTO PS_CUSTOMER (CCODE, CNAME) VALUES (@p0, 'Customer 07')", model)
        App.Scalar("INSERT INTO PS_PROJECT (PROJECT, PROJECT_NAME) VALUES (@p0, 'Project 07')", model)
        Dim f = App.Open(Of REF07)(main.mnuREF07)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       ' A model picked from its list with a new part code gives ADD. Saving
                       ' without pieces per car is refused, and nothing is written.
                       LookupPick(f.tbxMODEL, model)
                       TypeIn(f.tbxPART_CODE, p1, f.tbxPCS_CAR)
                       Assert.Equal("ADD", f.btnSAVE.Text)
                       f.tbxITEM.Text = "1"
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอก [จำนวนชิ้นต่อคัน] ก่อนบันทึกข้อมูล", UI.LastSaid())
                   End Sub)
            Assert.Equal(0, CInt(App.Scalar("SELECT COUNT(*) FROM PS_PRODUCT_STRUCTURE WHERE MODEL = @p0", model)))
            UI.Run(Sub()
                       f.tbxPCS_CAR.Text = "2"
                       ' The customer and project are picked from their lookups before the first
                       ' successful save.
                       LookupPick(f.tbxCCODE, model)
                       LookupPick(f.tbxPROJECT, model)
                       f.btnSAVE.PerformClick()
                       Assert.Equal("Save Data Completed.", UI.LastSaid())
                       ' A second part for the same model starts with an empty item box, so ITEM
                       ' is not carried over from the first part.
                       TypeIn(f.tbxPART_CODE, p2, f.tbxPCS_CAR)
                       Assert.Equal("", f.tbxITEM.Text)
                       f.tbxPCS_CAR.Text = "4" : f.tbxITEM.Text = "2"
                       f.btnSAVE.PerformClick()
                       ' After Clear, picking the model and typing the first part reloads its
                       ' pieces, item, customer, project and user, and offers UPDATE and DELETE.
                       f.btnCLEAR.PerformClick()
                       LookupPick(f.tbxMODEL, model)
                       TypeIn(f.tbxPART_CODE, p1, f.tbxPCS_CAR)
                       Assert.Equal("UPDATE", f.btnSAVE.Text)
                       Assert.Equal("2", f.tbxPCS_CAR.Text)
                       Assert.Equal("1", f.tbxITEM.Text)
                       Assert.Equal(model, f.tbxCCODE.Text)
                       Assert.Equal(model, f.tbxPROJECT.Text)
                       Assert.Equal("ADMIN", f.tbxUSER_ID.Text)
                       Assert.Equal("DELETE", f.btnCANCEL.Text)
                   End Sub)
            ' The second part's ITEM and PCS_CAR, joined into one string, are stored as 2 and 4.
            Assert.Equal("2|4", App.Scalar("SELECT ITEM + '|' + CONVERT(VARCHAR(10), PCS_CAR) FROM PS_PRODUCT_STRUCTURE WHERE MODEL = @p0 AND PART_CODE = @p1", model, p2))
            ' With DialogResult.No given beforehand, the first Delete leaves CANCEL_FLAG NULL. The
            ' second marks the part, ticks the flag and shows RE-USE.
            UI.Answer(DialogResult.No)
            UI.Run(Sub() f.btnCANCEL.PerformClick())
            Assert.IsType(Of DBNull)(App.Scalar("SELECT CANCEL_FLAG FROM PS_PRODUCT_STRUCTURE WHERE MODEL = @p0 AND PART_CODE = @p1", model, p1))
            UI.Run(Sub()
                       f.btnCANCEL.PerformClick()
                       Assert.True(f.chkCANCEL_FLAG.Checked)
                       Assert.Equal("RE-USE", f.btnCANCEL.Text)
                   End Sub)
            Assert.Equal("*", App.Scalar("SELECT CANCEL_FLAG FROM PS_PRODUCT_STRUCTURE WHERE MODEL = @p0 AND PART_CODE = @p1", model, p1))
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub
End Class

Public Class REF03Tests
    Inherits RefFormTest

    <Fact>
    Public Sub TwoMaterialsAreSavedAndFoundAgainAndDeleteAsksFirst()
        Dim main = App.Main()
        Dim m1 = "SPC-" & Digits(4)
        Dim m2 = "ALU-" & Digits(4)
        Dim f = App.Open(Of REF03)(main.mnuREF03)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       TypeIn(f.tbxMAT_CODE, m1, f.tbxKIND)
                       Assert.Equal("ADD", f.btnSAVE.Text)
                       f.tbxKIND.Text = "Ferrous" : f.tbxTYPE.Text = "Cold roll" : f.tbxSPEC.Text = "SPCC"
                       f.btnSAVE.PerformClick()
                       ' Kind, type and spec alone are not enough: thickness is also required, and
                       ' nothing is written until it is given.
                       Assert.Equal("กรุณากรอก [ความหนา] ก่อนบันทึกข้อมูล", UI.LastSaid())
                   End Sub)
            Assert.Equal(0, CInt(App.Scalar("SELECT COUNT(*) FROM PS_MATERIAL WHERE MAT_CODE = @p0", m1)))
            UI.Run(Sub()
                       f.tbxTHICKNESS.Text = "0.5"
                       f.btnSAVE.PerformClick()
                       Assert.Equal("Save Data Completed.", UI.LastSaid())
                       f.btnCLEAR.PerformClick()
                       TypeIn(f.tbxMAT_CODE, m2, f.tbxKIND)
                       f.tbxKIND.Text = "Non-ferrous" : f.tbxTYPE.Text = "Hot roll" : f.tbxSPEC.Text = "GI" : f.tbxTHICKNESS.Text = "1.15"
                       f.btnSAVE.PerformClick()
                       f.btnCLEAR.PerformClick()
                       TypeIn(f.tbxMAT_CODE, m1, f.tbxKIND)
                       Assert.Equal("UPDATE", f.btnSAVE.Text)
                       Assert.Equal("Ferrous", f.tbxKIND.Text)
                       Assert.Equal("Cold roll", f.tbxTYPE.Text)
                       Assert.Equal("SPCC", f.tbxSPEC.Text)
                       ' The thickness, typed as 0.5, comes back as 0.50, and the update date is
                       ' today's.
                       Assert.Equal("0.50", f.tbxTHICKNESS.Text)
                       Assert.Equal("ADMIN", f.tbxUSER_ID.Text)
                       Assert.Equal(Date.Today.ToString("dd/MM/yyyy"), f.tbxUPDATE_DATE.Text)
                       Assert.Equal("DELETE", f.btnCANCEL.Text)
                   End Sub)
            ' The second material's four fields are joined into one string, with the thickness
            ' converted to text as the server formats it.
            Assert.Equal("Non-ferrous|Hot roll|GI|1.15", App.Scalar("SELECT KIND + '|' + TYPE + '|' + SPEC + '|' + CONVERT(VARCHAR(10), THICKNESS) FROM PS_MATERIAL WHERE MAT_CODE = @p0", m2))
            ' With DialogResult.No given beforehand, the first Delete leaves the material
            ' unmarked. The second marks it, stamps today's cancel date and shows RE-USE.
            UI.Answer(DialogResult.No)
            UI.Run(Sub() f.btnCANCEL.PerformClick())
            Assert.IsType(Of DBNull)(App.Scalar("SELECT CANCEL_FLAG FROM PS_MATERIAL WHERE MAT_CODE = @p0", m1))
            UI.Run(Sub()
                       f.btnCANCEL.PerformClick()
                       Assert.True(f.chkCANCEL_FLAG.Checked)
                       Assert.Equal(Date.Today.ToString("dd/MM/yyyy"), f.tbxCANCEL_DATE.Text)
                       Assert.Equal("RE-USE", f.btnCANCEL.Text)
                   End Sub)
            Assert.Equal("Delete Data Completed.", UI.LastSaid())
            Assert.Equal("*", App.Scalar("SELECT CANCEL_FLAG FROM PS_MATERIAL WHERE MAT_CODE = @p0", m1))
        Finally
            UI.Run(Sub() f.Close())
        End Try
        ' The menu item is enabled again once the form has closed.
        UI.Run(Sub() Assert.True(main.mnuREF03.Enabled))
    End Sub
End Class

Public Class REF06Tests
    Inherits RefFormTest

    <Fact>
    Public Sub TwoPartsAreSavedWithTheirStepsAndFoundAgainAndDeleteCancels()
        Dim main = App.Main()
        Dim p1 = NewKey("P")
        Dim p2 = NewKey("P")
        Dim f = App.Open(Of REF06)(main.mnuREF06)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       TypeIn(f.tbxPART_CODE, p1, f.tbxPART_NUMBER)
                       Assert.Equal("ADD", f.btnSAVE.Text)
                       f.tbxPART_NAME1.Text = "BRACKET"
                       f.btnSAVE.PerformClick()
                       ' A part name without a part number is refused, and no row is written.
                       Assert.Equal("กรุณากรอก [PART NUMBER] ก่อนบันทึกข้อมูล", UI.LastSaid())
                   End Sub)
            Assert.Equal(0, CInt(App.Scalar("SELECT COUNT(*) FROM PS_PART WHERE PART_CODE = @p0", p1)))
            UI.Run(Sub()
                       f.tbxPART_NUMBER.Text = "61100-001" : f.CCODE.Text = "C01" : f.tbxTHICKNESS.Text = "1.2"
                       f.tbxCUT_SIZE1.Text = "1219x2438" : f.tbxCUT_PCS6.Text = "40"
                       f.tbxPRO1.Text = "BLANK" : f.tbxPS_TIME10.Text = "3.5"
                       f.btnSAVE.PerformClick()
                       Assert.Equal("Save Data Completed.", UI.LastSaid())
                       f.btnCLEAR.PerformClick()
                       TypeIn(f.tbxPART_CODE, p2, f.tbxPART_NUMBER)
                       f.tbxPART_NUMBER.Text = "61100-002" : f.tbxPART_NAME1.Text = "PLATE" : f.tbxDIE10.Text = "D-10"
                       f.btnSAVE.PerformClick()
                       f.btnCLEAR.PerformClick()
                       TypeIn(f.tbxPART_CODE, p1, f.tbxPART_NUMBER)
                       Assert.Equal("UPDATE", f.btnSAVE.Text)
                       Assert.Equal("61100-001", f.tbxPART_NUMBER.Text)
                       Assert.Equal("BRACKET", f.tbxPART_NAME1.Text)
                       Assert.Equal("C01", f.CCODE.Text)
                       ' The thickness comes back as typed, 1.2, unlike REF03's two decimals.
                       Assert.Equal("1.2", f.tbxTHICKNESS.Text)
                       Assert.Equal("1219x2438", f.tbxCUT_SIZE1.Text)
                       Assert.Equal("40", f.tbxCUT_PCS6.Text)
                       Assert.Equal("BLANK", f.tbxPRO1.Text)
                       Assert.Equal("3.5", f.tbxPS_TIME10.Text)
                       ' DIE10 was set only for the second part, so the first part's empty box
                       ' shows that values entered for one part do not carry over to another.
                       Assert.Equal("", f.tbxDIE10.Text)
                       Assert.Equal("ADMIN", f.tbxUSER_ID.Text)
                       Assert.Equal("DELETE", f.btnCANCEL.Text)
                   End Sub)
            Assert.Equal("PLATE|D-10", App.Scalar("SELECT PART_NAME1 + '|' + DIE10 FROM PS_PART WHERE PART_CODE = @p0", p2))
            ' PS_TIME10 is read back as the Decimal 3.5.
            Assert.Equal(3.5D, App.Scalar("SELECT PS_TIME10 FROM PS_PART WHERE PART_CODE = @p0", p1))
            UI.Run(Sub()
                       ' Delete marks the part: the button reads RE-USE and CANCEL_FLAG becomes
                       ' '*'.
                       f.btnCANCEL.PerformClick()
                       Assert.Equal("RE-USE", f.btnCANCEL.Text)
                   End Sub)
            Assert.Equal("*", App.Scalar("SELECT CANCEL_FLAG FROM PS_PART WHERE PART_CODE = @p0", p1))
        Finally
            UI.Run(Sub() f.Close())
        End Try
        ' The menu item is enabled again once the form has closed.
        UI.Run(Sub() Assert.True(main.mnuREF06.Enabled))
    End Sub
End Class
