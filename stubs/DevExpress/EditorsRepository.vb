' Stand-in for DevExpress.XtraEditors.Repository (the editors' settings objects, also used as grid column
' editors): a plain Windows Forms replacement written for this program.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Mask

Namespace DevExpress.XtraEditors.Repository

    ''' <summary>Settings of an editor. An editor's Properties is one of these; a grid column takes one as ColumnEdit.
    ''' The owning editor listens to PropertiesChanged and applies the settings to its Windows Forms control.</summary>
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly mAppearance As New AppearanceObject
        Private ReadOnly mAppearanceDisabled As New AppearanceObject
        Private ReadOnly mDisplayFormat As New FormatInfo
        Private mBorderStyle As BorderStyles = BorderStyles.Default
        Private mReadOnly As Boolean
        Private mInit As Integer

        Friend Event PropertiesChanged As EventHandler

        ''' <summary>Raised by a grid (the program handles it on RepositoryItemTextEdit) when its cell editor is left.</summary>
        Public Event Leave As EventHandler

        Public Sub New()
            AddHandler mAppearance.Changed, AddressOf SubChanged
            AddHandler mAppearanceDisabled.Changed, AddressOf SubChanged
            AddHandler mDisplayFormat.Changed, AddressOf SubChanged
        End Sub

        Protected Sub SubChanged(sender As Object, e As EventArgs)
            OnPropertiesChanged()
        End Sub

        Protected Sub OnPropertiesChanged()
            If mInit = 0 Then RaiseEvent PropertiesChanged(Me, EventArgs.Empty)
        End Sub

        ''' <summary>Raises Leave; a grid calls it when the cell editor of a column using this item loses focus.</summary>
        Friend Sub RaiseLeave(sender As Object, e As EventArgs)
            RaiseEvent Leave(sender, e)
        End Sub

        Public Property Name As String = ""
        Public Property AutoHeight As Boolean = True

        Public ReadOnly Property Appearance As AppearanceObject
            Get
                Return mAppearance
            End Get
        End Property

        Public ReadOnly Property AppearanceDisabled As AppearanceObject
            Get
                Return mAppearanceDisabled
            End Get
        End Property

        Public ReadOnly Property DisplayFormat As FormatInfo
            Get
                Return mDisplayFormat
            End Get
        End Property

        Public Property BorderStyle As BorderStyles
            Get
                Return mBorderStyle
            End Get
            Set(value As BorderStyles)
                mBorderStyle = value : OnPropertiesChanged()
            End Set
        End Property

        Public Property [ReadOnly] As Boolean
            Get
                Return mReadOnly
            End Get
            Set(value As Boolean)
                mReadOnly = value : OnPropertiesChanged()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            mInit += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If mInit > 0 Then mInit -= 1
            OnPropertiesChanged()
        End Sub

        ''' <summary>A Windows Forms grid column that edits like this item (a text column here).</summary>
        Friend Overridable Function CreateGridColumn() As DataGridViewColumn
            ' Items with no override anywhere in their chain, RepositoryItemRadioGroup and
            ' RepositoryItemPictureEdit, get this plain text column. A grid using them therefore
            ' shows the value as text, whereas a DevExpress grid draws radio buttons or a picture
            ' for them.
            Dim c As New DataGridViewTextBoxColumn
            ApplyToGridColumn(c)
            Return c
        End Function

        ''' <summary>Read-only, font, colours, alignment and display format onto a grid column.</summary>
        Friend Sub ApplyToGridColumn(c As DataGridViewColumn)
            If mReadOnly Then c.ReadOnly = True
            Dim st = c.DefaultCellStyle
            Dim f = mAppearance.EffectiveFont
            If f IsNot Nothing Then st.Font = f
            If Not mAppearance.EffectiveForeColor.IsEmpty Then st.ForeColor = mAppearance.EffectiveForeColor
            If Not mAppearance.EffectiveBackColor.IsEmpty Then st.BackColor = mAppearance.EffectiveBackColor
            Select Case mAppearance.EffectiveHAlignment
                Case HorzAlignment.Near : st.Alignment = DataGridViewContentAlignment.MiddleLeft
                Case HorzAlignment.Center : st.Alignment = DataGridViewContentAlignment.MiddleCenter
                Case HorzAlignment.Far : st.Alignment = DataGridViewContentAlignment.MiddleRight
            End Select
            If mDisplayFormat.FormatType <> FormatType.None AndAlso mDisplayFormat.FormatString <> "" Then
                st.Format = mDisplayFormat.FormatString
            End If
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem

        ''' <summary>
        ''' The grid column built below ignores Mask, EditFormat, CharacterCasing and PasswordChar,
        ''' so grid cells accept any text without masking or casing. A DevExpress grid applies these
        ''' settings in its cell editor.
        ''' </summary>
        Private ReadOnly mMask As New MaskProperties
        Private ReadOnly mEditFormat As New FormatInfo
        Private mCharacterCasing As CharacterCasing = CharacterCasing.Normal
        Private mMaxLength As Integer

        Public Sub New()
            AddHandler mMask.Changed, AddressOf SubChanged
        End Sub

        Public ReadOnly Property Mask As MaskProperties
            Get
                Return mMask
            End Get
        End Property

        Public ReadOnly Property EditFormat As FormatInfo
            Get
                Return mEditFormat
            End Get
        End Property

        Public Property CharacterCasing As CharacterCasing
            Get
                Return mCharacterCasing
            End Get
            Set(value As CharacterCasing)
                mCharacterCasing = value : OnPropertiesChanged()
            End Set
        End Property

        Public Property MaxLength As Integer
            Get
                Return mMaxLength
            End Get
            Set(value As Integer)
                mMaxLength = value : OnPropertiesChanged()
            End Set
        End Property

        Public Property ValidateOnEnterKey As Boolean
        Public Property AllowFocused As Boolean = True

        Private mPasswordChar As Char = ChrW(0)

        Public Property PasswordChar As Char
            Get
                Return mPasswordChar
            End Get
            Set(value As Char)
                mPasswordChar = value : OnPropertiesChanged()
            End Set
        End Property

        Friend Overrides Function CreateGridColumn() As DataGridViewColumn
            Dim c As New DataGridViewTextBoxColumn
            ApplyToGridColumn(c)
            If mMaxLength > 0 Then c.MaxInputLength = mMaxLength
            Return c
        End Function
    End Class

    Public Class RepositoryItemMemoEdit
        Inherits RepositoryItemTextEdit

        Private mScrollBars As ScrollBars = ScrollBars.Vertical

        Public Property ScrollBars As ScrollBars
            Get
                Return mScrollBars
            End Get
            Set(value As ScrollBars)
                mScrollBars = value : OnPropertiesChanged()
            End Set
        End Property
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit

        Private mTextEditStyle As TextEditStyles = TextEditStyles.Standard

        ''' <summary>
        ''' Buttons are only stored here, and no grid column built in this stub shows them, whereas
        ''' DevExpress draws the buttons beside the text.
        ''' </summary>
        Public ReadOnly Property Buttons As New EditorButtonCollection

        Public Property TextEditStyle As TextEditStyles
            Get
                Return mTextEditStyle
            End Get
            Set(value As TextEditStyles)
                mTextEditStyle = value : OnPropertiesChanged()
            End Set
        End Property
    End Class

    Public Class RepositoryItemPopupBase
        Inherits RepositoryItemButtonEdit

        Public Property ShowDropDown As ShowDropDown = ShowDropDown.SingleClick
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemPopupBase

        Private WithEvents mItems As New ComboBoxItemCollection

        Public ReadOnly Property Items As ComboBoxItemCollection
            Get
                Return mItems
            End Get
        End Property

        ''' <summary>
        ''' DropDownRows, NullText and AutoComplete are plain settings that raise no
        ''' PropertiesChanged and are not applied to the combo column, so they have no effect in a
        ''' grid, unlike DevExpress.
        ''' </summary>
        Public Property DropDownRows As Integer = 7
        Public Property NullText As String = ""
        Public Property AutoComplete As Boolean = True

        Private Sub mItems_Changed(sender As Object, e As EventArgs) Handles mItems.Changed
            OnPropertiesChanged()
        End Sub

        Friend Overrides Function CreateGridColumn() As DataGridViewColumn
            Dim c As New DataGridViewComboBoxColumn
            ApplyToGridColumn(c)
            c.DisplayStyle = DataGridViewComboBoxDisplayStyle.ComboBox
            For Each it In mItems
                c.Items.Add(it)
            Next
            Return c
        End Function
    End Class

    Public Class RepositoryItemLookUpEditBase
        Inherits RepositoryItemPopupBase

        Private mDataSource As Object
        Private mDisplayMember As String = ""
        Private mValueMember As String = ""
        Private mNullText As String = "[EditValue is null]"

        Public Property DataSource As Object
            Get
                Return mDataSource
            End Get
            Set(value As Object)
                mDataSource = value : OnPropertiesChanged()
            End Set
        End Property

        Public Property DisplayMember As String
            Get
                Return mDisplayMember
            End Get
            Set(value As String)
                mDisplayMember = If(value, "") : OnPropertiesChanged()
            End Set
        End Property

        Public Property ValueMember As String
            Get
                Return mValueMember
            End Get
            Set(value As String)
                mValueMember = If(value, "") : OnPropertiesChanged()
            End Set
        End Property

        Public Property NullText As String
            Get
                Return mNullText
            End Get
            Set(value As String)
                mNullText = If(value, "") : OnPropertiesChanged()
            End Set
        End Property

        ''' <summary>The rows of DataSource (a DataTable, DataView or DataSet's first table), or Nothing.</summary>
        Friend Function SourceView() As DataView
            Dim ds = mDataSource
            If TypeOf ds Is DataSet AndAlso CType(ds, DataSet).Tables.Count > 0 Then ds = CType(ds, DataSet).Tables(0)
            If TypeOf ds Is DataTable Then Return CType(ds, DataTable).DefaultView
            If TypeOf ds Is DataView Then Return CType(ds, DataView)
            Return Nothing
        End Function

        Friend Function ValueColumn(v As DataView) As String
            If mValueMember <> "" Then Return mValueMember
            If v IsNot Nothing AndAlso v.Table.Columns.Count > 0 Then Return v.Table.Columns(0).ColumnName
            Return ""
        End Function

        Friend Function DisplayColumn(v As DataView) As String
            If mDisplayMember <> "" Then Return mDisplayMember
            Return ValueColumn(v)
        End Function

        ''' <summary>The data row whose value member equals keyValue, or Nothing.</summary>
        Public Function GetDataSourceRowByKeyValue(keyValue As Object) As Object
            Dim v = SourceView()
            If v Is Nothing OrElse keyValue Is Nothing OrElse IsDBNull(keyValue) Then Return Nothing
            Dim col = ValueColumn(v)
            If Not v.Table.Columns.Contains(col) Then Return Nothing
            For Each r As DataRowView In v
                If KeysEqual(r(col), keyValue) Then Return r
            Next
            Return Nothing
        End Function

        Friend Shared Function KeysEqual(a As Object, b As Object) As Boolean
            If a Is Nothing OrElse IsDBNull(a) OrElse b Is Nothing OrElse IsDBNull(b) Then Return False
            If a.Equals(b) Then Return True
            Return String.Equals(a.ToString().Trim(), b.ToString().Trim())
        End Function
    End Class

    Public Class RepositoryItemLookUpEdit
        Inherits RepositoryItemLookUpEditBase

        ''' <summary>
        ''' Columns, ShowFooter, ShowHeader and PopupWidth are stored only. The grid column is a
        ''' plain combo list of DisplayMember texts, without the multi-column popup with header and
        ''' footer that DevExpress builds from Columns.
        ''' </summary>
        Public ReadOnly Property Columns As New LookUpColumnInfoCollection
        Public Property ShowFooter As Boolean = True
        Public Property ShowHeader As Boolean = True
        Public Property PopupWidth As Integer

        Friend Overrides Function CreateGridColumn() As DataGridViewColumn
            Dim c As New DataGridViewComboBoxColumn
            ApplyToGridColumn(c)
            c.DisplayStyle = DataGridViewComboBoxDisplayStyle.ComboBox
            Dim v = SourceView()
            If v IsNot Nothing Then
                c.ValueMember = ValueColumn(v)
                c.DisplayMember = DisplayColumn(v)
                c.DataSource = v
            End If
            Return c
        End Function
    End Class

    Public Class RepositoryItemPopupContainerEdit
        Inherits RepositoryItemPopupBase

        ''' <summary>
        ''' PopupControl is stored only. A grid column for this item is a text column with no popup,
        ''' unlike DevExpress, which opens the given control in a dropdown.
        ''' </summary>
        Public Property PopupControl As PopupContainerControl
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem

        Private mCaption As String = "Check"

        Public Property Caption As String
            Get
                Return mCaption
            End Get
            Set(value As String)
                mCaption = value : OnPropertiesChanged()
            End Set
        End Property

        Public Property NullStyle As StyleIndeterminate = StyleIndeterminate.Grayed
        Public Property ValueChecked As Object = True
        Public Property ValueUnchecked As Object = False
        Public Property ValueGrayed As Object

        ''' <summary>True when a cell value is ValueChecked (the grid shows it ticked; anything else unticked).</summary>
        Friend Function IsChecked(value As Object) As Boolean
            If value Is Nothing OrElse IsDBNull(value) OrElse ValueChecked Is Nothing Then Return False
            If TypeOf value Is Boolean AndAlso TypeOf ValueChecked Is Boolean Then Return CBool(value) = CBool(ValueChecked)
            Return RepositoryItemLookUpEditBase.KeysEqual(value, ValueChecked)
        End Function

        Friend Overrides Function CreateGridColumn() As DataGridViewColumn
            Dim c As New DataGridViewCheckBoxColumn
            c.CellTemplate = New CheckEditCell(Me)
            ApplyToGridColumn(c)
            Return c
        End Function
    End Class

    ''' <summary>A grid check box cell that shows its value as ticked when it is the item's ValueChecked ("*", True ...)
    ''' and stores a tick as ValueChecked, a cleared box as ValueUnchecked (the grid's own cell knows only booleans).</summary>
    Friend Class CheckEditCell
        Inherits DataGridViewCheckBoxCell

        Private mItem As RepositoryItemCheckEdit

        Public Sub New()
            Me.New(New RepositoryItemCheckEdit)
        End Sub

        Public Sub New(item As RepositoryItemCheckEdit)
            mItem = item
        End Sub

        Protected Overrides Function GetValue(rowIndex As Integer) As Object
            Return mItem.IsChecked(MyBase.GetValue(rowIndex))
        End Function

        ''' <summary>ValueChecked for a tick, ValueUnchecked (DBNull for Nothing) for a cleared box.</summary>
        Private Function Stored(ticked As Boolean) As Object
            Dim value = If(ticked, mItem.ValueChecked, mItem.ValueUnchecked)
            Return If(value, DBNull.Value)
        End Function

        Protected Overrides Function SetValue(rowIndex As Integer, value As Object) As Boolean
            If TypeOf value Is Boolean Then value = Stored(CBool(value))
            Return MyBase.SetValue(rowIndex, value)
        End Function

        ' The edited value as the grid's view hands it to ValidatingEditor.
        Public Overrides Function ParseFormattedValue(formattedValue As Object, cellStyle As DataGridViewCellStyle, formattedValueTypeConverter As TypeConverter, valueTypeConverter As TypeConverter) As Object
            If TypeOf formattedValue Is Boolean Then Return Stored(CBool(formattedValue))
            Return MyBase.ParseFormattedValue(formattedValue, cellStyle, formattedValueTypeConverter, valueTypeConverter)
        End Function

        Public Overrides Function Clone() As Object
            Dim c = CType(MyBase.Clone(), CheckEditCell)
            c.mItem = mItem
            Return c
        End Function
    End Class

    Public Class RepositoryItemRadioGroup
        Inherits RepositoryItem

        Private WithEvents mItems As New RadioGroupItemCollection

        Public ReadOnly Property Items As RadioGroupItemCollection
            Get
                Return mItems
            End Get
        End Property

        Private Sub mItems_Changed(sender As Object, e As EventArgs) Handles mItems.Changed
            OnPropertiesChanged()
        End Sub
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem

        Private mSizeMode As PictureSizeMode = PictureSizeMode.Clip

        Public Property ShowMenu As Boolean = True

        Public Property SizeMode As PictureSizeMode
            Get
                Return mSizeMode
            End Get
            Set(value As PictureSizeMode)
                mSizeMode = value : OnPropertiesChanged()
            End Set
        End Property
    End Class

End Namespace
