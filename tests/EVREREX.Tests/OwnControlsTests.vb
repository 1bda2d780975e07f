' The program's own controls and forms: the key search box through a form that uses it,
' the employee reference PED01 and the month lock PSD00, each opened from its main-menu item.

''' <summary>A search box's popup list, as a user picks from it.</summary>
Public MustInherit Class OwnControlsTest
    ''' <summary>The open popup list of a search box.</summary>
    Protected Shared Function Popup() As Form
        ' The popup is looked up by its form name among all open forms. Single throws when no such
        ' form is open and when two are open, so a test that reads the list this way also checks
        ' that exactly one popup is showing.
        Return Application.OpenForms.Cast(Of Form)().Single(Function(x) x.Name = "textboxSearchPFRFPopup")
    End Function

    Protected Shared Function ListKeys(ByVal grid As DataGridView) As String()
        ' Column 0 of every row is read as text in the grid's display order, so comparing the
        ' result with an array checks both which keys the popup lists and their order.
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value)).ToArray()
    End Function

    ''' <summary>Double-clicks the row of the popup's list.</summary>
    Protected Shared Sub PickListRow(ByVal grid As DataGridView, ByVal row As Integer)
        ' The current cell is moved to the row before the event is raised, so the double-click
        ' handler finds the picked row current, as it would after a real mouse click.
        grid.CurrentCell = grid.Rows(row).Cells(0)
        ' OnCellDoubleClick is protected on DataGridView, so it is reached through reflection with
        ' the NonPublic and Instance binding flags. It raises CellDoubleClick for column 0 of the
        ' given row without any mouse input.
        GetType(DataGridView).GetMethod("OnCellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(grid, {New DataGridViewCellEventArgs(0, row)})
    End Sub
End Class

Public Class SearchBoxTests
    Inherits OwnControlsTest
    <Fact>
    Public Sub ListPicksAndButtonsMoveThroughTheModelsInKeyOrder()
        Dim main = App.Main()
        ' Every model this test inserts starts with the prefix p, so a list opened with p typed
        ' holds only these models, whatever other rows PS_MODEL already has.
        Dim p = NewKey("S", 9)
        For Each s In {"A", "B", "C"}
            App.Scalar("INSERT INTO PS_MODEL (MODEL, PROJECT, CCODE, CAR_NAME) VALUES (@p0, 'P', 'C', @p1)", p & s, "CAR " & s)
        Next
        ' first and last come from the whole table, not from this test's three keys, because
        ' BtnFirst and BtnLast move over every model in PS_MODEL.
        Dim first = CStr(App.Scalar("SELECT MIN(MODEL) FROM PS_MODEL"))
        Dim last = CStr(App.Scalar("SELECT MAX(MODEL) FROM PS_MODEL"))
        Dim f = App.Open(Of REF05)(main.mnuREF05)
        Dim changes As New List(Of String)
        Try
            UI.Run(Sub()
                       ' Each KeyChange raised by the search box appends its key. The list
                       ' therefore records which moves loaded a record, and in what order.
                       AddHandler f.tbxModel.KeyChange, Sub(k) changes.Add(k)
                       f.tbxModel.popupTextbox.Focus()
                       f.tbxModel.popupTextbox.Text = p
                       f.tbxModel.BtnList.PerformClick()
                   End Sub)
            UI.Run(Sub()
                       Dim list = Popup()
                       Dim grid = DirectCast(list.Controls("GrdList"), DataGridView)
                       Assert.Equal({p & "A", p & "B", p & "C"}, ListKeys(grid))
                       Assert.Contains("3 จาก 3", list.Controls("LblCount").Text)
                       ' The whole key p & "B" is typed into the popup's filter, so the grid
                       ' narrows to that one row, and that row is then row 0.
                       list.Controls("TbxFilter").Text = p & "B"
                       Assert.Equal({p & "B"}, ListKeys(grid))
                       PickListRow(grid, 0)
                       ' One pick closes the popup, loads the record's car name into the form and
                       ' switches the save button to UPDATE, which shows that the key was found.
                       Assert.True(list.IsDisposed)
                       Assert.Equal(p & "B", f.tbxModel.Text)
                       Assert.Equal("CAR B", f.tbxCAR_NAME.Text)
                       Assert.Equal("UPDATE", f.btnSAVE.Text)

                       ' Starting from B, Next gives C, and the two Prev clicks give B and then A.
                       ' Each move adds its key to the change list.
                       f.tbxModel.BtnNext.PerformClick()
                       Assert.Equal("CAR C", f.tbxCAR_NAME.Text)
                       f.tbxModel.BtnPrev.PerformClick()
                       f.tbxModel.BtnPrev.PerformClick()
                       Assert.Equal("CAR A", f.tbxCAR_NAME.Text)
                       f.tbxModel.BtnLast.PerformClick()
                       f.tbxModel.BtnFirst.PerformClick()
                       ' The expected trace is: pick B, Next C, Prev B, Prev A, then Last and
                       ' First reach the table's MAX and MIN models. That makes six keys in all.
                       Assert.Equal({p & "B", p & "C", p & "B", p & "A", last, first}, changes.ToArray())

                       ' Typing a key and leaving loads it through Leave alone.
                       TypeIn(f.tbxModel.popupTextbox, p & "C", f.tbxPROJECT)
                       Assert.Equal("CAR C", f.tbxCAR_NAME.Text)
                       ' The count is still six, because the key typed and left loads CAR C
                       ' without raising KeyChange.
                       Assert.Equal(6, changes.Count)
                       Assert.True(f.tbxModel.IsDataExist())
                       ' Text is set directly to a key that was never inserted. IsDataExist turns
                       ' false, where the loaded C key gave true.
                       f.tbxModel.Text = p & "Z"
                       Assert.False(f.tbxModel.IsDataExist())
                   End Sub)
        Finally
            ' The form is closed in Finally, so a failing assertion does not leave it open for the
            ' next test.
            UI.Run(Sub() f.Close())
        End Try
    End Sub
End Class

Public Class PED01Tests
    Inherits OwnControlsTest
    <Fact>
    Public Sub AddedEmployeeIsEditedAndFoundAgainThroughItsSearchBox()
        Dim main = App.Main()
        Dim code = NewKey("E")
        Dim dept = NewKey("D", 6)
        ' The department row named Stores is what fills tbxGNAME once the department code is typed
        ' and left.
        App.Scalar("INSERT INTO PS_DEPARTMENT (GCODE, GNAME) VALUES (@p0, 'Stores')", dept)
        Dim f = App.Open(Of PED01)(main.mnuPED01)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       ' While PED01 is open its menu item is disabled. After the form closes, the
                       ' test checks that the item is enabled again.
                       Assert.False(main.mnuPED01.Enabled)
                       TypeIn(f.TbxPCODE.popupTextbox, code, f.tbxPNAME)
                       f.tbxPNAME.Text = "Somchai"
                       TypeIn(f.TbxGCODE.popupTextbox, dept, f.tbxGPOSITION)
                       Assert.Equal("Stores", f.tbxGNAME.Text)
                       f.tbxGPOSITION.Text = "Clerk"
                       f.btnSAVE.PerformClick()
                   End Sub)
            Assert.Equal("บันทึกข้อมูลเรียบร้อยแล้ว", UI.LastSaid())
            ' The department name is stored on the employee row itself, not only shown on the
            ' form.
            Assert.Equal("Stores", App.Scalar("SELECT GNAME FROM PS_EMPLOYEE WHERE PCODE = @p0", code))
            UI.Run(Sub()
                       f.tbxPNAME.Text = "Somchai Jaidee"
                       ' The same code is saved a second time with a longer name. The COUNT below,
                       ' still 1, shows that this save updated the row rather than adding one.
                       f.btnSAVE.PerformClick()
                       f.btnCLEAR.PerformClick()
                       Assert.Equal("", f.tbxPNAME.Text)
                       ' After Clear has emptied the fields, the code is typed and the list
                       ' opened, so the popup lists the saved employee.
                       f.TbxPCODE.popupTextbox.Text = code
                       f.TbxPCODE.BtnList.PerformClick()
                   End Sub)
            Assert.Equal(1, CInt(App.Scalar("SELECT COUNT(*) FROM PS_EMPLOYEE WHERE PCODE = @p0", code)))
            UI.Run(Sub()
                       Dim grid = DirectCast(Popup().Controls("GrdList"), DataGridView)
                       ' The PNAME column of the popup already carries the name from the second
                       ' save.
                       Assert.Equal("Somchai Jaidee", grid.Rows(0).Cells("PNAME").Value)
                       PickListRow(grid, 0)
                       Assert.Equal("Somchai Jaidee", f.tbxPNAME.Text)
                       Assert.Equal(dept, f.TbxGCODE.Text)
                       Assert.Equal("Clerk", f.tbxGPOSITION.Text)
                       ' The picked row brings back every saved field, including the USER_ID of
                       ' ADMIN recorded at save.
                       Assert.Equal("ADMIN", f.tbxUSER_ID.Text)
                   End Sub)
        Finally
            UI.Run(Sub() f.Close())
        End Try
        UI.Run(Sub() Assert.True(main.mnuPED01.Enabled))
    End Sub
End Class

Public Class PSD00Tests
    Inherits OwnControlsTest
    ''' <summary>Clicks the month's tick box in that column of the grid (the cell's content click, as a mouse click does).</summary>
    Private Shared Sub Tick(ByVal f As PSD00, ByVal month As Integer, ByVal field As String)
        ' The checkbox cell is the body grid's current cell. Row and column are set on GridView1
        ' before that cell is read, so the toggle relies on the view moving the body grid's
        ' current cell to follow.
        Dim dgv = GridBody(f.GridControl1)
        dgv.Focus()
        ' Rows are indexed from 0 and hold the months in order, so month 7 is row handle 6. The
        ' test asserts this before it ticks anything.
        f.GridView1.FocusedRowHandle = month - 1
        f.GridView1.FocusedColumn = f.GridView1.Columns(field)
        Dim cell = dgv.CurrentCell
        ' OnContentClick is protected on DataGridViewCheckBoxCell, so reflection calls it with the
        ' cell's own column and row. Like a mouse click, it toggles the box, so two calls leave
        ' the cell as it was.
        GetType(DataGridViewCheckBoxCell).GetMethod("OnContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(cell, {New DataGridViewCellEventArgs(cell.ColumnIndex, cell.RowIndex)})
        ' CloseEditor commits the toggled value to the row before Save reads it.
        f.GridView1.CloseEditor()
    End Sub

    <Fact>
    Public Sub LockedMonthIsRefusedUntilUnlocked()
        Dim main = App.Main()
        Const year As Integer = 1999, month As Integer = 7
        Dim f = App.Open(Of PSD00)(main.mnuPSD00)
        Dim r As STR29 = Nothing
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       ' The year is typed and focus moves on to the grid, so the months of 1999
                       ' load. The row at month - 1 must then hold MONTH = 7.
                       TypeIn(f.TbxYear, year.ToString, f.GridControl1)
                       Assert.Equal(month, CInt(f.GridView1.GetRowCellValue(month - 1, "MONTH")))
                       Tick(f, month, "LOCK_FLAG")
                       Tick(f, month, "STORE_LOCK_FLAG")
                       f.btnSAVE.PerformClick()
                       Assert.Equal("บันทึกข้อมูลเรียบร้อยแล้ว", UI.LastSaid())
                       ' After Save the grid shows the lock flag stored as "*" and the user as
                       ' ADMIN.
                       Assert.Equal(Of Object)("*", f.GridView1.GetRowCellValue(month - 1, "LOCK_FLAG"))
                       Assert.Equal(Of Object)("ADMIN", f.GridView1.GetRowCellValue(month - 1, "USER_ID"))
                       Assert.True(IsYearMonthLock(year, month))
                   End Sub)
            ' The store month-end run refuses a locked month.
            r = App.Open(Of STR29)(main.mnuSTR29)
            UI.Run(Sub()
                       r.TbxYear.Text = year.ToString
                       r.TbxMonth.Text = month.ToString
                       r.btnPROCESS.PerformClick()
                       ' STR29 refuses the month run with its already-processed message for a
                       ' month that PSD00 has locked.
                       Assert.Equal("ข้อมูลของ เดือน-ปี นี้ถูกประมวลผลแล้ว ไม่สามารถประมวลได้อีก", UI.LastSaid())
                       ' r is set to Nothing once closed, so the Finally block does not close it a
                       ' second time.
                       r.Close() : r = Nothing
                       ' Ticking the same two boxes again clears both flags, because each content
                       ' click toggles the box.
                       Tick(f, month, "LOCK_FLAG")
                       Tick(f, month, "STORE_LOCK_FLAG")
                       f.btnSAVE.PerformClick()
                       Assert.False(IsYearMonthLock(year, month))
                       Assert.False(IsYearMonthLock_Store(year & "-" & month & "-01"))
                   End Sub)
            ' IsType(Of DBNull) only passes when a row is found, since a missing row gives no
            ' DBNull. The store lock row therefore stays after unlocking, with a null LOCK_FLAG.
            Assert.IsType(Of DBNull)(App.Scalar("SELECT LOCK_FLAG FROM PS_STORE_YEARMONTH_LOCK WHERE YEAR = @p0 AND MONTH = @p1", year, month))
        Finally
            UI.Run(Sub()
                       If r IsNot Nothing Then r.Close()
                       f.Close()
                   End Sub)
        End Try
        ' Once PSD00 is closed, its menu item must be enabled again.
        UI.Run(Sub() Assert.True(main.mnuPSD00.Enabled))
    End Sub
End Class
