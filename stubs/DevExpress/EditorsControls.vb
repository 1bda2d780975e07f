' Stand-in for DevExpress.XtraEditors.Controls and .Mask (editor buttons, radio items, lookup columns, enums):
' a plain Windows Forms replacement written for this program.

Namespace DevExpress.XtraEditors.Controls

    Public Enum BorderStyles
        [Default]
        NoBorder
        Simple
        Flat
        HotFlat
        UltraFlat
        Style3D
        Office2003
    End Enum

    Public Enum StyleIndeterminate
        Checked
        Unchecked
        Grayed
        Inactive
    End Enum

    Public Enum TextEditStyles
        Standard
        DisableTextEditor
        HideTextEditor
    End Enum

    Public Enum PictureSizeMode
        Clip
        Stretch
        Zoom
        Squeeze
    End Enum

    Public Enum ShowDropDown
        Never
        SingleClick
        DoubleClick
    End Enum

    ''' <summary>Integer-backed: designer code builds buttons from raw values such as CType(-5, ...).</summary>
    Public Enum ButtonPredefines As Integer
        Glyph = 0
        Down = 1
        Up = 2
        Left = 3
        Right = 4
        Ellipsis = 5
        Close = 6
        OK = 7
        Plus = 8
        Minus = 9
        Redo = 10
        Undo = 11
        Delete = 12
        SpinUp = 13
        SpinDown = 14
        SpinLeft = 15
        SpinRight = 16
        Combo = 17
        DropDown = 18
    End Enum

    ''' <summary>
    ''' In this stub a button keeps only its kind and its visibility, whereas DevExpress's
    ''' EditorButton also carries a caption, a tooltip and an enabled state.
    ''' </summary>
    Public Class EditorButton
        Public Property Kind As ButtonPredefines
        Public Property Visible As Boolean = True

        Public Sub New()
        End Sub

        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub
    End Class

    Public Class EditorButtonCollection
        Inherits System.Collections.ObjectModel.Collection(Of EditorButton)

        Public Sub AddRange(values As EditorButton())
            For Each b In values
                Add(b)
            Next
        End Sub
    End Class

    Public Class RadioGroupItem
        Public Property Value As Object
        Public Property Description As String

        Public Sub New()
        End Sub

        Public Sub New(value As Object, description As String)
            Me.Value = value
            Me.Description = description
        End Sub

        Public Overrides Function ToString() As String
            Return Description
        End Function
    End Class

    Public Class RadioGroupItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of RadioGroupItem)

        Friend Event Changed As EventHandler

        Public Sub AddRange(values As RadioGroupItem())
            For Each it In values
                Items.Add(it)
            Next
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As RadioGroupItem)
            MyBase.InsertItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As RadioGroupItem)
            MyBase.SetItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>The items of a combo box (plain objects, shown by ToString).</summary>
    Public Class ComboBoxItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of Object)

        Friend Event Changed As EventHandler

        Public Sub AddRange(values As Object())
            For Each it In values
                Items.Add(it)
            Next
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As Object)
            MyBase.InsertItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As Object)
            MyBase.SetItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class LookUpColumnInfo
        Public Property FieldName As String
        Public Property Caption As String
        Public Property Width As Integer
        Public Property FormatType As DevExpress.Utils.FormatType
        Public Property FormatString As String
        Public Property Visible As Boolean = True
        Public Property Alignment As DevExpress.Utils.HorzAlignment
        Public Property SortOrder As DevExpress.Data.ColumnSortOrder

        Public Sub New()
        End Sub

        Public Sub New(fieldName As String, caption As String, width As Integer)
            Me.FieldName = fieldName
            Me.Caption = caption
            Me.Width = width
        End Sub

        Public Sub New(fieldName As String, caption As String, width As Integer, formatType As DevExpress.Utils.FormatType,
                       formatString As String, visible As Boolean, alignment As DevExpress.Utils.HorzAlignment,
                       sortOrder As DevExpress.Data.ColumnSortOrder)
            Me.New(fieldName, caption, width)
            Me.FormatType = formatType
            Me.FormatString = formatString
            Me.Visible = visible
            Me.Alignment = alignment
            Me.SortOrder = sortOrder
        End Sub
    End Class

    Public Class LookUpColumnInfoCollection
        Inherits System.Collections.ObjectModel.Collection(Of LookUpColumnInfo)

        Public Sub AddRange(values As LookUpColumnInfo())
            For Each c In values
                Add(c)
            Next
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Mask

    Public Enum MaskType
        None
        DateTime
        DateTimeAdvancingCaret
        Numeric
        RegEx
        Regular
        Simple
        Custom
    End Enum

    Public Enum AutoCompleteType
        [Default]
        None
        Strong
        Optimistic
    End Enum

    ''' <summary>
    ''' This stub keeps only the mask text, the mask type, placeholder display and auto-complete,
    ''' and it raises Changed on each set of the first two; DevExpress's MaskProperties has further
    ''' settings such as UseMaskAsDisplayFormat, BeepOnError, SaveLiteral and IgnoreMaskBlank.
    ''' </summary>
    Public Class MaskProperties
        Private mEditMask As String = ""
        Private mMaskType As MaskType = MaskType.None

        Friend Event Changed As EventHandler

        Public Property EditMask As String
            Get
                Return mEditMask
            End Get
            Set(value As String)
                mEditMask = If(value, "") : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property MaskType As MaskType
            Get
                Return mMaskType
            End Get
            Set(value As MaskType)
                mMaskType = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property ShowPlaceHolders As Boolean = True
        Public Property AutoComplete As AutoCompleteType = AutoCompleteType.Default
    End Class

End Namespace
