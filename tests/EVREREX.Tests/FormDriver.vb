' Test helper: what a user does on the program's forms (types into a box and leaves it, presses a key,
' clicks a grid row or a navigator button, types into a grid cell), and the unique keys, period days and
' month locks the tests of every area set up.
Public Module FormDriver
    Private ReadOnly rnd As New Random()

    ''' <summary>A key unique to this run, at most n characters.</summary>
    Public Function NewKey(ByVal prefix As String, Optional ByVal n As Integer = 10) As String
        Return (prefix & Guid.NewGuid().ToString("N").ToUpper()).Substring(0, n)
    End Function

    ''' <summary>A random whole number from min up to (not including) max.</summary>
    Public Function RandomNumber(ByVal min As Integer, ByVal max As Integer) As Integer
        SyncLock rnd
            Return rnd.Next(min, max)
        End SyncLock
    End Function

    ''' <summary>n random digits, so that each test's keys are its own.</summary>
    Public Function Digits(ByVal n As Integer) As String
        Dim s = ""
        For i = 1 To n
            s &= RandomNumber(0, 10).ToString()
        Next
        Return s
    End Function

    ''' <summary>A day of the open accounting month as the forms show dates (dd/MM/yyyy).</summary>
    Public Function PeriodDay(ByVal day As Integer) As String
        Return day.ToString("00") & "/" & ACC_MONTH.ToString("00") & "/" & ACC_YEAR.ToString("0000")
    End Function

    ''' <summary>Locks or unlocks the accounting month in a month-lock table (PS_YEARMONTH_LOCK as PSD00
    ''' keeps it, PS_STORE_YEARMONTH_LOCK as STP00 does).</summary>
    Public Sub LockMonth(ByVal table As String, ByVal locked As Boolean)
        App.Scalar("DELETE FROM " & table & " WHERE [YEAR] = @p0 AND [MONTH] = @p1", ACC_YEAR, ACC_MONTH)
        If locked Then App.Scalar("INSERT INTO " & table & " ([YEAR], [MONTH], LOCK_FLAG) VALUES (@p0, @p1, '*')", ACC_YEAR, ACC_MONTH)
    End Sub

    ''' <summary>Types the text into the box (focused first), then leaves it for the next box.</summary>
    Public Sub TypeIn(ByVal box As Control, ByVal text As String, ByVal nextBox As Control)
        box.Focus()
        box.Text = text
        nextBox.Focus()
    End Sub

    ''' <summary>Presses (KeyDown) and lets go of (KeyUp) a key in the box, focused first; down or up alone
    ''' when the form listens to one (under Xvfb no window manager gives a form the keyboard, so keys
    ''' cannot be typed).</summary>
    Public Sub PressKey(ByVal box As Control, ByVal key As Keys, Optional ByVal down As Boolean = True, Optional ByVal up As Boolean = True)
        box.Focus()
        Dim raise = Sub(name As String) GetType(Control).GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, {New KeyEventArgs(key)})
        If down Then raise("OnKeyDown")
        If up Then raise("OnKeyUp")
    End Sub

    ''' <summary>The part of a grid that takes the focus and the clicks.</summary>
    Public Function GridBody(ByVal grid As DevExpress.XtraGrid.GridControl) As DataGridView
        Return grid.Controls.OfType(Of DataGridView)().First()
    End Function

    ''' <summary>Clicks the row with that handle: the grid takes the focus, the row is focused, then the click.</summary>
    Public Sub ClickGridRow(ByVal view As DevExpress.XtraGrid.Views.Grid.GridView, ByVal handle As Integer)
        Dim dgv = GridBody(view.GridControl)
        dgv.Focus()
        view.FocusedRowHandle = handle
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(dgv, {EventArgs.Empty})
    End Sub

    ''' <summary>Clicks the grid's navigator button with that text ("+" appends a row, "-" removes it).</summary>
    Public Sub ClickNavigator(ByVal grid As DevExpress.XtraGrid.GridControl, ByVal text As String)
        grid.EmbeddedNavigator.Items.Cast(Of ToolStripItem)().First(Function(i) i.Text = text).PerformClick()
    End Sub

    ''' <summary>Types into the focused row's cell of that field and leaves the cell, as a user does in the
    ''' grid (a list cell takes the item of that value, else the text).</summary>
    Public Sub TypeCell(ByVal view As DevExpress.XtraGrid.Views.Grid.GridView, ByVal field As String, ByVal text As String)
        Dim dgv = GridBody(view.GridControl)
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
End Module
