' Stand-in for DevExpress XtraGrid views and columns (GridView, BandedGridView, GridColumn, the view
' events): a plain Windows Forms replacement written for this program. A view lays out the DataGridView
' of its GridControl; row handles are the grid's row indexes, GridControl.NewItemRowHandle is a row added
' by AddNewRow (or the navigator) that is not yet in its DataTable, GridControl.InvalidRowHandle no row.
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraEditors.Controls

    Public Class BaseContainerValidateEditorEventArgs
        Inherits EventArgs

        Public Sub New(ByVal value As Object)
            Me.Value = value
        End Sub

        Public Property Value As Object
        Public Property Valid As Boolean = True
        Public Property ErrorText As String = ""
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Columns

    Public Class OptionsColumn
        Friend Owner As GridColumn

        Private _allowEdit As Boolean = True
        Public Property AllowEdit() As Boolean
            Get
                Return _allowEdit
            End Get
            Set(ByVal value As Boolean)
                _allowEdit = value
                If Owner IsNot Nothing Then Owner.StateChanged()
            End Set
        End Property

        Private _readOnly As Boolean
        Public Property [ReadOnly]() As Boolean
            Get
                Return _readOnly
            End Get
            Set(ByVal value As Boolean)
                _readOnly = value
                If Owner IsNot Nothing Then Owner.StateChanged()
            End Set
        End Property

        ''' <summary>
        ''' Only Tab and Enter moves and the choice of a first column read this, so a click can
        ''' still make such a cell current in this stub, unlike DevExpress, where a column with
        ''' AllowFocus off never takes the focus.
        ''' </summary>
        Public Property AllowFocus As Boolean = True
    End Class

    Public Class GridColumn
        Inherits Component

        Private Shared _order As Integer = 100000

        Friend View As ColumnView
        Friend DgvColumn As DataGridViewColumn

        Public Sub New()
            _options.Owner = Me
        End Sub

        Public Property Name As String = ""

        Private _caption As String = ""
        Public Property Caption() As String
            Get
                Return _caption
            End Get
            Set(ByVal value As String)
                _caption = If(value, "")
                If DgvColumn IsNot Nothing Then DgvColumn.HeaderText = HeaderText()
            End Set
        End Property

        Private _fieldName As String = ""
        Public Property FieldName() As String
            Get
                Return _fieldName
            End Get
            Set(ByVal value As String)
                _fieldName = If(value, "")
                LayoutChanged()
            End Set
        End Property

        Private _visible As Boolean
        Public Property Visible() As Boolean
            Get
                Return _visible
            End Get
            Set(ByVal value As Boolean)
                If value = _visible Then Return
                _visible = value
                If value AndAlso _visibleIndex < 0 Then
                    _order += 1
                    _visibleIndex = _order
                End If
                LayoutChanged()
            End Set
        End Property

        Private _visibleIndex As Integer = -1
        Public Property VisibleIndex() As Integer
            Get
                Return If(_visible, _visibleIndex, -1)
            End Get
            Set(ByVal value As Integer)
                _visibleIndex = value
                _visible = value >= 0
                LayoutChanged()
            End Set
        End Property

        Friend ReadOnly Property SortKey() As Integer
            Get
                Return _visibleIndex
            End Get
        End Property

        Private _width As Integer = 75
        Public Property Width() As Integer
            Get
                Return _width
            End Get
            Set(ByVal value As Integer)
                _width = value
                If DgvColumn IsNot Nothing AndAlso View IsNot Nothing Then View.ApplyColumnState(Me)
            End Set
        End Property

        Private _columnEdit As DevExpress.XtraEditors.Repository.RepositoryItem
        Public Property ColumnEdit() As DevExpress.XtraEditors.Repository.RepositoryItem
            Get
                Return _columnEdit
            End Get
            Set(ByVal value As DevExpress.XtraEditors.Repository.RepositoryItem)
                _columnEdit = value
                LayoutChanged()
            End Set
        End Property

        Public ReadOnly Property DisplayFormat As New DevExpress.Utils.FormatInfo
        Public ReadOnly Property AppearanceCell As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property AppearanceHeader As New DevExpress.Utils.AppearanceObject

        Private ReadOnly _options As New OptionsColumn
        Public ReadOnly Property OptionsColumn() As OptionsColumn
            Get
                Return _options
            End Get
        End Property

        Friend Function HeaderText() As String
            Return If(_caption <> "", _caption, _fieldName)
        End Function

        Friend Sub StateChanged()
            If DgvColumn IsNot Nothing AndAlso View IsNot Nothing Then View.ApplyColumnState(Me)
        End Sub

        Private Sub LayoutChanged()
            If View IsNot Nothing Then View.LayoutChanged()
        End Sub

        Public Overrides Function ToString() As String
            Return HeaderText()
        End Function
    End Class

    Public Class GridColumnCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridColumn)

        Private ReadOnly _view As ColumnView

        Friend Sub New(ByVal view As ColumnView)
            _view = view
        End Sub

        ''' <summary>The column bound to fieldName (or so named), or Nothing.</summary>
        Default Public Overloads ReadOnly Property Item(ByVal fieldName As String) As GridColumn
            Get
                For Each c As GridColumn In Me
                    If String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase) Then Return c
                Next
                For Each c As GridColumn In Me
                    If String.Equals(c.Name, fieldName, StringComparison.OrdinalIgnoreCase) Then Return c
                Next
                Return Nothing
            End Get
        End Property

        Public Sub AddRange(ByVal columns As GridColumn())
            For Each c As GridColumn In columns
                If Not Contains(c) Then Add(c)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As GridColumn)
            MyBase.InsertItem(index, item)
            item.View = _view
            _view.LayoutChanged()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            Me(index).View = Nothing
            MyBase.RemoveItem(index)
            _view.LayoutChanged()
        End Sub

        Protected Overrides Sub ClearItems()
            For Each c As GridColumn In Me
                c.View = Nothing
            Next
            MyBase.ClearItems()
            _view.LayoutChanged()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Base

    Public Class CellValueChangedEventArgs
        Inherits EventArgs

        Public Sub New(ByVal rowHandle As Integer, ByVal column As GridColumn, ByVal value As Object)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.Value = value
        End Sub

        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Value As Object
    End Class

    Public Class FocusedRowChangedEventArgs
        Inherits EventArgs

        Public Sub New(ByVal prevFocusedRowHandle As Integer, ByVal focusedRowHandle As Integer)
            Me.PrevFocusedRowHandle = prevFocusedRowHandle
            Me.FocusedRowHandle = focusedRowHandle
        End Sub

        Public ReadOnly Property PrevFocusedRowHandle As Integer
        Public ReadOnly Property FocusedRowHandle As Integer
    End Class

    Public Class FocusedColumnChangedEventArgs
        Inherits EventArgs

        Public Sub New(ByVal prevFocusedColumn As GridColumn, ByVal focusedColumn As GridColumn)
            Me.PrevFocusedColumn = prevFocusedColumn
            Me.FocusedColumn = focusedColumn
        End Sub

        Public ReadOnly Property PrevFocusedColumn As GridColumn
        Public ReadOnly Property FocusedColumn As GridColumn
    End Class

    Public Class RowObjectEventArgs
        Inherits EventArgs

        Public Sub New(ByVal rowHandle As Integer, ByVal row As Object)
            Me.RowHandle = rowHandle
            Me.Row = row
        End Sub

        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Row As Object
    End Class

    Public MustInherit Class BaseView
        Inherits Component
        Implements ISupportInitialize

        Public Property Name As String = ""
        Public Property Tag As Object

        Private _gridControl As GridControl
        Public Property GridControl() As GridControl
            Get
                Return _gridControl
            End Get
            Set(ByVal value As GridControl)
                _gridControl = value
            End Set
        End Property

        Friend Initializing As Boolean

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            Initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Initializing = False
            OnEndInit()
        End Sub

        Friend Overridable Sub OnEndInit()
        End Sub
    End Class

    Public MustInherit Class ColumnView
        Inherits BaseView

        Private Const InvalidHandle As Integer = GridControl.InvalidRowHandle
        Private Const NewItemHandle As Integer = GridControl.NewItemRowHandle

        Public Sub New()
            _columns = New GridColumnCollection(Me)
        End Sub

        Private ReadOnly _columns As GridColumnCollection
        Public ReadOnly Property Columns() As GridColumnCollection
            Get
                Return _columns
            End Get
        End Property

        Public ReadOnly Property FormatConditions As New StyleFormatConditionCollection

        Public Event FocusedRowChanged(ByVal sender As Object, ByVal e As FocusedRowChangedEventArgs)
        Public Event FocusedColumnChanged(ByVal sender As Object, ByVal e As FocusedColumnChangedEventArgs)
        Public Event CellValueChanged(ByVal sender As Object, ByVal e As CellValueChangedEventArgs)
        Public Event ValidatingEditor(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs)
        Public Event RowUpdated(ByVal sender As Object, ByVal e As RowObjectEventArgs)
        Public Event Click As EventHandler
        Public Event DoubleClick As EventHandler
        Public Event KeyDown As KeyEventHandler

        ' ---- the DataGridView this view drives ----

        Private _grid As GridDataGridView
        Private _suppress As Integer
        Private _building As Boolean
        Private _lastHandle As Integer = InvalidHandle
        Private _lastRow As DataRowView
        Private _lastColumn As GridColumn
        Private _pendingColumn As GridColumn
        Private _modifiedRow As DataRowView
        Private _postValidated As Boolean
        Private _hasOverride As Boolean
        Private _overrideCell As Point
        Private _listManager As CurrencyManager
        Private _overrideValue As Object
        Private _savedRow As DataRowView
        Private _savedIndex As Integer = -1
        Private _savedColumn As GridColumn

        Friend Sub Attach()
            Detach()
            _grid = GridControl.Grid
            AddHandler _grid.CurrentCellChanged, AddressOf Grid_CurrentCellChanged
            AddHandler _grid.CellValueChanged, AddressOf Grid_CellValueChanged
            AddHandler _grid.CellValidating, AddressOf Grid_CellValidating
            AddHandler _grid.CellParsing, AddressOf Grid_CellParsing
            AddHandler _grid.DataError, AddressOf Grid_DataError
            AddHandler _grid.CellFormatting, AddressOf Grid_CellFormatting
            AddHandler _grid.CellClick, AddressOf Grid_CellClick
            AddHandler _grid.Click, AddressOf Grid_Click
            AddHandler _grid.DoubleClick, AddressOf Grid_DoubleClick
            AddHandler _grid.KeyDown, AddressOf Grid_KeyDown
            AddHandler _grid.DataBindingComplete, AddressOf Grid_DataBindingComplete
            AddHandler _grid.CellEndEdit, AddressOf Grid_CellEndEdit
            LayoutChanged()
        End Sub

        Friend Sub Detach()
            If _grid Is Nothing Then Return
            RemoveHandler _grid.CurrentCellChanged, AddressOf Grid_CurrentCellChanged
            RemoveHandler _grid.CellValueChanged, AddressOf Grid_CellValueChanged
            RemoveHandler _grid.CellValidating, AddressOf Grid_CellValidating
            RemoveHandler _grid.CellParsing, AddressOf Grid_CellParsing
            RemoveHandler _grid.DataError, AddressOf Grid_DataError
            RemoveHandler _grid.CellFormatting, AddressOf Grid_CellFormatting
            RemoveHandler _grid.CellClick, AddressOf Grid_CellClick
            RemoveHandler _grid.Click, AddressOf Grid_Click
            RemoveHandler _grid.DoubleClick, AddressOf Grid_DoubleClick
            RemoveHandler _grid.KeyDown, AddressOf Grid_KeyDown
            RemoveHandler _grid.DataBindingComplete, AddressOf Grid_DataBindingComplete
            RemoveHandler _grid.CellEndEdit, AddressOf Grid_CellEndEdit
            If _listManager IsNot Nothing Then RemoveHandler _listManager.ListChanged, AddressOf List_Changed
            _listManager = Nothing
            _grid = Nothing
        End Sub

        Friend Overrides Sub OnEndInit()
            LayoutChanged()
        End Sub

        ''' <summary>Columns or their layout changed: rebuild the grid's columns.</summary>
        Friend Sub LayoutChanged()
            If _grid Is Nothing OrElse _building OrElse Initializing OrElse GridControl Is Nothing OrElse GridControl.Initializing Then Return
            GridControl.Rebuild()
        End Sub

        Private _rebindDepth As Integer

        Friend Sub BeforeRebind()
            If _grid Is Nothing Then Return
            _rebindDepth += 1
            _suppress += 1
            If _rebindDepth > 1 Then Return
            If _grid.IsCurrentCellInEditMode Then
                Try
                    _grid.EndEdit()
                Catch
                    _grid.CancelEdit()
                End Try
            End If
            _savedRow = CurrentRowView()
            _savedIndex = _grid.CurrentCellAddress.Y
            _savedColumn = FocusedColumn
        End Sub

        Friend Sub AfterRebind()
            If _grid Is Nothing OrElse _rebindDepth = 0 Then Return
            _rebindDepth -= 1
            If _rebindDepth > 0 Then
                _suppress -= 1
                Return
            End If
            Try
                Dim index As Integer = -1
                If _savedRow IsNot Nothing Then index = IndexOfRowView(_savedRow)
                If index < 0 AndAlso _savedIndex >= 0 AndAlso _savedIndex < _grid.Rows.Count Then index = _savedIndex
                If index < 0 AndAlso _grid.Rows.Count > 0 Then index = 0
                If index >= 0 Then FocusCell(index, If(_savedColumn, _pendingColumn))
            Catch
            Finally
                _suppress -= 1
                _savedRow = Nothing
            End Try
            CheckFocusChange()
        End Sub

        ''' <summary>Builds the grid's columns from the visible GridColumns.</summary>
        Friend Sub BuildColumns()
            If _grid Is Nothing Then Return
            If _columns.Count = 0 Then FillColumnsFromSource()
            For Each item In _editItems
                RemoveHandler item.PropertiesChanged, AddressOf EditItem_PropertiesChanged
            Next
            _editItems.Clear()
            _grid.Columns.Clear()
            For Each c As GridColumn In Columns
                c.DgvColumn = Nothing
            Next
            Dim added As New List(Of DataGridViewColumn)
            For Each c As GridColumn In OrderedVisibleColumns()
                Dim dc As DataGridViewColumn = Nothing
                If c.ColumnEdit IsNot Nothing Then
                    dc = c.ColumnEdit.CreateGridColumn()
                    If Not _editItems.Contains(c.ColumnEdit) Then
                        _editItems.Add(c.ColumnEdit)
                        AddHandler c.ColumnEdit.PropertiesChanged, AddressOf EditItem_PropertiesChanged
                    End If
                End If
                If dc Is Nothing Then dc = New DataGridViewTextBoxColumn
                dc.DataPropertyName = c.FieldName
                dc.Name = If(c.Name <> "", c.Name, c.FieldName)
                dc.HeaderText = c.HeaderText()
                dc.Tag = c
                c.DgvColumn = dc
                ApplyAppearance(c.AppearanceCell, dc.DefaultCellStyle)
                ApplyAppearance(c.AppearanceHeader, dc.HeaderCell.Style)
                If c.DisplayFormat IsNot Nothing AndAlso c.DisplayFormat.FormatString <> "" Then
                    dc.DefaultCellStyle.Format = NetFormat(c.DisplayFormat.FormatString)
                End If
                added.Add(dc)
            Next
            ApplyViewOptions()
            For Each dc In added
                ApplyColumnState(CType(dc.Tag, GridColumn))
                _grid.Columns.Add(dc)
            Next
            FitRowHeight()
        End Sub

        ''' <summary>Rows as tall as the largest cell font needs (Thai text included): Mono's grid draws no text
        ''' at all in a cell too low for its font.</summary>
        Private Sub FitRowHeight()
            Dim fonts As New List(Of Font) From {_grid.Font}
            If _grid.DefaultCellStyle.Font IsNot Nothing Then fonts.Add(_grid.DefaultCellStyle.Font)
            For Each dc As DataGridViewColumn In _grid.Columns
                If dc.DefaultCellStyle.Font IsNot Nothing Then fonts.Add(dc.DefaultCellStyle.Font)
            Next
            Dim h As Integer = 20
            For Each f In fonts
                h = Math.Max(h, TextRenderer.MeasureText("Ag" & ChrW(&HE17) & ChrW(&HE31) & ChrW(&HE49) & ChrW(&HE07) & ChrW(&HE0E) & ChrW(&HE38), f).Height + 4)
            Next
            If _grid.RowTemplate.Height = h Then Return
            _grid.RowTemplate.Height = h
            For Each r As DataGridViewRow In _grid.Rows
                r.Height = h
            Next
        End Sub

        Private ReadOnly _editItems As New List(Of DevExpress.XtraEditors.Repository.RepositoryItem)

        ''' <summary>A column's repository item changed (say a lookup got its DataSource): update its grid column in place.</summary>
        Private Sub EditItem_PropertiesChanged(ByVal sender As Object, ByVal e As EventArgs)
            If _grid Is Nothing Then Return
            For Each c As GridColumn In Columns
                Dim dc = c.DgvColumn
                If c.ColumnEdit IsNot sender OrElse dc Is Nothing Then Continue For
                Dim fresh = c.ColumnEdit.CreateGridColumn()
                If fresh Is Nothing Then Continue For
                Dim oldCombo = TryCast(dc, DataGridViewComboBoxColumn), newCombo = TryCast(fresh, DataGridViewComboBoxColumn)
                If oldCombo IsNot Nothing AndAlso newCombo IsNot Nothing Then
                    oldCombo.DataSource = Nothing
                    If newCombo.DataSource IsNot Nothing Then
                        oldCombo.ValueMember = newCombo.ValueMember
                        oldCombo.DisplayMember = newCombo.DisplayMember
                        oldCombo.DataSource = newCombo.DataSource
                    Else
                        ' Only here: a bound column's items come from its DataSource, and Mono hands a change
                        ' of them on to the open cell editor, failing there when it has nothing selected.
                        oldCombo.Items.Clear()
                        For Each o As Object In newCombo.Items
                            oldCombo.Items.Add(o)
                        Next
                    End If
                End If
                dc.DefaultCellStyle = fresh.DefaultCellStyle.Clone()
                ApplyAppearance(c.AppearanceCell, dc.DefaultCellStyle)
                If c.DisplayFormat IsNot Nothing AndAlso c.DisplayFormat.FormatString <> "" Then
                    dc.DefaultCellStyle.Format = NetFormat(c.DisplayFormat.FormatString)
                End If
                ApplyColumnState(c)
                fresh.Dispose()
            Next
            FitRowHeight()
            _grid.Invalidate()
        End Sub

        Friend Overridable Function OrderedVisibleColumns() As List(Of GridColumn)
            Dim list As New List(Of GridColumn)
            For Each c As GridColumn In Columns
                If c.Visible Then list.Add(c)
            Next
            Dim pos As New Dictionary(Of GridColumn, Integer)
            For i As Integer = 0 To Columns.Count - 1
                pos(Columns(i)) = i
            Next
            list.Sort(Function(a, b)
                          Dim r = a.SortKey.CompareTo(b.SortKey)
                          If r = 0 Then r = pos(a).CompareTo(pos(b))
                          Return r
                      End Function)
            Return list
        End Function

        Friend Overridable Sub ApplyViewOptions()
        End Sub

        Friend Overridable ReadOnly Property ViewEditable() As Boolean
            Get
                Return True
            End Get
        End Property

        Friend Overridable ReadOnly Property ColumnAutoWidth() As Boolean
            Get
                Return False
            End Get
        End Property

        Friend Overridable ReadOnly Property AllowSort() As Boolean
            Get
                Return True
            End Get
        End Property

        Friend Overridable ReadOnly Property EnterMoveNextColumn() As Boolean
            Get
                Return False
            End Get
        End Property

        Friend Overridable ReadOnly Property MultiSelect() As Boolean
            Get
                Return False
            End Get
        End Property

        Friend Sub ApplyColumnState(ByVal c As GridColumn)
            Dim dc = c.DgvColumn
            If dc Is Nothing Then Return
            dc.ReadOnly = Not ViewEditable OrElse Not c.OptionsColumn.AllowEdit OrElse c.OptionsColumn.ReadOnly OrElse
                          (c.ColumnEdit IsNot Nothing AndAlso c.ColumnEdit.ReadOnly)
            ' Check box columns are never sortable in this stub, whereas DevExpress sorts a
            ' boolean column like any other while sorting is allowed.
            dc.SortMode = If(AllowSort AndAlso Not TypeOf dc Is DataGridViewCheckBoxColumn, DataGridViewColumnSortMode.Automatic, DataGridViewColumnSortMode.NotSortable)
            If ColumnAutoWidth Then
                dc.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                dc.FillWeight = Math.Max(1, c.Width)
            Else
                dc.AutoSizeMode = DataGridViewAutoSizeColumnMode.NotSet
                dc.Width = Math.Max(5, c.Width)
            End If
        End Sub

        Friend Shared Sub ApplyAppearance(ByVal a As DevExpress.Utils.AppearanceObject, ByVal s As DataGridViewCellStyle)
            If a Is Nothing Then Return
            If a.Options.UseFont AndAlso a.Font IsNot Nothing Then s.Font = a.Font
            If a.Options.UseForeColor AndAlso Not a.ForeColor.IsEmpty Then s.ForeColor = a.ForeColor
            If a.Options.UseBackColor AndAlso Not a.BackColor.IsEmpty Then s.BackColor = a.BackColor
            If a.Options.UseTextOptions Then
                Select Case a.TextOptions.HAlignment.ToString()
                    Case "Near" : s.Alignment = DataGridViewContentAlignment.MiddleLeft
                    Case "Center" : s.Alignment = DataGridViewContentAlignment.MiddleCenter
                    Case "Far" : s.Alignment = DataGridViewContentAlignment.MiddleRight
                End Select
            End If
        End Sub

        ''' <summary>"{0:n2}" (DevExpress style) becomes "n2" (.NET cell style).</summary>
        Private Shared Function NetFormat(ByVal f As String) As String
            If f.StartsWith("{0:") AndAlso f.EndsWith("}") Then Return f.Substring(3, f.Length - 4)
            Return f
        End Function

        Private Sub FillColumnsFromSource()
            Dim t = If(GridControl Is Nothing, Nothing, GridControl.SourceTable())
            If t Is Nothing Then Return
            _building = True
            Try
                Dim i As Integer = 0
                For Each dcol As DataColumn In t.Columns
                    Dim c As New GridColumn
                    c.FieldName = dcol.ColumnName
                    c.Caption = dcol.ColumnName
                    c.Name = "col" & dcol.ColumnName
                    c.VisibleIndex = i
                    i += 1
                    _columns.Add(c)
                Next
            Finally
                _building = False
            End Try
        End Sub

        ' ---- rows and handles ----

        Private Function RowViewAt(ByVal index As Integer) As DataRowView
            If _grid Is Nothing OrElse index < 0 OrElse index >= _grid.Rows.Count Then Return Nothing
            Try
                Return TryCast(_grid.Rows(index).DataBoundItem, DataRowView)
            Catch
                Return Nothing
            End Try
        End Function

        Private Function IndexOfRowView(ByVal drv As DataRowView) As Integer
            If _grid Is Nothing OrElse drv Is Nothing Then Return -1
            For i As Integer = _grid.Rows.Count - 1 To 0 Step -1
                Dim r = RowViewAt(i)
                If r Is drv OrElse (r IsNot Nothing AndAlso r.Row Is drv.Row) Then Return i
            Next
            Return -1
        End Function

        Private Function NewRowIndex() As Integer
            If _grid Is Nothing Then Return -1
            For i As Integer = _grid.Rows.Count - 1 To 0 Step -1
                Dim r = RowViewAt(i)
                If r IsNot Nothing AndAlso r.IsNew Then Return i
            Next
            Return -1
        End Function

        Private Function IndexOfHandle(ByVal rowHandle As Integer) As Integer
            If rowHandle = NewItemHandle Then Return NewRowIndex()
            If _grid Is Nothing OrElse rowHandle < 0 OrElse rowHandle >= _grid.Rows.Count Then Return -1
            Return rowHandle
        End Function

        Private Function HandleOfIndex(ByVal index As Integer) As Integer
            If index < 0 Then Return InvalidHandle
            Dim r = RowViewAt(index)
            If r IsNot Nothing AndAlso r.IsNew Then Return NewItemHandle
            Return index
        End Function

        Private Function RowViewOf(ByVal rowHandle As Integer) As DataRowView
            Return RowViewAt(IndexOfHandle(rowHandle))
        End Function

        Private Function CurrentRowView() As DataRowView
            If _grid Is Nothing Then Return Nothing
            Return RowViewAt(_grid.CurrentCellAddress.Y)
        End Function

        Private Function CurrencyManagerOf() As CurrencyManager
            If _grid Is Nothing OrElse _grid.DataSource Is Nothing OrElse _grid.BindingContext Is Nothing Then Return Nothing
            Return TryCast(_grid.BindingContext(_grid.DataSource, _grid.DataMember), CurrencyManager)
        End Function

        ''' <summary>Rebuilds the grid's rows when they no longer match its list (Mono's grid adds a second
        ''' row when a new row is stored in its table).</summary>
        Private Sub ResyncRows()
            Dim cm = CurrencyManagerOf()
            If cm IsNot Nothing AndAlso cm.Count <> _grid.Rows.Count Then cm.Refresh()
        End Sub

        Private Function GridColumnAt(ByVal columnIndex As Integer) As GridColumn
            If _grid Is Nothing OrElse columnIndex < 0 OrElse columnIndex >= _grid.Columns.Count Then Return Nothing
            Return TryCast(_grid.Columns(columnIndex).Tag, GridColumn)
        End Function

        Public ReadOnly Property RowCount() As Integer
            Get
                Return If(_grid Is Nothing, 0, _grid.Rows.Count)
            End Get
        End Property

        Public Property FocusedRowHandle() As Integer
            Get
                If _grid Is Nothing Then Return InvalidHandle
                Return HandleOfIndex(_grid.CurrentCellAddress.Y)
            End Get
            Set(ByVal value As Integer)
                If _grid Is Nothing Then Return
                Dim index = IndexOfHandle(value)
                Try
                    If index < 0 Then
                        _grid.CurrentCell = Nothing
                    Else
                        FocusCell(index, FocusedColumn)
                    End If
                Catch ex As InvalidOperationException
                End Try
                CheckFocusChange()
            End Set
        End Property

        Public Property FocusedColumn() As GridColumn
            Get
                If _grid Is Nothing OrElse _grid.CurrentCell Is Nothing Then Return _pendingColumn
                Return GridColumnAt(_grid.CurrentCellAddress.X)
            End Get
            Set(ByVal value As GridColumn)
                _pendingColumn = value
                If _grid Is Nothing OrElse _grid.CurrentCell Is Nothing Then Return
                If value Is Nothing OrElse value.DgvColumn Is Nothing OrElse value.DgvColumn.DataGridView IsNot _grid Then Return
                Try
                    FocusCell(_grid.CurrentCellAddress.Y, value)
                Catch ex As InvalidOperationException
                End Try
                CheckFocusChange()
            End Set
        End Property

        ''' <summary>Makes the cell of row index / column current (the first focusable column when none).</summary>
        Private Sub FocusCell(ByVal index As Integer, ByVal column As GridColumn)
            If index < 0 OrElse index >= _grid.Rows.Count Then Return
            Dim ci As Integer = -1
            If column IsNot Nothing AndAlso column.DgvColumn IsNot Nothing AndAlso column.DgvColumn.DataGridView Is _grid Then ci = column.DgvColumn.Index
            If ci < 0 AndAlso _grid.CurrentCellAddress.X >= 0 Then ci = _grid.CurrentCellAddress.X
            If ci < 0 Then ci = FirstFocusableColumn()
            If ci < 0 Then Return
            _grid.CurrentCell = _grid.Rows(index).Cells(ci)
        End Sub

        Private Function DisplayOrder() As List(Of DataGridViewColumn)
            Dim list As New List(Of DataGridViewColumn)
            For Each dc As DataGridViewColumn In _grid.Columns
                If dc.Visible Then list.Add(dc)
            Next
            list.Sort(Function(a, b) a.DisplayIndex.CompareTo(b.DisplayIndex))
            Return list
        End Function

        Private Function Focusable(ByVal dc As DataGridViewColumn) As Boolean
            Dim c = TryCast(dc.Tag, GridColumn)
            Return c Is Nothing OrElse c.OptionsColumn.AllowFocus
        End Function

        Private Function FirstFocusableColumn() As Integer
            For Each dc In DisplayOrder()
                If Focusable(dc) Then Return dc.Index
            Next
            Dim all = DisplayOrder()
            Return If(all.Count > 0, all(0).Index, -1)
        End Function

        ''' <summary>Moves to the next (or previous) focusable cell, going on to the next row at the end.</summary>
        Private Sub MoveFocus(ByVal forward As Boolean)
            Dim cols = DisplayOrder().FindAll(AddressOf Focusable)
            If cols.Count = 0 OrElse _grid.Rows.Count = 0 Then Return
            Dim row = Math.Max(0, _grid.CurrentCellAddress.Y)
            Dim pos = cols.FindIndex(Function(dc) dc.Index = _grid.CurrentCellAddress.X)
            If forward Then
                pos += 1
                If pos >= cols.Count Then
                    If row + 1 >= _grid.Rows.Count Then Return
                    row += 1 : pos = 0
                End If
            Else
                pos -= 1
                If pos < 0 Then
                    If row = 0 Then Return
                    row -= 1 : pos = cols.Count - 1
                End If
            End If
            Try
                _grid.CurrentCell = _grid.Rows(row).Cells(cols(pos).Index)
            Catch ex As InvalidOperationException
            End Try
            CheckFocusChange()
        End Sub

        ''' <summary>Raises FocusedRowChanged / FocusedColumnChanged when the grid's current cell moved.</summary>
        Private Sub CheckFocusChange()
            If _grid Is Nothing OrElse _suppress > 0 Then Return
            Dim drv = CurrentRowView()
            Dim sameRow = drv IsNot Nothing AndAlso drv Is _lastRow
            If _lastRow IsNot Nothing AndAlso Not sameRow Then
                ' normally stored already (BeforeCellChange); a row left some other way is stored now
                Dim leaving = _lastRow
                _lastRow = drv
                CommitRow(leaving, _lastHandle, False)
                drv = CurrentRowView()
            End If
            Dim h = FocusedRowHandle
            _lastRow = drv
            If (h <> _lastHandle AndAlso Not (sameRow AndAlso _lastHandle = NewItemHandle)) OrElse (Not sameRow AndAlso drv IsNot Nothing) Then
                Dim prev = _lastHandle
                _lastHandle = h
                RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs(prev, h))
            ElseIf sameRow Then
                _lastHandle = h
            End If
            Dim col = If(_grid.CurrentCell Is Nothing, Nothing, GridColumnAt(_grid.CurrentCellAddress.X))
            If col IsNot Nothing AndAlso col IsNot _lastColumn Then
                Dim prevCol = _lastColumn
                _lastColumn = col
                _pendingColumn = col
                RaiseEvent FocusedColumnChanged(Me, New FocusedColumnChangedEventArgs(prevCol, col))
            End If
        End Sub

        ''' <summary>Called by the grid before its current cell moves to another row or column: posts an
        ''' open editor and stores the row being left. False keeps the current cell.</summary>
        Friend Function BeforeCellChange(ByVal rowIndex As Integer) As Boolean
            If _grid Is Nothing OrElse _suppress > 0 Then Return True
            If _grid.IsCurrentCellInEditMode AndAlso Not PostEditor() Then Return False
            Dim current = CurrentRowView()
            If current IsNot Nothing AndAlso rowIndex <> _grid.CurrentCellAddress.Y Then
                Return CommitRow(current, FocusedRowHandle, True)
            End If
            Return True
        End Function

        ''' <summary>Ends the edit of a row (a new row is added to its table) and raises RowUpdated. When the
        ''' table refuses the row, asks whether to correct it: False when the user chose to.</summary>
        Private Function CommitRow(ByVal drv As DataRowView, ByVal rowHandle As Integer, ByVal mayStay As Boolean) As Boolean
            If drv Is Nothing Then Return True
            Dim isNew As Boolean, isEdit As Boolean
            Try
                isNew = drv.IsNew
                isEdit = drv.IsEdit
            Catch
                Return True
            End Try
            If Not isNew AndAlso Not isEdit AndAlso drv IsNot _modifiedRow Then Return True
            _suppress += 1
            Try
                If isNew OrElse isEdit Then drv.EndEdit()
            Catch ex As Exception
                Dim answer = MessageBox.Show(ex.Message & Environment.NewLine & Environment.NewLine & "Do you want to correct the value?",
                                             "Error", If(mayStay, MessageBoxButtons.YesNo, MessageBoxButtons.OK), MessageBoxIcon.Error)
                If mayStay AndAlso answer = DialogResult.Yes Then Return False
                Try
                    drv.CancelEdit()
                Catch
                End Try
                _modifiedRow = Nothing
                ResyncRows()
                Return True
            Finally
                _suppress -= 1
            End Try
            _modifiedRow = Nothing
            _suppress += 1
            Try
                ResyncRows()
            Finally
                _suppress -= 1
            End Try
            Dim index = IndexOfRowView(drv)
            RaiseEvent RowUpdated(Me, New RowObjectEventArgs(If(index >= 0, index, rowHandle), drv))
            Return True
        End Function

        ' ---- cell values ----

        Public Function GetRowCellValue(ByVal rowHandle As Integer, ByVal fieldName As String) As Object
            Dim drv = RowViewOf(rowHandle)
            If drv Is Nothing OrElse fieldName Is Nothing Then Return Nothing
            Dim row = drv.Row
            If Not row.Table.Columns.Contains(fieldName) Then Return Nothing
            If row.RowState = DataRowState.Deleted Then Return row(fieldName, DataRowVersion.Original)
            Return row(fieldName)
        End Function

        Public Function GetRowCellValue(ByVal rowHandle As Integer, ByVal column As GridColumn) As Object
            If column Is Nothing Then Return Nothing
            Return GetRowCellValue(rowHandle, column.FieldName)
        End Function

        Public Function GetFocusedRowCellValue(ByVal fieldName As String) As Object
            Return GetRowCellValue(FocusedRowHandle, fieldName)
        End Function

        Public Function GetFocusedRowCellValue(ByVal column As GridColumn) As Object
            Return GetRowCellValue(FocusedRowHandle, column)
        End Function

        Public Sub SetRowCellValue(ByVal rowHandle As Integer, ByVal fieldName As String, ByVal value As Object)
            Dim drv = RowViewOf(rowHandle)
            If drv Is Nothing OrElse fieldName Is Nothing Then Return
            If Not drv.Row.Table.Columns.Contains(fieldName) Then Return
            Dim column = Columns(fieldName)
            Dim index = IndexOfRowView(drv)
            If column IsNot Nothing AndAlso column.DgvColumn IsNot Nothing AndAlso _grid.IsCurrentCellInEditMode AndAlso
               _grid.CurrentCellAddress.Y = index AndAlso _grid.CurrentCellAddress.X = column.DgvColumn.Index Then
                _grid.CancelEdit()
                _grid.EndEdit()
            End If
            drv.Row(fieldName) = If(value Is Nothing, DBNull.Value, value)
            If index >= 0 Then _grid.InvalidateRow(index)
            If column IsNot Nothing Then
                If index = _grid.CurrentCellAddress.Y Then _modifiedRow = drv
                RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(HandleOfIndex(index), column, drv.Row(fieldName)))
                _grid.Invalidate()
            End If
        End Sub

        Public Sub SetRowCellValue(ByVal rowHandle As Integer, ByVal column As GridColumn, ByVal value As Object)
            If column Is Nothing Then Return
            SetRowCellValue(rowHandle, column.FieldName, value)
        End Sub

        Public Sub SetFocusedRowCellValue(ByVal fieldName As String, ByVal value As Object)
            SetRowCellValue(FocusedRowHandle, fieldName, value)
        End Sub

        Public Sub SetFocusedRowCellValue(ByVal column As GridColumn, ByVal value As Object)
            SetRowCellValue(FocusedRowHandle, column, value)
        End Sub

        Public Function GetDataRow(ByVal rowHandle As Integer) As DataRow
            Dim drv = RowViewOf(rowHandle)
            Return If(drv Is Nothing, Nothing, drv.Row)
        End Function

        Public Function GetFocusedDataRow() As DataRow
            Return GetDataRow(FocusedRowHandle)
        End Function

        ''' <summary>The row's index in its DataTable's Rows (-1 for a new row not yet in the table).</summary>
        Public Function GetDataSourceRowIndex(ByVal rowHandle As Integer) As Integer
            Dim drv = RowViewOf(rowHandle)
            If drv Is Nothing Then Return -1
            Return drv.Row.Table.Rows.IndexOf(drv.Row)
        End Function

        ''' <summary>The handle of the row at dataSourceIndex in the DataTable's Rows.</summary>
        Public Function GetRowHandle(ByVal dataSourceIndex As Integer) As Integer
            Dim t = If(GridControl Is Nothing, Nothing, GridControl.SourceTable())
            If t Is Nothing OrElse dataSourceIndex < 0 OrElse dataSourceIndex >= t.Rows.Count Then Return InvalidHandle
            Dim row = t.Rows(dataSourceIndex)
            For i As Integer = 0 To RowCount - 1
                Dim r = RowViewAt(i)
                If r IsNot Nothing AndAlso r.Row Is row Then Return HandleOfIndex(i)
            Next
            Return InvalidHandle
        End Function

        Public Function LocateByValue(ByVal startRowHandle As Integer, ByVal column As GridColumn, ByVal value As Object) As Integer
            If column Is Nothing Then Return InvalidHandle
            Dim wanted As String = If(value Is Nothing OrElse TypeOf value Is DBNull, "", value.ToString())
            For i As Integer = Math.Max(0, startRowHandle) To RowCount - 1
                Dim v = GetRowCellValue(HandleOfIndex(i), column)
                If If(v Is Nothing OrElse TypeOf v Is DBNull, "", v.ToString()) = wanted Then Return HandleOfIndex(i)
            Next
            Return InvalidHandle
        End Function

        Public Function GetSelectedRows() As Integer()
            Dim result As New List(Of Integer)
            If _grid IsNot Nothing Then
                If MultiSelect Then
                    For Each r As DataGridViewRow In _grid.SelectedRows
                        result.Add(r.Index)
                    Next
                    result.Sort()
                    result = result.ConvertAll(Function(i) HandleOfIndex(i))
                End If
                If result.Count = 0 AndAlso FocusedRowHandle <> InvalidHandle Then result.Add(FocusedRowHandle)
            End If
            Return result.ToArray()
        End Function

        Public ReadOnly Property SelectedRowsCount() As Integer
            Get
                Return GetSelectedRows().Length
            End Get
        End Property

        ' ---- editing ----

        ''' <summary>Posts the value of the open cell editor (ValidatingEditor first) and closes it.</summary>
        Public Sub CloseEditor()
            PostEditor()
        End Sub

        ''' <summary>Validates and posts the open editor. False (editor left open) when the value was refused.</summary>
        Friend Function PostEditor(Optional ByVal leaving As Boolean = False) As Boolean
            If _grid Is Nothing OrElse Not _grid.IsCurrentCellInEditMode Then Return True
            Dim cell = _grid.CurrentCell
            If EditorModified(cell) AndAlso Not Validate(cell) Then Return False
            _postValidated = True
            Try
                ' (Mono's grid takes the focus back at the end of an edit unless it is told the focus is leaving.)
                Return _grid.EndEdit(If(leaving, DataGridViewDataErrorContexts.LeaveControl, DataGridViewDataErrorContexts.Commit))
            Catch ex As Exception
                cell.ErrorText = ex.Message
                Return False
            Finally
                _postValidated = False
            End Try
        End Function

        Private Shared Function EditorModified(ByVal cell As DataGridViewCell) As Boolean
            Dim edited, original As Object
            Try
                edited = cell.EditedFormattedValue
                original = cell.FormattedValue
            Catch
                Return True
            End Try
            Return Not String.Equals(If(edited Is Nothing, "", edited.ToString()), If(original Is Nothing, "", original.ToString()))
        End Function

        ''' <summary>Raises ValidatingEditor for the edited value; keeps a replacement value the handler set.</summary>
        Private Function Validate(ByVal cell As DataGridViewCell) As Boolean
            Dim value As Object
            Try
                value = cell.ParseFormattedValue(cell.EditedFormattedValue, cell.InheritedStyle, Nothing, Nothing)
            Catch ex As Exception
                cell.ErrorText = ex.Message
                Return False
            End Try
            If value Is Nothing Then value = DBNull.Value
            Dim e As New DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs(value)
            RaiseEvent ValidatingEditor(Me, e)
            If Not e.Valid Then
                cell.ErrorText = If(String.IsNullOrEmpty(e.ErrorText), "Invalid Value", e.ErrorText)
                Return False
            End If
            cell.ErrorText = ""
            _hasOverride = Not Object.Equals(e.Value, value)
            _overrideValue = e.Value
            _overrideCell = New Point(cell.ColumnIndex, cell.RowIndex)
            Return True
        End Function

        ''' <summary>Stores the focused row in its table when the grid loses the focus.</summary>
        Friend Sub StoreFocusedRow()
            If _grid Is Nothing OrElse _suppress > 0 Then Return
            CommitRow(CurrentRowView(), FocusedRowHandle, False)
            CheckFocusChange()
        End Sub

        ''' <summary>Posts the open editor and stores the focused row in its table.</summary>
        Public Function UpdateCurrentRow() As Boolean
            If Not PostEditor() Then Return False
            Return CommitRow(CurrentRowView(), FocusedRowHandle, True)
        End Function

        Public Sub RefreshData()
            If _grid Is Nothing Then Return
            _grid.Invalidate()
            CheckFocusChange()
        End Sub

        ''' <summary>Adds a new row (GridControl.NewItemRowHandle until it is stored) and focuses it.</summary>
        Public Sub AddNewRow()
            If _grid Is Nothing Then Return
            If Not PostEditor() Then Return
            Dim cm = CurrencyManagerOf()
            If cm Is Nothing Then Return
            Dim current = CurrentRowView()
            If current IsNot Nothing AndAlso Not CommitRow(current, FocusedRowHandle, True) Then Return
            Dim column = FocusedColumn
            _suppress += 1
            Try
                cm.AddNew()
                Dim index = NewRowIndex()
                If index >= 0 Then FocusCell(index, column)
            Finally
                _suppress -= 1
            End Try
            CheckFocusChange()
        End Sub

        Public Sub DeleteRow(ByVal rowHandle As Integer)
            Dim drv = RowViewOf(rowHandle)
            If drv Is Nothing Then Return
            If _grid.IsCurrentCellInEditMode Then _grid.CancelEdit() : _grid.EndEdit()
            Dim index = IndexOfRowView(drv)
            Dim wasFocused = index = _grid.CurrentCellAddress.Y
            Dim column = FocusedColumn
            _suppress += 1
            Try
                If drv.IsEdit OrElse drv.IsNew Then drv.CancelEdit()
                If Not drv.IsNew AndAlso drv.Row.RowState <> DataRowState.Detached Then drv.Delete()
                If _lastRow Is drv Then _lastRow = Nothing
                If _modifiedRow Is drv Then _modifiedRow = Nothing
                ResyncRows()
                ' the row that takes the deleted row's place gets the focus
                If wasFocused AndAlso _grid.Rows.Count > 0 Then FocusCell(Math.Min(index, _grid.Rows.Count - 1), column)
            Finally
                _suppress -= 1
            End Try
            CheckFocusChange()
        End Sub

        ''' <summary>Builds visible columns for every field of the data source.</summary>
        Public Sub PopulateColumns()
            Dim t = If(GridControl Is Nothing, Nothing, GridControl.SourceTable())
            _suppress += 1
            Try
                _building = True
                Columns.Clear()
                If t IsNot Nothing Then
                    Dim i As Integer = 0
                    For Each dcol As DataColumn In t.Columns
                        Dim c As New GridColumn
                        c.FieldName = dcol.ColumnName
                        c.Caption = dcol.ColumnName
                        c.Name = "col" & dcol.ColumnName
                        c.VisibleIndex = i
                        i += 1
                        Columns.Add(c)
                    Next
                End If
            Finally
                _building = False
                _suppress -= 1
            End Try
            LayoutChanged()
        End Sub

        Friend Sub DoNavigatorAction(ByVal type As DevExpress.XtraEditors.NavigatorButtonType)
            If _grid Is Nothing Then Return
            Dim index = _grid.CurrentCellAddress.Y
            Dim page = Math.Max(1, _grid.DisplayedRowCount(False))
            Select Case type
                Case DevExpress.XtraEditors.NavigatorButtonType.First : MoveToIndex(0)
                Case DevExpress.XtraEditors.NavigatorButtonType.Last : MoveToIndex(RowCount - 1)
                Case DevExpress.XtraEditors.NavigatorButtonType.Prev : MoveToIndex(index - 1)
                Case DevExpress.XtraEditors.NavigatorButtonType.Next : MoveToIndex(index + 1)
                Case DevExpress.XtraEditors.NavigatorButtonType.PrevPage : MoveToIndex(Math.Max(0, index - page))
                Case DevExpress.XtraEditors.NavigatorButtonType.NextPage : MoveToIndex(Math.Min(RowCount - 1, index + page))
                Case DevExpress.XtraEditors.NavigatorButtonType.Append : AddNewRow()
                Case DevExpress.XtraEditors.NavigatorButtonType.Remove
                    If FocusedRowHandle <> InvalidHandle Then DeleteRow(FocusedRowHandle)
                Case DevExpress.XtraEditors.NavigatorButtonType.Edit
                    _grid.Focus()
                    _grid.BeginEdit(True)
                Case DevExpress.XtraEditors.NavigatorButtonType.EndEdit : UpdateCurrentRow()
                Case DevExpress.XtraEditors.NavigatorButtonType.CancelEdit
                    _grid.CancelEdit()
                    _grid.EndEdit()
                    Dim drv = CurrentRowView()
                    If drv IsNot Nothing AndAlso (drv.IsNew OrElse drv.IsEdit) Then
                        _suppress += 1
                        Try
                            drv.CancelEdit()
                        Finally
                            _suppress -= 1
                        End Try
                        _modifiedRow = Nothing
                        ResyncRows()
                        CheckFocusChange()
                    End If
            End Select
        End Sub

        Private Sub MoveToIndex(ByVal index As Integer)
            If index < 0 OrElse index >= RowCount Then Return
            FocusedRowHandle = HandleOfIndex(index)
        End Sub

        ''' <summary>Enter and Tab as the grid handles them. True when the key was consumed.</summary>
        Friend Function HandleGridKey(ByVal keyData As Keys) As Boolean
            Select Case keyData
                Case Keys.Enter
                    Dim wasEditing = _grid.IsCurrentCellInEditMode
                    If wasEditing AndAlso Not PostEditor() Then Return True
                    Dim ke As New KeyEventArgs(Keys.Enter)
                    RaiseEvent KeyDown(Me, ke)
                    If ke.Handled Then Return True
                    If EnterMoveNextColumn Then
                        MoveFocus(True)
                    ElseIf Not wasEditing AndAlso _grid.CurrentCell IsNot Nothing Then
                        _grid.BeginEdit(True)
                    End If
                    Return True
                Case Keys.Tab, Keys.Shift Or Keys.Tab
                    If _grid.IsCurrentCellInEditMode AndAlso Not PostEditor() Then Return True
                    MoveFocus(keyData = Keys.Tab)
                    Return True
            End Select
            Return False
        End Function

        ' ---- DataGridView events ----

        Private Sub Grid_CurrentCellChanged(ByVal sender As Object, ByVal e As EventArgs)
            CheckFocusChange()
        End Sub

        ''' <summary>After the grid took a change of its list: focus the first row of a grid that just got rows.</summary>
        Private Sub List_Changed(ByVal sender As Object, ByVal e As ListChangedEventArgs)
            If _suppress > 0 OrElse _grid Is Nothing Then Return
            _suppress += 1
            Try
                ResyncRows()
            Finally
                _suppress -= 1
            End Try
            If _grid.CurrentCell Is Nothing AndAlso _grid.Rows.Count > 0 Then
                Try
                    FocusCell(0, _pendingColumn)
                Catch
                End Try
            End If
            CheckFocusChange()
        End Sub

        Private Sub Grid_DataBindingComplete(ByVal sender As Object, ByVal e As DataGridViewBindingCompleteEventArgs)
            If _listManager IsNot Nothing Then RemoveHandler _listManager.ListChanged, AddressOf List_Changed
            _listManager = CurrencyManagerOf()
            If _listManager IsNot Nothing Then AddHandler _listManager.ListChanged, AddressOf List_Changed
            List_Changed(sender, Nothing)
        End Sub

        Private Sub Grid_CellValidating(ByVal sender As Object, ByVal e As DataGridViewCellValidatingEventArgs)
            If _suppress > 0 OrElse _postValidated OrElse Not _grid.IsCurrentCellInEditMode Then Return
            Dim cell = _grid.CurrentCell
            If EditorModified(cell) AndAlso Not Validate(cell) Then e.Cancel = True
        End Sub

        Private Sub Grid_CellParsing(ByVal sender As Object, ByVal e As DataGridViewCellParsingEventArgs)
            If Not _hasOverride OrElse _overrideCell <> New Point(e.ColumnIndex, e.RowIndex) Then Return
            e.Value = If(_overrideValue Is Nothing, DBNull.Value, _overrideValue)
            e.ParsingApplied = True
        End Sub

        Private Sub Grid_CellEndEdit(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
            Dim column = GridColumnAt(e.ColumnIndex)
            If column IsNot Nothing AndAlso column.ColumnEdit IsNot Nothing Then column.ColumnEdit.RaiseLeave(column.ColumnEdit, EventArgs.Empty)
        End Sub

        Private Sub Grid_DataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs)
            e.ThrowException = False
            If (e.Context And DataGridViewDataErrorContexts.Commit) = 0 Then Return
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 AndAlso e.Exception IsNot Nothing Then
                _grid.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = e.Exception.Message
            End If
            e.Cancel = True
        End Sub

        Private Sub Grid_CellValueChanged(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
            If _suppress > 0 OrElse e.RowIndex < 0 Then Return
            Dim column = GridColumnAt(e.ColumnIndex)
            If column Is Nothing Then Return
            Dim h = HandleOfIndex(e.RowIndex)
            If _hasOverride AndAlso _overrideCell = New Point(e.ColumnIndex, e.RowIndex) Then
                ' the value ValidatingEditor put in place of the typed one
                Dim drv = RowViewAt(e.RowIndex)
                If drv IsNot Nothing AndAlso drv.Row.Table.Columns.Contains(column.FieldName) Then
                    drv.Row(column.FieldName) = If(_overrideValue Is Nothing, DBNull.Value, _overrideValue)
                End If
            End If
            _hasOverride = False
            _grid.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = ""
            _modifiedRow = RowViewAt(e.RowIndex)
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(h, column, GetRowCellValue(h, column)))
            _grid.Invalidate()
        End Sub

        Private Sub Grid_CellFormatting(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs)
            If FormatConditions.Count = 0 OrElse e.RowIndex < 0 Then Return
            Dim drv = RowViewAt(e.RowIndex)
            If drv Is Nothing Then Return
            For Each fc As StyleFormatCondition In FormatConditions
                If fc.Column Is Nothing OrElse Not drv.Row.Table.Columns.Contains(fc.Column.FieldName) Then Continue For
                If Not fc.ApplyToRow AndAlso GridColumnAt(e.ColumnIndex) IsNot fc.Column Then Continue For
                If fc.Matches(drv.Row(fc.Column.FieldName)) Then ApplyAppearance(fc.Appearance, e.CellStyle)
            Next
        End Sub

        Private Sub Grid_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            Dim cell = _grid.CurrentCell
            If cell Is Nothing OrElse cell.RowIndex <> e.RowIndex OrElse cell.ColumnIndex <> e.ColumnIndex Then Return
            If cell.ReadOnly OrElse TypeOf cell Is DataGridViewCheckBoxCell OrElse _grid.IsCurrentCellInEditMode Then Return
            _grid.BeginEdit(False)
        End Sub

        Private Sub Grid_Click(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent Click(Me, e)
            GridControl.RaiseGridClick(e)
        End Sub

        Private Sub Grid_DoubleClick(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent DoubleClick(Me, e)
            GridControl.RaiseGridDoubleClick(e)
        End Sub

        Private Sub Grid_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
            If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Tab Then Return
            RaiseEvent KeyDown(Me, e)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    Public Class GridViewAppearances
        Public ReadOnly Property HeaderPanel As New DevExpress.Utils.AppearanceObject
    End Class

    Public Class GridOptionsView
        Friend Owner As GridView
        Private _showIndicator As Boolean = True
        Public Property ShowIndicator() As Boolean
            Get
                Return _showIndicator
            End Get
            Set(ByVal value As Boolean)
                _showIndicator = value
                If Owner IsNot Nothing Then Owner.LayoutChanged()
            End Set
        End Property
        Private _columnAutoWidth As Boolean = True
        Public Property ColumnAutoWidth() As Boolean
            Get
                Return _columnAutoWidth
            End Get
            Set(ByVal value As Boolean)
                _columnAutoWidth = value
                If Owner IsNot Nothing Then Owner.LayoutChanged()
            End Set
        End Property
        ''' <summary>
        ''' This is stored and never read, because this stub draws no group panel, while DevExpress
        ''' shows the group panel above the column headers whenever this is true, as it is by
        ''' default.
        ''' </summary>
        Public Property ShowGroupPanel As Boolean = True
        ''' <summary>
        ''' This is stored and never read, since this stub has no master-detail rows, whereas
        ''' DevExpress shows expand buttons for detail views while this is true.
        ''' </summary>
        Public Property ShowDetailButtons As Boolean = True
        ''' <summary>
        ''' This is stored and never read, so no footer is drawn in this stub, unlike DevExpress,
        ''' which shows the view footer with its column summaries when this is true.
        ''' </summary>
        Public Property ShowFooter As Boolean
        Public Property ShowPreviewLines As Boolean = True
    End Class

    Public Class GridOptionsBehavior
        Friend Owner As GridView
        Private _editable As Boolean = True
        Public Property Editable() As Boolean
            Get
                Return _editable
            End Get
            Set(ByVal value As Boolean)
                _editable = value
                If Owner IsNot Nothing Then Owner.LayoutChanged()
            End Set
        End Property
        ''' <summary>
        ''' This is stored and never read, because this stub never groups rows, while DevExpress
        ''' expands every group row when this is true.
        ''' </summary>
        Public Property AutoExpandAllGroups As Boolean
    End Class

    Public Class GridOptionsCustomization
        Friend Owner As GridView
        ''' <summary>
        ''' This and AllowColumnResizing are read only in ApplyViewOptions when the columns are
        ''' rebuilt, and they have no Owner hook. A change therefore takes effect at the next
        ''' rebuild in this stub, whereas DevExpress applies it at once.
        ''' </summary>
        Public Property AllowColumnMoving As Boolean = True
        Public Property AllowColumnResizing As Boolean = True
        ''' <summary>
        ''' This is stored and never read, so the headers carry no filter buttons in this stub,
        ''' unlike DevExpress, which shows them while this is true.
        ''' </summary>
        Public Property AllowFilter As Boolean = True
        ''' <summary>
        ''' This is stored and never read, because this stub has no grouping, whereas DevExpress
        ''' lets the user group by a column while this is true.
        ''' </summary>
        Public Property AllowGroup As Boolean = True
        Private _allowSort As Boolean = True
        Public Property AllowSort() As Boolean
            Get
                Return _allowSort
            End Get
            Set(ByVal value As Boolean)
                _allowSort = value
                If Owner IsNot Nothing Then Owner.LayoutChanged()
            End Set
        End Property
    End Class

    Public Class GridOptionsNavigation
        ''' <summary>
        ''' This is stored and never read, whereas DevExpress moves the focus to a row added to its
        ''' data source while this is true.
        ''' </summary>
        Public Property AutoFocusNewRow As Boolean
        Public Property EnterMoveNextColumn As Boolean
    End Class

    Public Class GridOptionsSelection
        Friend Owner As GridView
        ''' <summary>
        ''' This is stored and never read, so the grid's own current-cell drawing applies either
        ''' way, while DevExpress paints the focused cell with its own appearance only when this is
        ''' true.
        ''' </summary>
        Public Property EnableAppearanceFocusedCell As Boolean = True
        Private _multiSelect As Boolean
        Public Property MultiSelect() As Boolean
            Get
                Return _multiSelect
            End Get
            Set(ByVal value As Boolean)
                _multiSelect = value
                If Owner IsNot Nothing Then Owner.LayoutChanged()
            End Set
        End Property
    End Class

    Public Class GridView
        Inherits DevExpress.XtraGrid.Views.Base.ColumnView

        Public Sub New()
            OptionsView.Owner = Me
            OptionsBehavior.Owner = Me
            OptionsCustomization.Owner = Me
            OptionsSelection.Owner = Me
        End Sub

        Public ReadOnly Property Appearance As New GridViewAppearances
        Public ReadOnly Property OptionsView As New GridOptionsView
        Public ReadOnly Property OptionsBehavior As New GridOptionsBehavior
        Public ReadOnly Property OptionsCustomization As New GridOptionsCustomization
        Public ReadOnly Property OptionsNavigation As New GridOptionsNavigation
        Public ReadOnly Property OptionsSelection As New GridOptionsSelection

        Friend Overrides ReadOnly Property ViewEditable() As Boolean
            Get
                Return OptionsBehavior.Editable
            End Get
        End Property

        Friend Overrides ReadOnly Property ColumnAutoWidth() As Boolean
            Get
                Return OptionsView.ColumnAutoWidth
            End Get
        End Property

        Friend Overrides ReadOnly Property AllowSort() As Boolean
            Get
                Return OptionsCustomization.AllowSort
            End Get
        End Property

        Friend Overrides ReadOnly Property EnterMoveNextColumn() As Boolean
            Get
                Return OptionsNavigation.EnterMoveNextColumn
            End Get
        End Property

        Friend Overrides ReadOnly Property MultiSelect() As Boolean
            Get
                Return OptionsSelection.MultiSelect
            End Get
        End Property

        Friend Overrides Sub ApplyViewOptions()
            Dim g = If(GridControl Is Nothing, Nothing, GridControl.Grid)
            If g Is Nothing Then Return
            g.RowHeadersVisible = OptionsView.ShowIndicator
            g.RowHeadersWidth = 25
            g.AutoSizeColumnsMode = If(OptionsView.ColumnAutoWidth, DataGridViewAutoSizeColumnsMode.Fill, DataGridViewAutoSizeColumnsMode.None)
            g.MultiSelect = OptionsSelection.MultiSelect
            g.AllowUserToResizeColumns = OptionsCustomization.AllowColumnResizing
            g.AllowUserToOrderColumns = OptionsCustomization.AllowColumnMoving
            ApplyAppearance(Appearance.HeaderPanel, g.ColumnHeadersDefaultCellStyle)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.BandedGrid

    Public Class BandedGridColumn
        Inherits GridColumn
    End Class

    Public Class GridBandColumnCollection
        Inherits List(Of BandedGridColumn)
    End Class

    Public Class GridBand
        Inherits Component

        Public Property Name As String = ""
        Public Property Caption As String = ""
        Public Property Width As Integer = 75
        Public ReadOnly Property AppearanceHeader As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property Columns As New GridBandColumnCollection
    End Class

    Public Class GridBandCollection
        Inherits List(Of GridBand)
    End Class

    ''' <summary>A grid view whose columns come band by band (the band headers themselves are not drawn).</summary>
    Public Class BandedGridView
        Inherits DevExpress.XtraGrid.Views.Grid.GridView

        Public ReadOnly Property Bands As New GridBandCollection

        Friend Overrides Function OrderedVisibleColumns() As List(Of GridColumn)
            If Bands.Count = 0 Then Return MyBase.OrderedVisibleColumns()
            Dim list As New List(Of GridColumn)
            For Each b As GridBand In Bands
                For Each c As BandedGridColumn In b.Columns
                    If c.Visible AndAlso Columns.Contains(c) Then list.Add(c)
                Next
            Next
            Return list
        End Function
    End Class

End Namespace
