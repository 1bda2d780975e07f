' Stand-in for DevExpress's grid data navigator (GridControl.EmbeddedNavigator): a plain Windows Forms
' replacement written for this program, a ToolStrip of buttons at the foot of the grid.

Namespace DevExpress.XtraEditors

    Public Enum NavigatorButtonType
        Custom
        First
        PrevPage
        Prev
        [Next]
        NextPage
        Last
        Append
        Remove
        Edit
        EndEdit
        CancelEdit
    End Enum

    Public Class NavigatorButtonClickEventArgs
        Inherits EventArgs

        Public Sub New(ByVal button As NavigatorButton)
            _button = button
        End Sub

        Private ReadOnly _button As NavigatorButton
        Public ReadOnly Property Button() As NavigatorButton
            Get
                Return _button
            End Get
        End Property

        Public Property Handled As Boolean
    End Class

    Public Class NavigatorButton
        Friend ReadOnly Item As ToolStripButton

        Friend Sub New(ByVal type As NavigatorButtonType, ByVal glyph As String, ByVal hint As String)
            _buttonType = type
            ' Each button shows its glyph as text only (ToolStripItemDisplayStyle.Text), whereas
            ' DevExpress navigator buttons draw image glyphs.
            Item = New ToolStripButton(glyph)
            Item.ToolTipText = hint
            Item.DisplayStyle = ToolStripItemDisplayStyle.Text
            Item.Tag = Me
        End Sub

        Private ReadOnly _buttonType As NavigatorButtonType
        Public ReadOnly Property ButtonType() As NavigatorButtonType
            Get
                Return _buttonType
            End Get
        End Property

        Public Property Visible() As Boolean
            Get
                Return Item.Available
            End Get
            Set(ByVal value As Boolean)
                Item.Available = value
            End Set
        End Property

        Public Property Enabled() As Boolean
            Get
                Return Item.Enabled
            End Get
            Set(ByVal value As Boolean)
                Item.Enabled = value
            End Set
        End Property

        Public Property Hint() As String
            Get
                Return Item.ToolTipText
            End Get
            Set(ByVal value As String)
                Item.ToolTipText = value
            End Set
        End Property
    End Class

    Public Class NavigatorButtons
        Public ReadOnly Property First As New NavigatorButton(NavigatorButtonType.First, "|<", "First")
        Public ReadOnly Property PrevPage As New NavigatorButton(NavigatorButtonType.PrevPage, "<<", "Previous Page")
        Public ReadOnly Property Prev As New NavigatorButton(NavigatorButtonType.Prev, "<", "Previous")
        Public ReadOnly Property [Next] As New NavigatorButton(NavigatorButtonType.Next, ">", "Next")
        Public ReadOnly Property NextPage As New NavigatorButton(NavigatorButtonType.NextPage, ">>", "Next Page")
        Public ReadOnly Property Last As New NavigatorButton(NavigatorButtonType.Last, ">|", "Last")
        Public ReadOnly Property Append As New NavigatorButton(NavigatorButtonType.Append, "+", "Append")
        Public ReadOnly Property Remove As New NavigatorButton(NavigatorButtonType.Remove, "-", "Delete")
        Public ReadOnly Property Edit As New NavigatorButton(NavigatorButtonType.Edit, "Edit", "Edit")
        Public ReadOnly Property EndEdit As New NavigatorButton(NavigatorButtonType.EndEdit, "OK", "End Edit")
        Public ReadOnly Property CancelEdit As New NavigatorButton(NavigatorButtonType.CancelEdit, "Cancel", "Cancel Edit")

        Friend Function All() As NavigatorButton()
            Return New NavigatorButton() {First, PrevPage, Prev, [Next], NextPage, Last, Append, Remove, Edit, EndEdit, CancelEdit}
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraGrid

    ''' <summary>The grid's embedded navigator: shown under the rows when UseEmbeddedNavigator is set.</summary>
    Public Class GridControlNavigator
        Inherits ToolStrip

        Private ReadOnly _owner As GridControl

        Friend Sub New(ByVal owner As GridControl)
            MyBase.New()
            _owner = owner
            Me.GripStyle = ToolStripGripStyle.Hidden
            Me.Dock = DockStyle.Bottom
            Me.RenderMode = ToolStripRenderMode.System
            For Each b As DevExpress.XtraEditors.NavigatorButton In _buttons.All()
                Me.Items.Add(b.Item)
                AddHandler b.Item.Click, AddressOf ButtonItem_Click
            Next
        End Sub

        Private ReadOnly _buttons As New DevExpress.XtraEditors.NavigatorButtons
        Public ReadOnly Property Buttons() As DevExpress.XtraEditors.NavigatorButtons
            Get
                Return _buttons
            End Get
        End Property

        Public Event ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs)

        Friend Sub RaiseButtonClick(ByVal e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs)
            RaiseEvent ButtonClick(Me, e)
        End Sub

        Private Sub ButtonItem_Click(ByVal sender As Object, ByVal e As EventArgs)
            _owner.NavigatorButtonPressed(CType(CType(sender, ToolStripItem).Tag, DevExpress.XtraEditors.NavigatorButton))
        End Sub
    End Class

End Namespace
