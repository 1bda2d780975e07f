' Stand-in for DevExpress XtraBars (BarManager, bars and bar items): a plain Windows Forms replacement
' written for this program. The main menu bar becomes the form's MenuStrip, the status bar a StatusStrip
' and any other bar a ToolStrip; each bar item keeps the ToolStrip items shown for it up to date.
Imports System.ComponentModel

Namespace DevExpress.XtraBars

    Public Enum BarItemVisibility
        Always
        Never
        OnlyInCustomizing
        OnlyInRuntime
    End Enum

    Public Enum BarDockStyle
        None
        Left
        Top
        Right
        Bottom
        Standalone
    End Enum

    <Flags>
    Public Enum BarCanDockStyle
        None = 0
        Floating = 1
        Left = 2
        Top = 4
        Right = 8
        Bottom = 16
        Standalone = 32
        All = 63
    End Enum

    Public Enum BarItemPaintStyle
        Standard
        Caption
        CaptionInMenu
        CaptionGlyph
    End Enum

    <Flags>
    Public Enum BarLinkUserDefines
        None = 0
        Caption = 1
        Glyph = 2
        PaintStyle = 4
        Width = 8
    End Enum

    Public Enum BarStaticItemSize
        None
        Content
        Spring
    End Enum

    Public Class ItemClickEventArgs
        Inherits EventArgs

        Public Sub New(ByVal item As BarItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As BarItem
    End Class

    ''' <summary>One link of an item in a bar or sub-menu.</summary>
    Public Class LinkPersistInfo
        Public Sub New(ByVal item As BarItem)
            Me.Item = item
        End Sub

        Public Sub New(ByVal item As BarItem, ByVal beginGroup As Boolean)
            Me.Item = item
            Me.BeginGroup = beginGroup
        End Sub

        ''' <summary>
        ''' The userDefine and paintStyle arguments are dropped, so every link here shows its item
        ''' with the item's own caption and look, unlike DevExpress, where a link given a paint
        ''' style this way draws in that style.
        ''' </summary>
        Public Sub New(ByVal userDefine As BarLinkUserDefines, ByVal item As BarItem, ByVal paintStyle As BarItemPaintStyle)
            Me.Item = item
        End Sub

        ''' <summary>
        ''' Only beginGroup, and the width when userDefine includes Width, take effect in this stub;
        ''' caption, mostRecentlyUsed and visible are ignored, unlike DevExpress, where a link can
        ''' show its own caption and be hidden.
        ''' </summary>
        Public Sub New(ByVal userDefine As BarLinkUserDefines, ByVal item As BarItem, ByVal caption As String,
                       ByVal beginGroup As Boolean, ByVal mostRecentlyUsed As Boolean, ByVal visible As Boolean, ByVal width As Integer)
            Me.Item = item
            Me.BeginGroup = beginGroup
            If (userDefine And BarLinkUserDefines.Width) <> 0 Then Me.Width = width
        End Sub

        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property BeginGroup As Boolean
        Friend ReadOnly Property Width As Integer
    End Class

    Public Class LinksInfo
        Inherits List(Of LinkPersistInfo)
    End Class

    Public MustInherit Class BarItem
        Inherits Component

        ''' <summary>The ToolStrip items that show this item (one per link).</summary>
        Friend ReadOnly Shown As New List(Of ToolStripItem)

        Public Property Id As Integer
        Public Property Name As String = ""
        ''' <summary>
        ''' ImageIndex, like BarManager.Images, is kept but never drawn here: the ToolStrip items
        ''' made for a bar item get text only, unlike DevExpress, which paints the item's glyph from
        ''' the manager's image list.
        ''' </summary>
        Public Property ImageIndex As Integer = -1
        Public Property Hint As String = ""

        Private _caption As String = ""
        Public Property Caption() As String
            Get
                Return _caption
            End Get
            Set(ByVal value As String)
                _caption = If(value, "")
                UpdateShown()
            End Set
        End Property

        Private _enabled As Boolean = True
        Public Property Enabled() As Boolean
            Get
                Return _enabled
            End Get
            Set(ByVal value As Boolean)
                _enabled = value
                UpdateShown()
            End Set
        End Property

        Private _visibility As BarItemVisibility = BarItemVisibility.Always
        Public Property Visibility() As BarItemVisibility
            Get
                Return _visibility
            End Get
            Set(ByVal value As BarItemVisibility)
                _visibility = value
                UpdateShown()
            End Set
        End Property

        Private _ownFont As Font
        Public Property OwnFont() As Font
            Get
                Return _ownFont
            End Get
            Set(ByVal value As Font)
                _ownFont = value
                UpdateShown()
            End Set
        End Property

        Private _useOwnFont As Boolean
        Public Property UseOwnFont() As Boolean
            Get
                Return _useOwnFont
            End Get
            Set(ByVal value As Boolean)
                _useOwnFont = value
                UpdateShown()
            End Set
        End Property

        Public Event ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs)

        ''' <summary>Clicks the item as the user would (nothing happens while it is disabled).</summary>
        Public Sub PerformClick()
            OnItemClick()
        End Sub

        Friend Sub OnItemClick()
            If Not _enabled Then Return
            RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me))
        End Sub

        Friend Overridable Sub UpdateShown()
            For Each t As ToolStripItem In Shown
                UpdateShown(t)
            Next
        End Sub

        Friend Overridable Sub UpdateShown(ByVal t As ToolStripItem)
            If Not TypeOf t Is ToolStripControlHost Then t.Text = _caption
            t.Enabled = _enabled
            t.Available = _visibility <> BarItemVisibility.Never AndAlso _visibility <> BarItemVisibility.OnlyInCustomizing
            If _useOwnFont AndAlso _ownFont IsNot Nothing Then t.Font = _ownFont
            If Hint <> "" Then t.ToolTipText = Hint
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem
    End Class

    Public Class BarLargeButtonItem
        Inherits BarButtonItem
    End Class

    Public Class BarCheckItem
        Inherits BarItem

        Private _checked As Boolean
        Public Property Checked() As Boolean
            Get
                Return _checked
            End Get
            Set(ByVal value As Boolean)
                _checked = value
                UpdateShown()
            End Set
        End Property

        Friend Overrides Sub UpdateShown(ByVal t As ToolStripItem)
            MyBase.UpdateShown(t)
            Dim m = TryCast(t, ToolStripMenuItem)
            If m IsNot Nothing Then m.Checked = _checked
        End Sub
    End Class

    Public Class BarStaticItem
        Inherits BarItem

        Public Property AutoSize As BarStaticItemSize = BarStaticItemSize.Content
        Public Property TextAlignment As StringAlignment = StringAlignment.Near
        ''' <summary>
        ''' Width is kept but never applied to the shown label, so an item with AutoSize None still
        ''' sizes to its text here, unlike DevExpress, where such an item takes this width.
        ''' </summary>
        Public Property Width As Integer
    End Class

    Public Class BarSubItem
        Inherits BarItem

        Public ReadOnly Property LinksPersistInfo As New LinksInfo
    End Class

    Public Class BarLinkContainerItem
        Inherits BarItem

        Public ReadOnly Property LinksPersistInfo As New LinksInfo
    End Class

    ''' <summary>
    ''' With an empty body, a BarListItem shows as one plain button or menu entry here, without the
    ''' list of strings that DevExpress shows for it.
    ''' </summary>
    Public Class BarListItem
        Inherits BarItem
    End Class

    ''' <summary>An editor in a bar: a combo box for a RepositoryItemComboBox, else a text box.</summary>
    Public Class BarEditItem
        Inherits BarItem

        Public Property Edit As DevExpress.XtraEditors.Repository.RepositoryItem
        Public Property Width As Integer = 100

        Private _editValue As Object
        Public Property EditValue() As Object
            Get
                Return _editValue
            End Get
            Set(ByVal value As Object)
                If Object.Equals(value, _editValue) Then Return
                _editValue = value
                For Each t As ToolStripItem In Shown
                    Dim text As String = If(value Is Nothing, "", value.ToString())
                    If t.Text <> text Then t.Text = text
                Next
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Event EditValueChanged As EventHandler

        Friend Function CreateEditor() As ToolStripItem
            Dim t As ToolStripItem
            Dim combo = TryCast(Edit, DevExpress.XtraEditors.Repository.RepositoryItemComboBox)
            If combo IsNot Nothing Then
                Dim cb As New ToolStripComboBox
                cb.DropDownStyle = ComboBoxStyle.DropDownList
                For Each o As Object In combo.Items
                    cb.Items.Add(o)
                Next
                AddHandler cb.SelectedIndexChanged, Sub(s, e) EditValue = cb.SelectedItem
                t = cb
            Else
                Dim tb As New ToolStripTextBox
                AddHandler tb.TextChanged, Sub(s, e) EditValue = tb.Text
                t = tb
            End If
            t.Width = Width
            If _editValue IsNot Nothing Then t.Text = _editValue.ToString()
            Return t
        End Function
    End Class

    Public Class BarOptions
        Public Property AllowQuickCustomization As Boolean = True
        Public Property AllowRename As Boolean
        Public Property DisableClose As Boolean
        Public Property DisableCustomization As Boolean
        Public Property DrawDragBorder As Boolean = True
        Public Property MultiLine As Boolean
        Public Property UseWholeRow As Boolean
    End Class

    Public Class Bar
        Inherits Component

        Public Property BarName As String = ""
        Public Property Text As String = ""
        Public Property DockCol As Integer
        Public Property DockRow As Integer
        Public Property DockStyle As BarDockStyle = BarDockStyle.Top
        Public Property CanDockStyle As BarCanDockStyle = BarCanDockStyle.All
        Public ReadOnly Property OptionsBar As New BarOptions
        Public ReadOnly Property LinksPersistInfo As New LinksInfo
    End Class

    ''' <summary>A dock area of the bar manager's form; the bars themselves are ToolStrips on the form.</summary>
    Public Class BarDockControl
        Inherits Control

        Public Sub New()
            Me.Size = New Size(0, 0)
            Me.TabStop = False
        End Sub
    End Class

    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property AllowCustomization As Boolean = True
        Public Property AllowMoveBarOnToolbar As Boolean = True
        Public Property AllowQuickCustomization As Boolean = True
        Public Property ShowScreenTipsInToolbars As Boolean = True
        Public Property MaxItemId As Integer
        Public Property Images As Object
        Public Property MainMenu As Bar
        Public Property StatusBar As Bar
        Public ReadOnly Property Bars As New List(Of Bar)
        Public ReadOnly Property Items As New List(Of BarItem)
        Public ReadOnly Property DockControls As New List(Of BarDockControl)
        Public ReadOnly Property RepositoryItems As New List(Of DevExpress.XtraEditors.Repository.RepositoryItem)

        Private _form As Control
        Public Property Form() As Control
            Get
                Return _form
            End Get
            Set(ByVal value As Control)
                _form = value
                If Not _initializing Then BuildBars()
            End Set
        End Property

        Private _initializing As Boolean
        Private ReadOnly _strips As New List(Of ToolStrip)

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            BuildBars()
        End Sub

        ''' <summary>Puts the bars on the form: menu bar, tool bars, status bar.</summary>
        Private Sub BuildBars()
            If _form Is Nothing Then Return
            For Each s In _strips
                _form.Controls.Remove(s)
                s.Dispose()
            Next
            _strips.Clear()
            For Each i As BarItem In Items
                i.Shown.Clear()
            Next
            Dim docks() As DockStyle = {DockStyle.Top, DockStyle.Bottom, DockStyle.Left, DockStyle.Right}
            For i As Integer = 0 To Math.Min(DockControls.Count, docks.Length) - 1
                DockControls(i).Dock = docks(i)
                ' No bar is hosted in the dock controls, so they stay hidden and empty, unlike
                ' DevExpress, which draws its docked bars inside them.
                DockControls(i).Visible = False
            Next

            ' Top bars in DockRow order; added last-first so that row 0 ends up topmost.
            Dim top As New List(Of Bar)
            ' Only the main menu and bars docked Top are built, besides the status bar; bars
            ' docked Left, Right, Bottom or Standalone, and floating bars, get no strip at all,
            ' unlike DevExpress, which shows them at their dock.
            For Each b As Bar In Bars
                If b IsNot StatusBar AndAlso (b Is MainMenu OrElse b.DockStyle = BarDockStyle.Top) Then top.Add(b)
            Next
            top.Sort(Function(a, b) If(a Is MainMenu, -1, If(b Is MainMenu, 1, a.DockRow.CompareTo(b.DockRow))))
            For i As Integer = top.Count - 1 To 0 Step -1
                Dim b = top(i)
                Dim strip As ToolStrip
                If b Is MainMenu Then
                    strip = New MenuStrip
                Else
                    strip = New ToolStrip
                    strip.GripStyle = ToolStripGripStyle.Hidden
                End If
                strip.Dock = DockStyle.Top
                strip.Text = b.Text
                FillStrip(strip, b.LinksPersistInfo, b Is MainMenu)
                AddStrip(strip)
                If b Is MainMenu AndAlso TypeOf _form Is Form Then CType(_form, Form).MainMenuStrip = CType(strip, MenuStrip)
            Next
            If StatusBar IsNot Nothing Then
                Dim ss As New StatusStrip
                ss.Text = StatusBar.Text
                ss.SizingGrip = False
                FillStrip(ss, StatusBar.LinksPersistInfo, False)
                AddStrip(ss)
            End If
        End Sub

        Private Sub AddStrip(ByVal strip As ToolStrip)
            strip.Font = New Font("Tahoma", 8.25!)   ' the bars' default font (items without an OwnFont)
            _strips.Add(strip)
            _form.Controls.Add(strip)
        End Sub

        Private Sub FillStrip(ByVal strip As ToolStrip, ByVal links As LinksInfo, ByVal isMenu As Boolean)
            For Each link As LinkPersistInfo In links
                If link.Item Is Nothing Then Continue For
                If link.BeginGroup AndAlso strip.Items.Count > 0 AndAlso Not isMenu Then strip.Items.Add(New ToolStripSeparator)
                strip.Items.Add(CreateShown(link, strip, isMenu))
            Next
        End Sub

        Private Function CreateShown(ByVal link As LinkPersistInfo, ByVal strip As ToolStrip, ByVal isMenu As Boolean) As ToolStripItem
            Dim item = link.Item
            Dim t As ToolStripItem
            If TypeOf item Is BarSubItem OrElse TypeOf item Is BarLinkContainerItem Then
                Dim children As LinksInfo = If(TypeOf item Is BarSubItem, CType(item, BarSubItem).LinksPersistInfo, CType(item, BarLinkContainerItem).LinksPersistInfo)
                Dim parent As ToolStripDropDownItem
                If isMenu Then parent = New ToolStripMenuItem Else parent = New ToolStripDropDownButton
                For Each child As LinkPersistInfo In children
                    If child.Item Is Nothing Then Continue For
                    If child.BeginGroup AndAlso parent.DropDownItems.Count > 0 Then parent.DropDownItems.Add(New ToolStripSeparator)
                    parent.DropDownItems.Add(CreateShown(child, strip, True))
                Next
                t = parent
            ElseIf TypeOf item Is BarEditItem Then
                Dim ei = CType(item, BarEditItem)
                If link.Width > 0 Then ei.Width = link.Width
                t = ei.CreateEditor()
            ElseIf TypeOf item Is BarStaticItem Then
                Dim si = CType(item, BarStaticItem)
                If TypeOf strip Is StatusStrip Then
                    Dim l As New ToolStripStatusLabel
                    l.Spring = si.AutoSize = BarStaticItemSize.Spring
                    t = l
                ElseIf isMenu Then
                    t = New ToolStripMenuItem
                Else
                    t = New ToolStripLabel
                End If
                Select Case si.TextAlignment
                    Case StringAlignment.Center : t.TextAlign = ContentAlignment.MiddleCenter
                    Case StringAlignment.Far : t.TextAlign = ContentAlignment.MiddleRight
                    Case Else : t.TextAlign = ContentAlignment.MiddleLeft
                End Select
            ElseIf isMenu Then
                Dim m As New ToolStripMenuItem
                If TypeOf item Is BarCheckItem Then m.CheckOnClick = True
                AddHandler m.Click, Sub(s, e)
                                        If TypeOf item Is BarCheckItem Then CType(item, BarCheckItem).Checked = m.Checked
                                        item.OnItemClick()
                                    End Sub
                t = m
            Else
                ' A BarCheckItem on a tool bar becomes a plain button here: a click does not
                ' toggle Checked, and UpdateShown shows no checked state on it, unlike DevExpress,
                ' where a check item toggles and draws pressed.
                Dim b As New ToolStripButton
                AddHandler b.Click, Sub(s, e) item.OnItemClick()
                t = b
            End If
            t.Name = item.Name
            t.Tag = item
            item.Shown.Add(t)
            item.UpdateShown(t)
            Return t
        End Function
    End Class

End Namespace
