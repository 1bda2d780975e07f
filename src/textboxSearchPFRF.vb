Imports System.Data.SqlClient

''' <summary>
''' Search box for a record key, used by the maintenance and entry forms. The key is typed into
''' popupTextbox; the small buttons beside it list the keys and move through them:
''' <list type="bullet">
''' <item>The list button, F4 or Alt+Down opens a popup list of the rows whose key starts with the
''' typed text (50 at most, with the number of matches), filtered again as the popup's own box is
''' typed in. Double-click or Enter on a row takes its key; Escape or a click elsewhere closes it.</item>
''' <item>First / previous / next / last fetch the neighbouring key in key order.</item>
''' <item>Enter passes KeyDown on to the form, then opens the list when the typed text is empty or
''' only begins some keys; a full key, or one that nothing begins with (a new record), moves on
''' to the next control like the other editors, and the form loads it on Leave.</item>
''' </list>
''' Taking a key from the list or a button sets Text and raises KeyChange, on which the forms load
''' the record. Leaving the box raises only the inherited Leave; setting Text raises nothing.
''' The queries are built over the key column and table given to InitControl/InitControlDistinct
''' (the key as a parameter), or are the caller's seven templates (InitControlCustom), in which
''' the key, quotes doubled, replaces '_@KEY'.
''' </summary>
Public Class textboxSearchPFRF
    Private Const PAGE_ROWS As Integer = 50

    Private conn As SqlConnection
    Private keyField As String
    Private isTemplate As Boolean
    Private listSql, countSql, firstSql, nextSql, lastSql, prevSql, existSql As String
    Private popup As ListPopup

    Public Event KeyChange(ByVal key As String)

    Public ReadOnly Property popupTextbox() As DevExpress.XtraEditors.TextEdit
        Get
            Return TbxKey
        End Get
    End Property

    Public Overrides Property Text() As String
        Get
            If TbxKey Is Nothing Then Return ""
            Return TbxKey.Text
        End Get
        Set(ByVal value As String)
            If TbxKey IsNot Nothing Then TbxKey.Text = value
        End Set
    End Property

#Region "Init"
    Public Sub InitControl(ByVal conn As SqlConnection, ByVal keyField As String, ByVal tableName As String)
        InitControl(conn, keyField, keyField, tableName)
    End Sub

    Public Sub InitControl(ByVal conn As SqlConnection, ByVal keyField As String, ByVal listFields As String, ByVal tableName As String)
        SetOwnQueries(conn, keyField, tableName, _
                      "SELECT TOP " & PAGE_ROWS & " " & listFields & " FROM " & tableName & " WHERE " & keyField & " LIKE @PREFIX ORDER BY " & keyField, _
                      "SELECT COUNT(*) ITEM_COUNT FROM " & tableName & " WHERE " & keyField & " LIKE @PREFIX")
    End Sub

    Public Sub InitControlDistinct(ByVal conn As SqlConnection, ByVal keyField As String, ByVal tableName As String)
        SetOwnQueries(conn, keyField, tableName, _
                      "SELECT TOP " & PAGE_ROWS & " " & keyField & " FROM " & tableName & " WHERE " & keyField & " LIKE @PREFIX GROUP BY " & keyField & " ORDER BY " & keyField, _
                      "SELECT COUNT(DISTINCT " & keyField & ") ITEM_COUNT FROM " & tableName & " WHERE " & keyField & " LIKE @PREFIX")
    End Sub

    Public Sub InitControlCustom(ByVal conn As SqlConnection, ByVal keyField As String, ByVal tableName As String, _
                                 ByVal listSql As String, ByVal countSql As String, ByVal firstSql As String, _
                                 ByVal nextSql As String, ByVal lastSql As String, ByVal prevSql As String, _
                                 ByVal existSql As String)
        Me.conn = conn
        Me.keyField = keyField
        Me.isTemplate = True
        Me.listSql = listSql
        Me.countSql = countSql
        Me.firstSql = firstSql
        Me.nextSql = nextSql
        Me.lastSql = lastSql
        Me.prevSql = prevSql
        Me.existSql = existSql
    End Sub

    Private Sub SetOwnQueries(ByVal conn As SqlConnection, ByVal keyField As String, ByVal tableName As String, _
                              ByVal listSql As String, ByVal countSql As String)
        ' NULL keys are left out of first/last: PostgreSQL sorts them last where SQL Server sorts them first.
        Dim fromKeys As String = " FROM " & tableName & " WHERE " & keyField & " IS NOT NULL"
        InitControlCustom(conn, keyField, tableName, listSql, countSql, _
                          "SELECT TOP 1 " & keyField & fromKeys & " ORDER BY " & keyField & " ASC", _
                          "SELECT TOP 1 " & keyField & fromKeys & " AND " & keyField & " > @KEY ORDER BY " & keyField & " ASC", _
                          "SELECT TOP 1 " & keyField & fromKeys & " ORDER BY " & keyField & " DESC", _
                          "SELECT TOP 1 " & keyField & fromKeys & " AND " & keyField & " < @KEY ORDER BY " & keyField & " DESC", _
                          "SELECT " & keyField & " FROM " & tableName & " WHERE " & keyField & " = @KEY")
        Me.isTemplate = False
    End Sub
#End Region

#Region "Queries"
    Private Function RunQuery(ByVal sql As String, ByVal key As String) As DataTable
        Dim cmd As SqlCommand = conn.CreateCommand
        If isTemplate Then
            cmd.CommandText = sql.Replace("_@KEY", key.Replace("'", "''"))
        Else
            cmd.CommandText = sql
            If sql.Contains("@PREFIX") Then cmd.Parameters.AddWithValue("@PREFIX", key & "%")
            If sql.Contains("@KEY") Then cmd.Parameters.AddWithValue("@KEY", key)
        End If
        ' Fill opens and closes a closed connection itself and leaves an open one open, as the
        ' forms sometimes call in while theirs is open.
        Dim dt As New DataTable
        Dim da As New SqlDataAdapter(cmd)
        da.Fill(dt)
        Return dt
    End Function

    ''' <summary>The key column of a result: the one named as the key field, else the first.</summary>
    Friend Function KeyColumn(ByVal dt As DataTable) As Integer
        Dim name As String = keyField.Replace("[", "").Replace("]", "")
        If name.Contains(".") Then name = name.Substring(name.LastIndexOf(".") + 1)
        If dt.Columns.Contains(name) Then Return dt.Columns(name).Ordinal
        Return 0
    End Function

    Friend Function GetList(ByVal prefix As String) As DataTable
        Return RunQuery(listSql, prefix)
    End Function

    Friend Function GetCount(ByVal prefix As String) As Integer
        Dim dt As DataTable = RunQuery(countSql, prefix)
        If dt.Rows.Count = 0 OrElse IsDBNull(dt.Rows(0)(0)) Then Return 0
        Return CInt(dt.Rows(0)(0))
    End Function

    Public Function IsDataExist() As Boolean
        If conn Is Nothing OrElse Text.Trim = "" Then Return False
        Try
            Return RunQuery(existSql, Text.Trim).Rows.Count > 0
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function
#End Region

#Region "Actions"
    Private Sub MoveTo(ByVal sql As String)
        TbxKey.Focus()
        If conn Is Nothing Then Exit Sub
        Try
            Dim dt As DataTable = RunQuery(sql, Text.Trim)
            If dt.Rows.Count = 0 OrElse IsDBNull(dt.Rows(0)(KeyColumn(dt))) Then Exit Sub
            TakeKey(dt.Rows(0)(KeyColumn(dt)).ToString)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Friend Sub TakeKey(ByVal key As String)
        TbxKey.Text = key
        TbxKey.Focus()
        RaiseEvent KeyChange(key)
    End Sub

    Private Sub ShowList()
        If conn Is Nothing Then Exit Sub
        If popup IsNot Nothing Then
            popup.Close()
            Exit Sub
        End If
        popup = New ListPopup(Me, Text.Trim)
        AddHandler popup.FormClosed, AddressOf Popup_FormClosed
        If Not popup.Reload() Then
            popup.Dispose()
            popup = Nothing
            Exit Sub
        End If
        Dim area As Rectangle = Screen.FromControl(Me).WorkingArea
        Dim at As Point = PointToScreen(New Point(0, Height))
        If at.Y + popup.Height > area.Bottom Then at.Y = PointToScreen(Point.Empty).Y - popup.Height
        If at.X + popup.Width > area.Right Then at.X = area.Right - popup.Width
        popup.Location = at
        popup.Show(TryCast(TopLevelControl, Form))
        popup.Activate()
    End Sub

    Private Sub Popup_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs)
        popup = Nothing
    End Sub

    Private Sub BtnList_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnList.Click
        ShowList()
    End Sub

    Private Sub BtnFirst_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnFirst.Click
        MoveTo(firstSql)
    End Sub

    Private Sub BtnPrev_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnPrev.Click
        MoveTo(prevSql)
    End Sub

    Private Sub BtnNext_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnNext.Click
        MoveTo(nextSql)
    End Sub

    Private Sub BtnLast_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnLast.Click
        MoveTo(lastSql)
    End Sub

    Private Sub TbxKey_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles TbxKey.KeyDown
        If e.KeyCode = Keys.F4 OrElse (e.KeyCode = Keys.Down AndAlso e.Alt) Then
            e.Handled = True
            ShowList()
        ElseIf e.KeyCode = Keys.Enter Then
            ' Only Enter is passed on: STP16 reads its boxes on KeyDown and empties them, which on
            ' every keystroke would stop anyone typing a number.
            OnKeyDown(e)
            If e.Handled OrElse conn Is Nothing Then Exit Sub
            e.Handled = True
            e.SuppressKeyPress = True
            Dim key As String = Text.Trim
            Try
                If key = "" OrElse (Not IsDataExist() AndAlso GetCount(key) > 0) Then
                    ShowList()
                    Exit Sub
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
            If ParentForm IsNot Nothing Then ParentForm.SelectNextControl(Me, True, True, True, True)
        End If
    End Sub
#End Region

#Region "Layout"
    ' The box takes the width the form gives, less the list button and a 2 x 2 block of the
    ' previous/next (top) and first/last (bottom) buttons at its right.
    Protected Overrides Sub OnLayout(ByVal e As LayoutEventArgs)
        MyBase.OnLayout(e)
        If TbxKey Is Nothing Then Exit Sub
        Dim h As Integer = Math.Max(ClientSize.Height, 2)
        Dim half As Integer = h \ 2
        Dim navW As Integer = 11
        Dim listW As Integer = 15
        Dim x As Integer = Math.Max(ClientSize.Width - listW - 2 * navW, 10)
        TbxKey.SetBounds(0, 0, x, h)
        BtnList.SetBounds(x, 0, listW, h)
        x += listW
        BtnPrev.SetBounds(x, 0, navW, half)
        BtnNext.SetBounds(x + navW, 0, navW, half)
        BtnFirst.SetBounds(x, half, navW, h - half)
        BtnLast.SetBounds(x + navW, half, navW, h - half)
    End Sub
#End Region

    ''' <summary>A flat button that draws its arrow.</summary>
    Friend Class SearchButton
        Inherits Button

        Public Enum Shape
            List
            First
            Previous
            [Next]
            Last
        End Enum

        Public Glyph As Shape

        Public Sub New()
            FlatStyle = FlatStyle.Flat
            FlatAppearance.BorderColor = SystemColors.ControlDark
            BackColor = SystemColors.Control
            ForeColor = SystemColors.ControlText
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim cx As Integer = Width \ 2
            Dim cy As Integer = Height \ 2
            Dim b As New SolidBrush(If(Enabled, ForeColor, SystemColors.GrayText))
            Select Case Glyph
                Case Shape.List
                    e.Graphics.FillPolygon(b, New Point() {New Point(cx - 4, cy - 2), New Point(cx + 4, cy - 2), New Point(cx, cy + 2)})
                Case Shape.Previous, Shape.First
                    e.Graphics.FillPolygon(b, New Point() {New Point(cx + 2, cy - 3), New Point(cx + 2, cy + 3), New Point(cx - 1, cy)})
                    If Glyph = Shape.First Then e.Graphics.FillRectangle(b, cx - 3, cy - 3, 1, 7)
                Case Shape.Next, Shape.Last
                    e.Graphics.FillPolygon(b, New Point() {New Point(cx - 2, cy - 3), New Point(cx - 2, cy + 3), New Point(cx + 1, cy)})
                    If Glyph = Shape.Last Then e.Graphics.FillRectangle(b, cx + 2, cy - 3, 1, 7)
            End Select
            b.Dispose()
        End Sub
    End Class

    ''' <summary>
    ''' The popup list: a filter box (starting with the typed text), the matching rows and how many
    ''' match in all.
    ''' </summary>
    Private Class ListPopup
        Inherits Form
        Implements IMessageFilter

        Private ReadOnly search As textboxSearchPFRF
        Private ReadOnly TbxFilter As New TextBox
        Private WithEvents GrdList As New DataGridView
        Private ReadOnly LblCount As New Label
        Private keyCol As Integer
        Private isClosing As Boolean

        Public Sub New(ByVal search As textboxSearchPFRF, ByVal filter As String)
            Me.search = search
            Name = "textboxSearchPFRFPopup"
            FormBorderStyle = FormBorderStyle.None
            ' The 1-pixel padding shows the form's colour as a border.
            Padding = New Padding(1)
            BackColor = SystemColors.ControlDark
            ShowInTaskbar = False
            StartPosition = FormStartPosition.Manual
            KeyPreview = True
            Size = New Size(Math.Max(search.Width, 320), 260)
            Font = New Font("Tahoma", 8.25!)

            TbxFilter.Name = "TbxFilter"
            TbxFilter.Dock = DockStyle.Top
            TbxFilter.Text = filter

            GrdList.Name = "GrdList"
            GrdList.Dock = DockStyle.Fill
            GrdList.ReadOnly = True
            GrdList.AllowUserToAddRows = False
            GrdList.AllowUserToDeleteRows = False
            GrdList.AllowUserToResizeRows = False
            GrdList.RowHeadersVisible = False
            GrdList.MultiSelect = False
            GrdList.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            GrdList.BackgroundColor = SystemColors.Window

            LblCount.Name = "LblCount"
            LblCount.Dock = DockStyle.Bottom
            LblCount.Height = 18
            LblCount.TextAlign = ContentAlignment.MiddleLeft
            LblCount.BackColor = SystemColors.Control

            Controls.Add(GrdList)
            Controls.Add(TbxFilter)
            Controls.Add(LblCount)
            AddHandler TbxFilter.TextChanged, AddressOf TbxFilter_TextChanged
        End Sub

        ''' <summary>
        ''' A mouse press outside the popup closes it (besides Deactivate, which X servers without a
        ''' window manager never send); the list button's own press is left to toggle it.
        ''' </summary>
        Private Function PreFilterMessage(ByRef m As Message) As Boolean Implements IMessageFilter.PreFilterMessage
            Select Case m.Msg
                Case &H201, &H204, &H207, &HA1, &HA4, &HA7 ' WM_(L/R/M)BUTTONDOWN, WM_NC(L/R/M)BUTTONDOWN
                    Dim c As Control = Control.FromChildHandle(m.HWnd)
                    If Not isClosing AndAlso c IsNot search.BtnList AndAlso (c Is Nothing OrElse c.FindForm() IsNot Me) Then
                        BeginInvoke(New MethodInvoker(AddressOf Close))
                    End If
            End Select
            Return False
        End Function

        ''' <summary>Fills the list for the filter; False (after the message) when a query fails.</summary>
        Public Function Reload() As Boolean
            Try
                Dim prefix As String = TbxFilter.Text.Trim
                Dim dt As DataTable = search.GetList(prefix)
                keyCol = search.KeyColumn(dt)
                GrdList.DataSource = dt
                LblCount.Text = " แสดง " & dt.Rows.Count.ToString("#,##0") & " จาก " & search.GetCount(prefix).ToString("#,##0") & " รายการ"
                Return True
            Catch ex As Exception
                MsgBox(ex.Message)
                Return False
            End Try
        End Function

        ''' <summary>Each column as wide as its text; the last one also takes the width left over.</summary>
        Private Sub GrdList_DataBindingComplete(ByVal sender As Object, ByVal e As DataGridViewBindingCompleteEventArgs) Handles GrdList.DataBindingComplete
            Dim dt As DataTable = TryCast(GrdList.DataSource, DataTable)
            If dt Is Nothing OrElse GrdList.Columns.Count <> dt.Columns.Count Then Exit Sub
            Dim used As Integer = 0
            For i As Integer = 0 To GrdList.Columns.Count - 1
                Dim w As Integer = TextRenderer.MeasureText(GrdList.Columns(i).HeaderText, GrdList.Font).Width
                For Each dr As DataRow In dt.Rows
                    w = Math.Max(w, TextRenderer.MeasureText(dr(i).ToString, GrdList.Font).Width)
                Next
                GrdList.Columns(i).Width = w + 12
                used += w + 12
            Next
            If GrdList.Columns.Count > 0 Then
                Dim last As DataGridViewColumn = GrdList.Columns(GrdList.Columns.Count - 1)
                last.Width = Math.Max(last.Width, last.Width + ClientSize.Width - Padding.Horizontal - SystemInformation.VerticalScrollBarWidth - used - 3)
            End If
        End Sub

        Private Sub TakeCurrent()
            If GrdList.CurrentRow Is Nothing Then Exit Sub
            Dim value As Object = GrdList.CurrentRow.Cells(keyCol).Value
            If value Is Nothing OrElse IsDBNull(value) Then Exit Sub
            Close()
            search.TakeKey(value.ToString)
        End Sub

        Private Sub ListPopup_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Shown
            Application.AddMessageFilter(Me)
            TbxFilter.Focus()
            TbxFilter.SelectionStart = TbxFilter.TextLength
        End Sub

        Private Sub ListPopup_Deactivate(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Deactivate
            If Not isClosing Then Close()
        End Sub

        Private Sub ListPopup_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
            isClosing = True
            Application.RemoveMessageFilter(Me)
        End Sub

        Private Sub ListPopup_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
            Select Case e.KeyCode
                Case Keys.Escape
                    e.Handled = True
                    Close()
                    search.TbxKey.Focus()
                Case Keys.Enter
                    e.Handled = True
                    e.SuppressKeyPress = True
                    TakeCurrent()
                Case Keys.Up, Keys.Down
                    ' From the filter box the arrows move through the rows.
                    If TbxFilter.Focused AndAlso GrdList.Rows.Count > 0 Then
                        e.Handled = True
                        Dim i As Integer = If(GrdList.CurrentRow Is Nothing, 0, GrdList.CurrentRow.Index)
                        i = Math.Max(0, Math.Min(GrdList.Rows.Count - 1, i + If(e.KeyCode = Keys.Up, -1, 1)))
                        GrdList.CurrentCell = GrdList.Rows(i).Cells(keyCol)
                    End If
            End Select
        End Sub

        Private Sub TbxFilter_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
            Reload()
        End Sub

        Private Sub GrdList_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles GrdList.CellDoubleClick
            If e.RowIndex >= 0 Then TakeCurrent()
        End Sub
    End Class
End Class
