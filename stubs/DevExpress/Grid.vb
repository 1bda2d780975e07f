' Stand-in for DevExpress XtraGrid (GridControl, StyleFormatCondition): a plain Windows Forms replacement
' written for this program. The grid is a DataGridView bound to DataSource/DataMember and laid out by
' the MainView's columns (see GridView.vb).
Imports System.ComponentModel

Namespace DevExpress.XtraGrid

    ''' <summary>
    ''' Only None, Equal and NotEqual exist here. The DevExpress enum also has Between, Greater,
    ''' Less, Expression and more, and its StyleFormatCondition also carries Value2 for range
    ''' conditions.
    ''' </summary>
    Public Enum FormatConditionEnum
        None
        Equal
        NotEqual
    End Enum

    ''' <summary>A row/cell colour rule. Equal conditions are applied when cells are painted.</summary>
    Public Class StyleFormatCondition
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject
        Public Property ApplyToRow As Boolean
        Public Property Column As DevExpress.XtraGrid.Columns.GridColumn
        Public Property Condition As FormatConditionEnum
        Public Property Value1 As Object

        Friend Function Matches(ByVal cellValue As Object) As Boolean
            Dim a As String = If(cellValue Is Nothing OrElse TypeOf cellValue Is DBNull, "", cellValue.ToString())
            Dim b As String = If(Value1 Is Nothing OrElse TypeOf Value1 Is DBNull, "", Value1.ToString())
            Select Case Condition
                Case FormatConditionEnum.Equal
                    Return a = b
                Case FormatConditionEnum.NotEqual
                    Return a <> b
            End Select
            Return False
        End Function
    End Class

    Public Class StyleFormatConditionCollection
        Inherits List(Of StyleFormatCondition)
    End Class

    Public Class ViewRepositoryCollection
        Inherits List(Of DevExpress.XtraGrid.Views.Base.BaseView)
    End Class

    Public Class GridControl
        Inherits Panel
        Implements ISupportInitialize

        ''' <summary>
        ''' These values differ from DevExpress, where InvalidRowHandle is Int32.MinValue and
        ''' NewItemRowHandle is the next value up.
        ''' </summary>
        Public Const InvalidRowHandle As Integer = -999999
        Public Const NewItemRowHandle As Integer = -999998

        Friend ReadOnly Grid As GridDataGridView
        Private ReadOnly _navigator As GridControlNavigator
        Private _initializing As Boolean

        Public Sub New()
            Grid = New GridDataGridView(Me)
            Grid.Dock = DockStyle.Fill
            Grid.BorderStyle = BorderStyle.None
            _navigator = New GridControlNavigator(Me)
            _navigator.Visible = False
            Me.Controls.Add(Grid)
            Me.Controls.Add(_navigator)
            Me.Size = New Size(400, 200)
            Me.BorderStyle = BorderStyle.FixedSingle
        End Sub

        Public Event ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs)

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property EmbeddedNavigator() As GridControlNavigator
            Get
                Return _navigator
            End Get
        End Property

        Public Property UseEmbeddedNavigator() As Boolean
            Get
                Return _useNavigator
            End Get
            Set(ByVal value As Boolean)
                _useNavigator = value
                _navigator.Visible = value
            End Set
        End Property
        Private _useNavigator As Boolean

        Public ReadOnly Property ViewCollection As New ViewRepositoryCollection

        Public ReadOnly Property RepositoryItems As New List(Of DevExpress.XtraEditors.Repository.RepositoryItem)

        Private _mainView As DevExpress.XtraGrid.Views.Base.BaseView
        Public Property MainView() As DevExpress.XtraGrid.Views.Base.BaseView
            Get
                Return _mainView
            End Get
            Set(ByVal value As DevExpress.XtraGrid.Views.Base.BaseView)
                If value Is _mainView Then Return
                Dim old = TryCast(_mainView, DevExpress.XtraGrid.Views.Base.ColumnView)
                If old IsNot Nothing Then old.Detach()
                _mainView = value
                If value IsNot Nothing Then
                    If value.GridControl IsNot Me Then value.GridControl = Me
                    If Not ViewCollection.Contains(value) Then ViewCollection.Add(value)
                    Dim cv = TryCast(value, DevExpress.XtraGrid.Views.Base.ColumnView)
                    If cv IsNot Nothing Then cv.Attach()
                End If
            End Set
        End Property

        Private ReadOnly Property ActiveView() As DevExpress.XtraGrid.Views.Base.ColumnView
            Get
                Return TryCast(_mainView, DevExpress.XtraGrid.Views.Base.ColumnView)
            End Get
        End Property

        Private _dataSource As Object
        Public Property DataSource() As Object
            Get
                Return _dataSource
            End Get
            Set(ByVal value As Object)
                _dataSource = value
                Rebuild()
            End Set
        End Property

        Private _dataMember As String = ""
        Public Property DataMember() As String
            Get
                Return _dataMember
            End Get
            Set(ByVal value As String)
                _dataMember = If(value, "")
                Rebuild()
            End Set
        End Property

        Public ReadOnly Property IsFocused() As Boolean
            Get
                Return Me.ContainsFocus
            End Get
        End Property

        Friend ReadOnly Property Initializing() As Boolean
            Get
                Return _initializing
            End Get
        End Property

        ''' <summary>The DataTable behind DataSource/DataMember, if any.</summary>
        Friend Function SourceTable() As DataTable
            If TypeOf _dataSource Is DataTable Then Return CType(_dataSource, DataTable)
            If TypeOf _dataSource Is DataView Then Return CType(_dataSource, DataView).Table
            Dim ds = TryCast(_dataSource, DataSet)
            If ds IsNot Nothing Then
                If _dataMember <> "" AndAlso ds.Tables.Contains(_dataMember) Then Return ds.Tables(_dataMember)
                If _dataMember = "" AndAlso ds.Tables.Count > 0 Then Return ds.Tables(0)
            End If
            Return Nothing
        End Function

        Friend Sub Rebuild()
            If _initializing Then Return
            Dim view = ActiveView
            If view IsNot Nothing Then view.BeforeRebind()
            Grid.DataSource = Nothing
            Grid.DataMember = ""
            If view IsNot Nothing Then view.BuildColumns()
            If WaitForSource() Then
                ' bound once the DataSet / DataTable has finished its own initialisation
            ElseIf TypeOf _dataSource Is DataSet AndAlso _dataMember <> "" Then
                Grid.DataSource = _dataSource
                Grid.DataMember = _dataMember
            ElseIf _dataSource IsNot Nothing Then
                Grid.DataSource = _dataSource
            End If
            If view IsNot Nothing Then view.AfterRebind()
        End Sub

        Private _waitingOn As ISupportInitializeNotification
        Private _waitingTables As DataTableCollection

        ''' <summary>True while the data source (a designer's DataSet or DataTable) is still being initialised
        ''' or lacks the DataMember table; Rebuild runs again when it is ready.</summary>
        Private Function WaitForSource() As Boolean
            If _waitingOn IsNot Nothing Then RemoveHandler _waitingOn.Initialized, AddressOf Source_Ready
            If _waitingTables IsNot Nothing Then RemoveHandler _waitingTables.CollectionChanged, AddressOf Tables_Changed
            _waitingOn = Nothing
            _waitingTables = Nothing
            Dim target = TryCast(_dataSource, ISupportInitializeNotification)
            If target Is Nothing OrElse target.IsInitialized Then
                target = Nothing
                Dim ds = TryCast(_dataSource, DataSet)
                If ds IsNot Nothing AndAlso _dataMember <> "" AndAlso Not ds.Tables.Contains(_dataMember) Then
                    _waitingTables = ds.Tables
                    AddHandler _waitingTables.CollectionChanged, AddressOf Tables_Changed
                    Return True
                End If
                Dim t = SourceTable()
                If t IsNot Nothing AndAlso Not t.IsInitialized Then target = t
            End If
            If target Is Nothing Then Return False
            _waitingOn = target
            AddHandler target.Initialized, AddressOf Source_Ready
            Return True
        End Function

        Private Sub Source_Ready(ByVal sender As Object, ByVal e As EventArgs)
            Rebuild()
        End Sub

        Private Sub Tables_Changed(ByVal sender As Object, ByVal e As CollectionChangeEventArgs)
            If CType(_dataSource, DataSet).Tables.Contains(_dataMember) Then Rebuild()
        End Sub

        Friend Sub NavigatorButtonPressed(ByVal button As DevExpress.XtraEditors.NavigatorButton)
            Dim e As New DevExpress.XtraEditors.NavigatorButtonClickEventArgs(button)
            _navigator.RaiseButtonClick(e)
            RaiseEvent ButtonClick(_navigator, e)
            If e.Handled Then Return
            Dim view = ActiveView
            If view IsNot Nothing Then view.DoNavigatorAction(button.ButtonType)
        End Sub

        Friend Sub RaiseGridClick(ByVal e As EventArgs)
            MyBase.OnClick(e)
        End Sub

        Friend Sub RaiseGridDoubleClick(ByVal e As EventArgs)
            MyBase.OnDoubleClick(e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            Rebuild()
        End Sub
    End Class

    ''' <summary>The DataGridView under a GridControl; routes keys to the grid's view.</summary>
    Friend Class GridDataGridView
        Inherits DataGridView

        Friend ReadOnly Owner As GridControl

        Friend Sub New(ByVal owner As GridControl)
            Me.Owner = owner
            AutoGenerateColumns = False
            AllowUserToAddRows = False
            AllowUserToDeleteRows = False
            SelectionMode = DataGridViewSelectionMode.FullRowSelect
            MultiSelect = False
            EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2
            BackgroundColor = SystemColors.Window
            RowTemplate.Height = 20
        End Sub

        Private ReadOnly Property View() As DevExpress.XtraGrid.Views.Base.ColumnView
            Get
                Return TryCast(Owner.MainView, DevExpress.XtraGrid.Views.Base.ColumnView)
            End Get
        End Property

        ' Before the current cell moves, the view posts the editor (ValidatingEditor) and stores the row
        ' being left; a refusal keeps the cell.
        Protected Overrides Function SetCurrentCellAddressCore(ByVal columnIndex As Integer, ByVal rowIndex As Integer, ByVal setAnchorCellAddress As Boolean, ByVal validateCurrentCell As Boolean, ByVal throughMouseClick As Boolean) As Boolean
            Dim v = View
            If v IsNot Nothing AndAlso (columnIndex <> CurrentCellAddress.X OrElse rowIndex <> CurrentCellAddress.Y) AndAlso
               Not v.BeforeCellChange(rowIndex) Then Return False
            Return MyBase.SetCurrentCellAddressCore(columnIndex, rowIndex, setAnchorCellAddress, validateCurrentCell, throughMouseClick)
        End Function

        ' The grid binds its rows again when its handle is made or its binding context changes: the
        ' view keeps its focused row through that and raises no focus events for it.
        Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
            Dim v = View
            If v IsNot Nothing Then v.BeforeRebind()
            Try
                MyBase.OnHandleCreated(e)
            Finally
                If v IsNot Nothing Then v.AfterRebind()
            End Try
        End Sub

        Protected Overrides Sub OnBindingContextChanged(ByVal e As EventArgs)
            Dim v = View
            If v IsNot Nothing Then v.BeforeRebind()
            Try
                MyBase.OnBindingContextChanged(e)
            Finally
                If v IsNot Nothing Then v.AfterRebind()
            End Try
        End Sub

        Private _leaving As Boolean   ' the focus is leaving the grid: its editor is closed without taking the focus back

        ' Mono hands the focus to the form's next box when the focused cell editor is removed at the end of an
        ' edit (that box's Enter and Leave then run); the grid keeps the focus, as in .NET.
        Protected Overrides Sub OnControlRemoved(ByVal e As ControlEventArgs)
            Dim container = TryCast(GetContainerControl(), ContainerControl)
            If Not _leaving AndAlso container IsNot Nothing AndAlso container.ActiveControl Is e.Control Then Focus()
            MyBase.OnControlRemoved(e)
        End Sub

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            Dim v = View
            If v IsNot Nothing AndAlso IsCurrentCellInEditMode AndAlso Not v.PostEditor() Then Return
            MyBase.OnMouseDown(e)
        End Sub

        ' Leaving the grid (for a button, say) posts the open editor and stores the focused row, a new row included.
        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            Dim v = View
            _leaving = True
            Try
                If v IsNot Nothing AndAlso IsCurrentCellInEditMode AndAlso Not v.PostEditor(True) Then CancelEdit()
            Finally
                _leaving = False
            End Try
            If v IsNot Nothing Then v.StoreFocusedRow()
            MyBase.OnLeave(e)
        End Sub

        Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
            Dim v = View
            If v IsNot Nothing AndAlso v.HandleGridKey(keyData) Then Return True
            Return MyBase.ProcessDialogKey(keyData)
        End Function

        Protected Overrides Function ProcessDataGridViewKey(ByVal e As KeyEventArgs) As Boolean
            Dim v = View
            If v IsNot Nothing AndAlso (e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Tab) AndAlso v.HandleGridKey(e.KeyData) Then Return True
            Return MyBase.ProcessDataGridViewKey(e)
        End Function
    End Class

End Namespace
