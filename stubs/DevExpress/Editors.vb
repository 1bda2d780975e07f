' Stand-in for DevExpress.XtraEditors (text, memo, combo, lookup, check and radio editors): a plain Windows Forms
' replacement written for this program. Each editor derives the Windows Forms control that does its work, so
' Text, Focus, Enter, Leave, KeyDown, KeyUp, KeyPress and Validating are that control's own.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Friend Module EditorSupport

        Friend Function ToBorder(b As BorderStyles) As BorderStyle
            Select Case b
                Case BorderStyles.NoBorder : Return BorderStyle.None
                Case BorderStyles.Default, BorderStyles.Style3D : Return BorderStyle.Fixed3D
                Case Else : Return BorderStyle.FixedSingle
            End Select
        End Function

        ''' <summary>Focus to the next control in tab order (EnterMoveNextControl).</summary>
        Friend Sub MoveNext(c As Control)
            Dim f = c.FindForm()
            If f IsNot Nothing Then
                f.SelectNextControl(c, True, True, True, True)
            ElseIf c.Parent IsNot Nothing Then
                c.Parent.SelectNextControl(c, True, True, True, True)
            End If
        End Sub

        Friend Function ValuesEqual(a As Object, b As Object) As Boolean
            If a Is Nothing OrElse IsDBNull(a) Then Return b Is Nothing OrElse IsDBNull(b)
            If b Is Nothing OrElse IsDBNull(b) Then Return False
            If a.Equals(b) Then Return True
            Return String.Equals(a.ToString(), b.ToString())
        End Function

        ''' <summary>Font, colours (normal or disabled) onto a control; keeps what the appearance does not set.</summary>
        Friend Sub ApplyAppearance(c As Control, normal As AppearanceObject, disabled As AppearanceObject)
            Dim a = normal
            If Not c.Enabled AndAlso disabled IsNot Nothing Then
                Dim f = If(disabled.EffectiveFont, normal.EffectiveFont)
                If f IsNot Nothing Then c.Font = f
                Dim fc = If(disabled.EffectiveForeColor.IsEmpty, normal.EffectiveForeColor, disabled.EffectiveForeColor)
                If Not fc.IsEmpty Then c.ForeColor = fc
                Dim bc = If(disabled.EffectiveBackColor.IsEmpty, normal.EffectiveBackColor, disabled.EffectiveBackColor)
                If Not bc.IsEmpty AndAlso bc.A = 255 Then c.BackColor = bc
            Else
                a.ApplyTo(c)
            End If
        End Sub

        Private mToolTip As ToolTip

        Friend Sub SetToolTip(c As Control, text As String)
            If mToolTip Is Nothing Then mToolTip = New ToolTip()
            mToolTip.SetToolTip(c, text)
        End Sub
    End Module

    ' ------------------------------------------------------------------ TextEdit family

    ''' <summary>A text box with EditValue, masks and display formats.</summary>
    Public Class TextEdit
        Inherits TextBox

        Private ReadOnly mProperties As RepositoryItemTextEdit
        Private mEditValue As Object
        Private mUpdating As Boolean
        Private mMatcher As RegexPrefixMatcher
        Private mMatcherMask As String

        Public Event EditValueChanged As EventHandler

        Public Property EnterMoveNextControl As Boolean

        Public Sub New()
            mProperties = CreateProperties()
            AddHandler mProperties.PropertiesChanged, AddressOf OnPropertiesChanged
            ApplyProperties()
        End Sub

        Protected Overridable Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemTextEdit
        End Function

        Public ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return mProperties
            End Get
        End Property

        Private Sub OnPropertiesChanged(sender As Object, e As EventArgs)
            ApplyProperties()
        End Sub

        Protected Overridable Sub ApplyProperties()
            Dim p = mProperties
            ApplyAppearance(Me, p.Appearance, p.AppearanceDisabled)
            TextAlign = AppearanceObject.ToHorizontal(p.Appearance.EffectiveHAlignment, HorizontalAlignment.Left)
            MyBase.BorderStyle = ToBorder(p.BorderStyle)
            MyBase.ReadOnly = p.ReadOnly
            MyBase.CharacterCasing = p.CharacterCasing
            ' A MaxLength of 0 or less becomes 32767, the TextBox default, so text past that
            ' length is refused, unlike DevExpress, where 0 means no limit.
            MyBase.MaxLength = If(p.MaxLength > 0, p.MaxLength, 32767)
            MyBase.PasswordChar = p.PasswordChar
            ' AllowFocused False only takes the box out of the tab order in this stub; a click
            ' still focuses it, unlike DevExpress, where such an editor does not get focus.
            If Not p.AllowFocused Then TabStop = False
            ShowValue()
        End Sub

        Protected Overrides Sub OnEnabledChanged(e As EventArgs)
            MyBase.OnEnabledChanged(e)
            ApplyAppearance(Me, mProperties.Appearance, mProperties.AppearanceDisabled)
        End Sub

        ' ---- value and text ----

        Public Property EditValue As Object
            Get
                Return mEditValue
            End Get
            Set(value As Object)
                SetEditValue(value)
                ShowValue()
            End Set
        End Property

        Private Sub SetEditValue(value As Object)
            Dim changed = Not ValuesEqual(mEditValue, value) OrElse (mEditValue Is Nothing) <> (value Is Nothing)
            mEditValue = value
            If changed Then OnEditValueChanged(EventArgs.Empty)
        End Sub

        Protected Overridable Sub OnEditValueChanged(e As EventArgs)
            RaiseEvent EditValueChanged(Me, e)
        End Sub

        Private ReadOnly Property IsNumericMask As Boolean
            Get
                Return mProperties.Mask.MaskType = MaskType.Numeric AndAlso mProperties.Mask.EditMask <> ""
            End Get
        End Property

        ''' <summary>Text typed (or set) into a value: a number under a Numeric mask, else the text.</summary>
        Private Function ParseText(text As String) As Object
            If IsNumericMask Then
                Dim d As Decimal
                If NumericMask.TryParse(text, d) Then Return d
            End If
            Return text
        End Function

        ''' <summary>What the box shows while it is not being edited.</summary>
        Private Function DisplayText(v As Object) As String
            If v Is Nothing OrElse IsDBNull(v) Then Return ""
            Dim df = mProperties.DisplayFormat
            If IsNumericMask Then
                Dim d As Decimal
                If NumericMask.ToDecimal(v, d) Then
                    If df.FormatType <> FormatType.None AndAlso df.FormatString <> "" Then Return df.GetDisplayText(d)
                    Return NumericMask.Format(mProperties.Mask.EditMask, d)
                End If
                Return v.ToString()
            End If
            If df.FormatType <> FormatType.None AndAlso df.FormatString <> "" Then Return df.GetDisplayText(v)
            Return v.ToString()
        End Function

        ''' <summary>What the box shows while focused.</summary>
        Private Function EditText(v As Object) As String
            If v Is Nothing OrElse IsDBNull(v) Then Return ""
            If IsNumericMask Then
                Dim d As Decimal
                If NumericMask.ToDecimal(v, d) Then Return NumericMask.EditText(mProperties.Mask.EditMask, d)
                Return v.ToString()
            End If
            Dim ef = mProperties.EditFormat
            If ef.FormatType <> FormatType.None AndAlso ef.FormatString <> "" Then Return ef.GetDisplayText(v)
            Return v.ToString()
        End Function

        ''' <summary>Puts the value's text in the box (display or edit form).</summary>
        Private Sub ShowValue()
            Dim t = If(Focused, EditText(mEditValue), DisplayText(mEditValue))
            If t <> MyBase.Text Then
                mUpdating = True
                Try
                    MyBase.Text = t
                Finally
                    mUpdating = False
                End Try
            End If
        End Sub

        ''' <summary>Assigning Text parses it into EditValue, also when the shown text stays the same.</summary>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value
                If Not mUpdating Then SetEditValue(ParseText(MyBase.Text))
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            If Not mUpdating Then
                SetEditValue(ParseText(MyBase.Text))
                If Not Focused AndAlso (IsNumericMask OrElse mProperties.DisplayFormat.FormatType <> FormatType.None) Then ShowValue()
            End If
            MyBase.OnTextChanged(e)
        End Sub

        Protected Overrides Sub OnEnter(e As EventArgs)
            MyBase.OnEnter(e)
            If IsNumericMask OrElse mProperties.DisplayFormat.FormatType <> FormatType.None Then ShowValue() : SelectAll()
        End Sub

        Protected Overrides Sub OnLeave(e As EventArgs)
            ShowValueUnfocused()
            MyBase.OnLeave(e)
        End Sub

        Private Sub ShowValueUnfocused()
            Dim t = DisplayText(mEditValue)
            If t <> MyBase.Text Then
                mUpdating = True
                Try
                    MyBase.Text = t
                Finally
                    mUpdating = False
                End Try
            End If
        End Sub

        ' ---- keys ----

        Protected Overrides Function IsInputKey(keyData As Keys) As Boolean
            If EnterMoveNextControl AndAlso (keyData And Keys.KeyCode) = Keys.Enter AndAlso Not Multiline Then Return True
            Return MyBase.IsInputKey(keyData)
        End Function

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If Not e.Handled AndAlso EnterMoveNextControl AndAlso e.KeyCode = Keys.Enter AndAlso e.Modifiers = Keys.None AndAlso Not Multiline Then
                e.Handled = True
                e.SuppressKeyPress = True
                MoveNext(Me)
            End If
        End Sub

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If e.Handled OrElse MyBase.ReadOnly OrElse Char.IsControl(e.KeyChar) Then Return
            Dim mask = mProperties.Mask
            Dim ch = e.KeyChar
            If CharacterCasing = CharacterCasing.Upper Then ch = Char.ToUpper(ch)
            If CharacterCasing = CharacterCasing.Lower Then ch = Char.ToLower(ch)
            Dim t = MyBase.Text
            Dim st = Math.Min(SelectionStart, t.Length)
            Dim ln = Math.Min(SelectionLength, t.Length - st)
            ' Only Numeric and RegEx masks with an EditMask are enforced in this stub; every other
            ' mask type, DateTime or Simple for instance, lets any key through, unlike DevExpress,
            ' which enforces those masks too.
            If IsNumericMask Then
                If Not NumericMask.Accepts(mask.EditMask, t, st, ln, ch) Then e.Handled = True
            ElseIf mask.MaskType = MaskType.RegEx AndAlso mask.EditMask <> "" Then
                If mMatcherMask <> mask.EditMask Then
                    mMatcher = RegexPrefixMatcher.TryCreate(mask.EditMask)
                    mMatcherMask = mask.EditMask
                End If
                If mMatcher Is Nothing Then Return
                Dim result = t.Substring(0, st) & ch & t.Substring(st + ln)
                If Not mMatcher.IsPrefix(result) Then
                    e.Handled = True
                ElseIf st + ln = t.Length AndAlso mask.AutoComplete <> AutoCompleteType.None AndAlso mask.AutoComplete <> AutoCompleteType.Optimistic Then
                    Dim suffix = mMatcher.ForcedSuffix(result)
                    If suffix <> "" Then
                        e.Handled = True
                        MyBase.Text = result & suffix
                        SelectionStart = MyBase.Text.Length
                    End If
                End If
            End If
        End Sub
    End Class

    Public Class MemoEdit
        Inherits TextEdit

        Public Sub New()
            Multiline = True
            AcceptsReturn = True
            MyBase.ScrollBars = ScrollBars.Vertical
        End Sub

        Protected Overrides Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemMemoEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemMemoEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemMemoEdit)
            End Get
        End Property

        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            MyBase.ScrollBars = Properties.ScrollBars
        End Sub
    End Class

    ''' <summary>A text box with a drop-down button that shows Properties.PopupControl.</summary>
    Public Class PopupContainerEdit
        Inherits TextEdit

        Private ReadOnly mButton As New Button
        Private mDropDown As ToolStripDropDown
        Private mToolTip As String = ""

        Public Event QueryPopUp As CancelEventHandler
        Public Event QueryCloseUp As CancelEventHandler

        Public Property ToolTipIconType As ToolTipIconType

        Public Sub New()
            mButton.Dock = DockStyle.Right
            mButton.Width = 18
            mButton.TabStop = False
            mButton.FlatStyle = FlatStyle.Flat
            mButton.Cursor = Cursors.Default
            Controls.Add(mButton)
            AddHandler mButton.Click, AddressOf ButtonClicked
            AddHandler mButton.Paint, AddressOf ButtonPaint
        End Sub

        Private Sub ButtonPaint(sender As Object, e As PaintEventArgs)
            Dim cx = mButton.Width \ 2, cy = mButton.Height \ 2
            e.Graphics.FillPolygon(SystemBrushes.ControlText, {New Point(cx - 4, cy - 2), New Point(cx + 4, cy - 2), New Point(cx, cy + 2)})
        End Sub

        Protected Overrides Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemPopupContainerEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemPopupContainerEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemPopupContainerEdit)
            End Get
        End Property

        Public Property ToolTip As String
            Get
                Return mToolTip
            End Get
            Set(value As String)
                mToolTip = If(value, "")
                SetToolTip(Me, mToolTip)
            End Set
        End Property

        Private Sub ButtonClicked(sender As Object, e As EventArgs)
            If mDropDown IsNot Nothing AndAlso mDropDown.Visible Then ClosePopup() Else ShowPopup()
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            If e.KeyCode = Keys.F4 OrElse (e.Alt AndAlso e.KeyCode = Keys.Down) Then
                ShowPopup()
                e.Handled = True
                Return
            End If
            MyBase.OnKeyDown(e)
        End Sub

        Public Sub ShowPopup()
            Dim pc = Properties.PopupControl
            If pc Is Nothing Then Return
            Dim ce As New CancelEventArgs
            RaiseEvent QueryPopUp(Me, ce)
            If ce.Cancel Then Return
            If mDropDown Is Nothing Then
                mDropDown = New PopupDropDown With {.AutoClose = True, .Padding = Padding.Empty}
                AddHandler mDropDown.Closing, AddressOf DropDownClosing
            End If
            If mDropDown.Items.Count = 0 OrElse CType(mDropDown.Items(0), ToolStripControlHost).Control IsNot pc Then
                mDropDown.Items.Clear()
                Dim size = pc.Size
                pc.Visible = True
                Dim host As New ToolStripControlHost(pc) With {.AutoSize = False, .Margin = Padding.Empty, .Padding = Padding.Empty, .Size = size}
                mDropDown.Items.Add(host)
            Else
                mDropDown.Items(0).Size = pc.Size
            End If
            pc.Visible = True
            mDropDown.Show(Me, New Point(0, Height))
            pc.SelectNextControl(Nothing, True, True, True, False)
        End Sub

        Private Sub DropDownClosing(sender As Object, e As ToolStripDropDownClosingEventArgs)
            Dim ce As New CancelEventArgs
            RaiseEvent QueryCloseUp(Me, ce)
            If ce.Cancel AndAlso e.CloseReason <> ToolStripDropDownCloseReason.CloseCalled Then
                e.Cancel = True
            ElseIf e.CloseReason <> ToolStripDropDownCloseReason.AppClicked Then
                BeginInvoke(New MethodInvoker(Sub() Focus()))
            End If
        End Sub

        Public Sub ClosePopup()
            If mDropDown IsNot Nothing AndAlso mDropDown.Visible Then mDropDown.Close(ToolStripDropDownCloseReason.CloseCalled)
        End Sub

        ' The drop-down is a window of its own: it goes with its editor, not with a finalizer after the display is gone.
        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso mDropDown IsNot Nothing Then mDropDown.Dispose()
            MyBase.Dispose(disposing)
        End Sub

        ''' <summary>Mono's ToolStripDropDown keeps the keyboard (every key goes to it) after a Close() until it is
        ''' dismissed; once closed, the Escape key's path dismisses it and the keys reach the form again.</summary>
        Private Class PopupDropDown
            Inherits ToolStripDropDown

            Protected Overrides Sub OnClosed(e As ToolStripDropDownClosedEventArgs)
                MyBase.OnClosed(e)
                ProcessDialogKey(Keys.Escape)
            End Sub
        End Class
    End Class

    ''' <summary>The panel a PopupContainerEdit drops down. Hidden until a popup shows it.</summary>
    Public Class PopupContainerControl
        Inherits Panel
        Implements ISupportInitialize

        Public Sub New()
            Visible = False
            BorderStyle = BorderStyle.FixedSingle
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If Not (TypeOf Parent Is ToolStrip) Then Visible = False
        End Sub
    End Class

    ' ------------------------------------------------------------------ ComboBoxEdit and LookUpEdit

    ''' <summary>A combo box over Properties.Items; EditValue is the chosen item (or the typed text).</summary>
    Public Class ComboBoxEdit
        Inherits ComboBox

        Private ReadOnly mProperties As New RepositoryItemComboBox
        Private mEditValue As Object
        Private mSyncing As Boolean

        Public Event EditValueChanged As EventHandler

        Public Property EnterMoveNextControl As Boolean

        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDown
            AddHandler mProperties.PropertiesChanged, AddressOf OnPropertiesChanged
            ApplyProperties()
        End Sub

        Public ReadOnly Property Properties As RepositoryItemComboBox
            Get
                Return mProperties
            End Get
        End Property

        Private Sub OnPropertiesChanged(sender As Object, e As EventArgs)
            ApplyProperties()
        End Sub

        Private Sub ApplyProperties()
            Dim p = mProperties
            ApplyAppearance(Me, p.Appearance, p.AppearanceDisabled)
            MaxDropDownItems = Math.Max(1, p.DropDownRows)
            ' Rebuild the list when Properties.Items changed; keep the value.
            Dim same = MyBase.Items.Count = p.Items.Count
            If same Then
                For i = 0 To p.Items.Count - 1
                    If MyBase.Items(i) IsNot p.Items(i) Then same = False : Exit For
                Next
            End If
            If Not same Then
                mSyncing = True
                Try
                    Dim keep = mEditValue
                    MyBase.Items.Clear()
                    For Each it In p.Items
                        MyBase.Items.Add(it)
                    Next
                    ShowEditValue(keep)
                Finally
                    mSyncing = False
                End Try
            End If
        End Sub

        Protected Overrides Sub OnEnabledChanged(e As EventArgs)
            MyBase.OnEnabledChanged(e)
            ApplyAppearance(Me, mProperties.Appearance, mProperties.AppearanceDisabled)
        End Sub

        Private Function IndexOfValue(v As Object) As Integer
            If v Is Nothing OrElse IsDBNull(v) Then Return -1
            For i = 0 To MyBase.Items.Count - 1
                If ValuesEqual(MyBase.Items(i), v) Then Return i
            Next
            Return -1
        End Function

        Private Sub ShowEditValue(v As Object)
            Dim idx = IndexOfValue(v)
            If idx >= 0 Then
                If SelectedIndex <> idx Then SelectedIndex = idx
            Else
                If SelectedIndex <> -1 Then SelectedIndex = -1
                MyBase.Text = If(v Is Nothing OrElse IsDBNull(v), "", v.ToString())
            End If
        End Sub

        Private Sub SetEditValue(v As Object)
            Dim changed = Not ValuesEqual(mEditValue, v)
            mEditValue = v
            If changed Then RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        Public Property EditValue As Object
            Get
                Return mEditValue
            End Get
            Set(value As Object)
                mSyncing = True
                Try
                    ShowEditValue(value)
                Finally
                    mSyncing = False
                End Try
                SetEditValue(value)
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                EditValue = value
            End Set
        End Property

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            If Not mSyncing AndAlso SelectedIndex >= 0 Then SetEditValue(MyBase.Items(SelectedIndex))
            MyBase.OnSelectedIndexChanged(e)
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            If Not mSyncing AndAlso SelectedIndex < 0 AndAlso Focused Then SetEditValue(MyBase.Text)
            MyBase.OnTextChanged(e)
        End Sub

        Protected Overrides Function IsInputKey(keyData As Keys) As Boolean
            If EnterMoveNextControl AndAlso (keyData And Keys.KeyCode) = Keys.Enter Then Return True
            Return MyBase.IsInputKey(keyData)
        End Function

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.Handled Then Return
            If mProperties.ReadOnly AndAlso (e.KeyCode = Keys.Up OrElse e.KeyCode = Keys.Down OrElse e.KeyCode = Keys.Delete) Then
                e.Handled = True
            ElseIf EnterMoveNextControl AndAlso e.KeyCode = Keys.Enter AndAlso Not DroppedDown Then
                e.Handled = True
                e.SuppressKeyPress = True
                MoveNext(Me)
            End If
        End Sub

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If e.Handled OrElse Char.IsControl(e.KeyChar) Then Return
            If mProperties.ReadOnly OrElse mProperties.TextEditStyle <> TextEditStyles.Standard Then
                e.Handled = True
                Return
            End If
            ' Only Upper casing is applied to typed keys here; CharacterCasing Lower leaves the
            ' text as typed, unlike DevExpress, which lowers it.
            If mProperties.CharacterCasing = CharacterCasing.Upper AndAlso Char.IsLower(e.KeyChar) Then
                e.Handled = True
                SelectedText = Char.ToUpper(e.KeyChar).ToString()
            End If
        End Sub

        Protected Overrides Sub OnDropDown(e As EventArgs)
            MyBase.OnDropDown(e)
            If mProperties.ReadOnly Then BeginInvoke(New MethodInvoker(Sub() DroppedDown = False))
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If mProperties.TextEditStyle <> TextEditStyles.Standard AndAlso Not mProperties.ReadOnly AndAlso Not DroppedDown Then DroppedDown = True
        End Sub
    End Class

    ''' <summary>One row of a LookUpEdit's list.</summary>
    Friend Class LookUpRow
        Public Row As DataRowView
        Public Display As String
        Public Overrides Function ToString() As String
            Return Display
        End Function
    End Class

    ''' <summary>A drop-down list of Properties.DataSource's rows: shows DisplayMember, EditValue is ValueMember.</summary>
    Public Class LookUpEdit
        Inherits ComboBox

        Private ReadOnly mProperties As New RepositoryItemLookUpEdit
        Private mEditValue As Object
        Private mSyncing As Boolean

        Public Event EditValueChanged As EventHandler

        Public Property EnterMoveNextControl As Boolean

        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDownList
            DrawMode = DrawMode.OwnerDrawFixed
            AddHandler mProperties.PropertiesChanged, AddressOf OnPropertiesChanged
            ApplyProperties()
        End Sub

        Public ReadOnly Property Properties As RepositoryItemLookUpEdit
            Get
                Return mProperties
            End Get
        End Property

        Private mSource As Object
        Private mSourceRows As Integer = -1
        Private mDisplayMember As String
        Private mValueMember As String

        Private Sub OnPropertiesChanged(sender As Object, e As EventArgs)
            ApplyProperties()
        End Sub

        Private Sub ApplyProperties()
            Dim p = mProperties
            ApplyAppearance(Me, p.Appearance, p.AppearanceDisabled)
            Dim v = p.SourceView()
            Dim n = If(v Is Nothing, -1, v.Count)
            If mSource IsNot p.DataSource OrElse mSourceRows <> n OrElse mDisplayMember <> p.DisplayMember OrElse mValueMember <> p.ValueMember Then
                ReloadRows()
            End If
        End Sub

        ''' <summary>Refills the list from the data source and selects the row of EditValue.</summary>
        Private Sub ReloadRows()
            Dim p = mProperties
            Dim v = p.SourceView()
            mSource = p.DataSource
            mSourceRows = If(v Is Nothing, -1, v.Count)
            mDisplayMember = p.DisplayMember
            mValueMember = p.ValueMember
            mSyncing = True
            Try
                MyBase.Items.Clear()
                If v IsNot Nothing Then
                    Dim dc = p.DisplayColumn(v)
                    Dim has = v.Table.Columns.Contains(dc)
                    For Each r As DataRowView In v
                        MyBase.Items.Add(New LookUpRow With {.Row = r, .Display = If(has, r(dc).ToString(), "")})
                    Next
                End If
                SelectedIndex = IndexOfValue(mEditValue)
            Finally
                mSyncing = False
            End Try
        End Sub

        Private Function IndexOfValue(value As Object) As Integer
            If value Is Nothing OrElse IsDBNull(value) Then Return -1
            Dim v = mProperties.SourceView()
            If v Is Nothing Then Return -1
            Dim vc = mProperties.ValueColumn(v)
            If Not v.Table.Columns.Contains(vc) Then Return -1
            For i = 0 To MyBase.Items.Count - 1
                If RepositoryItemLookUpEditBase.KeysEqual(CType(MyBase.Items(i), LookUpRow).Row(vc), value) Then Return i
            Next
            Return -1
        End Function

        Private Function ValueOf(index As Integer) As Object
            Dim v = mProperties.SourceView()
            If index < 0 OrElse v Is Nothing Then Return Nothing
            Dim vc = mProperties.ValueColumn(v)
            Return CType(MyBase.Items(index), LookUpRow).Row(vc)
        End Function

        Private Sub SetEditValue(value As Object)
            Dim changed = Not ValuesEqual(mEditValue, value) OrElse (mEditValue Is Nothing) <> (value Is Nothing)
            mEditValue = value
            If changed Then RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        Public Property EditValue As Object
            Get
                Return mEditValue
            End Get
            Set(value As Object)
                ApplyProperties()
                mSyncing = True
                Try
                    Dim idx = IndexOfValue(value)
                    If SelectedIndex <> idx Then SelectedIndex = idx
                Finally
                    mSyncing = False
                End Try
                SetEditValue(value)
                Invalidate()
            End Set
        End Property

        ''' <summary>The display text of the row of EditValue ("" when none).</summary>
        Public Overrides Property Text As String
            Get
                If SelectedIndex >= 0 Then Return CType(MyBase.Items(SelectedIndex), LookUpRow).Display
                Return ""
            End Get
            Set(value As String)
                ApplyProperties()
                If String.IsNullOrEmpty(value) Then
                    EditValue = Nothing
                    Return
                End If
                For i = 0 To MyBase.Items.Count - 1
                    If CType(MyBase.Items(i), LookUpRow).Display = value Then EditValue = ValueOf(i) : Return
                Next
                Dim idx = IndexOfValue(value)
                EditValue = If(idx >= 0, ValueOf(idx), Nothing)
            End Set
        End Property

        ''' <summary>A field of the row of EditValue.</summary>
        Public Function GetColumnValue(fieldName As String) As Object
            Dim r = CType(mProperties.GetDataSourceRowByKeyValue(mEditValue), DataRowView)
            If r Is Nothing OrElse Not r.Row.Table.Columns.Contains(fieldName) Then Return Nothing
            Return r(fieldName)
        End Function

        Public Sub ClosePopup()
            DroppedDown = False
        End Sub

        Public Sub ShowPopup()
            DroppedDown = True
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            If Not mSyncing AndAlso SelectedIndex >= 0 Then SetEditValue(ValueOf(SelectedIndex))
            MyBase.OnSelectedIndexChanged(e)
        End Sub

        Protected Overrides Sub OnEnabledChanged(e As EventArgs)
            MyBase.OnEnabledChanged(e)
            ApplyAppearance(Me, mProperties.Appearance, mProperties.AppearanceDisabled)
        End Sub

        Protected Overrides Sub OnDropDown(e As EventArgs)
            ApplyProperties()
            MyBase.OnDropDown(e)
            If mProperties.ReadOnly Then BeginInvoke(New MethodInvoker(Sub() DroppedDown = False))
            ' Wide enough for the columns shown.
            Dim w = 0
            For Each c In VisibleColumns()
                w += ColumnWidth(c)
            Next
            If mProperties.PopupWidth > w Then w = mProperties.PopupWidth
            DropDownWidth = Math.Max(Width, w)
        End Sub

        Private Function VisibleColumns() As List(Of LookUpColumnInfo)
            Dim v = mProperties.SourceView()
            Dim list As New List(Of LookUpColumnInfo)
            For Each c In mProperties.Columns
                If c.Visible AndAlso v IsNot Nothing AndAlso v.Table.Columns.Contains(If(c.FieldName, "")) Then list.Add(c)
            Next
            Return list
        End Function

        Private Function ColumnWidth(c As LookUpColumnInfo) As Integer
            Return Math.Max(40, If(c.Width > 0, c.Width * 2, 80))
        End Function

        ''' <summary>The list shows each row's lookup columns side by side; the box shows the display text.</summary>
        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 AndAlso e.Index < MyBase.Items.Count Then
                Dim item = CType(MyBase.Items(e.Index), LookUpRow)
                Dim color = If((e.State And DrawItemState.Selected) = DrawItemState.Selected, SystemColors.HighlightText, ForeColor)
                Dim cols = VisibleColumns()
                Dim inBox = (e.State And DrawItemState.ComboBoxEdit) = DrawItemState.ComboBoxEdit
                ' The drop-down list draws no row of column captions above the columns, unlike a
                ' DevExpress lookup popup, which shows a header by default.
                If inBox OrElse cols.Count = 0 Then
                    TextRenderer.DrawText(e.Graphics, item.Display, e.Font, e.Bounds, color, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter)
                Else
                    Dim x = e.Bounds.X
                    For Each c In cols
                        Dim w = ColumnWidth(c)
                        Dim r As New Rectangle(x, e.Bounds.Y, w, e.Bounds.Height)
                        TextRenderer.DrawText(e.Graphics, item.Row(c.FieldName).ToString(), e.Font, r, color,
                                              TextFormatFlags.Left Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
                        x += w
                    Next
                End If
            End If
            e.DrawFocusRectangle()
            MyBase.OnDrawItem(e)
        End Sub

        Protected Overrides Sub OnFontChanged(e As EventArgs)
            MyBase.OnFontChanged(e)
            ItemHeight = Font.Height + 2
        End Sub

        Protected Overrides Function IsInputKey(keyData As Keys) As Boolean
            If EnterMoveNextControl AndAlso (keyData And Keys.KeyCode) = Keys.Enter Then Return True
            Return MyBase.IsInputKey(keyData)
        End Function

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.Handled Then Return
            If mProperties.ReadOnly AndAlso (e.KeyCode = Keys.Up OrElse e.KeyCode = Keys.Down) Then
                e.Handled = True
            ElseIf e.KeyCode = Keys.Delete AndAlso Not mProperties.ReadOnly Then
                EditValue = Nothing
                e.Handled = True
            ElseIf EnterMoveNextControl AndAlso e.KeyCode = Keys.Enter AndAlso Not DroppedDown Then
                e.Handled = True
                e.SuppressKeyPress = True
                MoveNext(Me)
            End If
        End Sub

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            If mProperties.ReadOnly Then e.Handled = True : Return
            MyBase.OnKeyPress(e)
        End Sub
    End Class

    ' ------------------------------------------------------------------ CheckEdit and RadioGroup

    Public Class CheckEdit
        Inherits CheckBox

        Private ReadOnly mProperties As New RepositoryItemCheckEdit

        Public Event EditValueChanged As EventHandler

        Public Sub New()
            AddHandler mProperties.PropertiesChanged, AddressOf OnPropertiesChanged
            ApplyProperties()
        End Sub

        Public ReadOnly Property Properties As RepositoryItemCheckEdit
            Get
                Return mProperties
            End Get
        End Property

        Private Sub OnPropertiesChanged(sender As Object, e As EventArgs)
            ApplyProperties()
        End Sub

        Private Sub ApplyProperties()
            ApplyAppearance(Me, mProperties.Appearance, mProperties.AppearanceDisabled)
            MyBase.Text = mProperties.Caption
            AutoCheck = Not mProperties.ReadOnly
        End Sub

        Public Property EditValue As Object
            Get
                If CheckState = CheckState.Indeterminate Then Return mProperties.ValueGrayed
                Return If(Checked, mProperties.ValueChecked, mProperties.ValueUnchecked)
            End Get
            Set(value As Object)
                If ValuesEqual(value, mProperties.ValueChecked) Then
                    CheckState = CheckState.Checked
                ElseIf ValuesEqual(value, mProperties.ValueUnchecked) Then
                    CheckState = CheckState.Unchecked
                ElseIf TypeOf value Is Boolean Then
                    Checked = CBool(value)
                Else
                    CheckState = If(mProperties.NullStyle = StyleIndeterminate.Unchecked OrElse mProperties.NullStyle = StyleIndeterminate.Inactive,
                                    CheckState.Unchecked, CheckState.Indeterminate)
                End If
            End Set
        End Property

        Protected Overrides Sub OnCheckStateChanged(e As EventArgs)
            MyBase.OnCheckStateChanged(e)
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>A row of radio buttons built from Properties.Items; EditValue is the chosen item's Value
    ''' (kept when it is set before the items exist).</summary>
    Public Class RadioGroup
        Inherits Panel

        Private ReadOnly mProperties As New RepositoryItemRadioGroup
        Private ReadOnly mButtons As New List(Of RadioButton)
        Private mEditValue As Object
        Private mSelectedIndex As Integer = -1
        Private mBuiltFor As New List(Of RadioGroupItem)
        Private mSyncing As Boolean

        Public Event SelectedIndexChanged As EventHandler
        Public Event EditValueChanged As EventHandler

        Public Property EnterMoveNextControl As Boolean

        Public Sub New()
            AddHandler mProperties.PropertiesChanged, AddressOf OnPropertiesChanged
            ApplyProperties()
        End Sub

        Public ReadOnly Property Properties As RepositoryItemRadioGroup
            Get
                Return mProperties
            End Get
        End Property

        Private Sub OnPropertiesChanged(sender As Object, e As EventArgs)
            ApplyProperties()
        End Sub

        Private Sub ApplyProperties()
            ApplyAppearance(Me, mProperties.Appearance, mProperties.AppearanceDisabled)
            MyBase.BorderStyle = ToBorder(mProperties.BorderStyle)
            If Not mBuiltFor.SequenceEqual(mProperties.Items) Then BuildButtons()
            For Each b In mButtons
                b.AutoCheck = Not mProperties.ReadOnly
            Next
        End Sub

        Private Sub BuildButtons()
            SuspendLayout()
            For Each b In mButtons
                Controls.Remove(b)
                b.Dispose()
            Next
            mButtons.Clear()
            mBuiltFor = mProperties.Items.ToList()
            For i = 0 To mProperties.Items.Count - 1
                Dim b As New RadioButton With {.Text = mProperties.Items(i).Description, .Tag = i, .AutoSize = False, .TabStop = (i = 0)}
                AddHandler b.CheckedChanged, AddressOf ButtonCheckedChanged
                mButtons.Add(b)
                Controls.Add(b)
            Next
            ResumeLayout()
            mSelectedIndex = -2
            ShowIndex(IndexOfValue(mEditValue), False)
        End Sub

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            Dim n = mButtons.Count
            If n = 0 Then Return
            Dim r = ClientRectangle
            If r.Width >= r.Height * 2 OrElse r.Height < 40 Then
                Dim w = r.Width \ n
                For i = 0 To n - 1
                    mButtons(i).SetBounds(r.X + i * w + 2, r.Y, w - 2, r.Height)
                Next
            Else
                Dim h = r.Height \ n
                For i = 0 To n - 1
                    mButtons(i).SetBounds(r.X + 2, r.Y + i * h, r.Width - 4, h)
                Next
            End If
        End Sub

        Private Function IndexOfValue(value As Object) As Integer
            For i = 0 To mProperties.Items.Count - 1
                If ValuesEqual(mProperties.Items(i).Value, value) Then Return i
            Next
            Return -1
        End Function

        Private Sub ButtonCheckedChanged(sender As Object, e As EventArgs)
            Dim b = CType(sender, RadioButton)
            If b.Checked AndAlso Not mSyncing Then
                Dim i = CInt(b.Tag)
                ShowIndex(i, True)
                SetValue(mProperties.Items(i).Value)
            End If
        End Sub

        ''' <summary>Checks button index (none for -1); raises SelectedIndexChanged when asked and it changed.</summary>
        Private Sub ShowIndex(index As Integer, raise As Boolean)
            Dim changed = index <> mSelectedIndex
            mSelectedIndex = index
            mSyncing = True
            Try
                For i = 0 To mButtons.Count - 1
                    If mButtons(i).Checked <> (i = index) Then mButtons(i).Checked = (i = index)
                Next
            Finally
                mSyncing = False
            End Try
            If changed AndAlso raise Then RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
        End Sub

        Private Sub SetValue(value As Object)
            Dim changed = Not ValuesEqual(mEditValue, value)
            mEditValue = value
            If changed Then RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        Public Property SelectedIndex As Integer
            Get
                Return mSelectedIndex
            End Get
            Set(value As Integer)
                If value < -1 OrElse value >= mProperties.Items.Count Then value = -1
                ShowIndex(value, True)
                SetValue(If(value >= 0, mProperties.Items(value).Value, Nothing))
            End Set
        End Property

        Public Property EditValue As Object
            Get
                Return mEditValue
            End Get
            Set(value As Object)
                ShowIndex(IndexOfValue(value), True)
                SetValue(value)
            End Set
        End Property
    End Class

    ' ------------------------------------------------------------------ labels, buttons, pictures, lists

    Public Enum LabelAutoSizeMode
        [Default]
        None
        Horizontal
        Vertical
    End Enum

    Public Class LabelControl
        Inherits Label

        Private WithEvents mAppearance As New AppearanceObject
        Private mSuperTip As SuperToolTip
        Private mBorderStyle As BorderStyles = BorderStyles.Default

        Private mAutoSizeMode As LabelAutoSizeMode = LabelAutoSizeMode.Default

        ''' <summary>Default (and Horizontal) size the label to its text (left edge kept), as the designer laid it
        ''' out; None keeps the Size the designer gave.</summary>
        Public Property AutoSizeMode As LabelAutoSizeMode
            Get
                Return mAutoSizeMode
            End Get
            Set(value As LabelAutoSizeMode)
                mAutoSizeMode = value
                ' Vertical turns AutoSize off here, so the label keeps its designer size, unlike
                ' DevExpress, where Vertical wraps the text and grows the height to fit it while
                ' keeping the width.
                AutoSize = (value = LabelAutoSizeMode.Default OrElse value = LabelAutoSizeMode.Horizontal)
            End Set
        End Property

        Public Sub New()
            AutoSize = True
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
            Get
                Return mAppearance
            End Get
        End Property

        Private Sub mAppearance_Changed(sender As Object, e As EventArgs) Handles mAppearance.Changed
            mAppearance.ApplyTo(Me)
            TextAlign = AppearanceObject.ToContent(mAppearance.EffectiveHAlignment, ContentAlignment.MiddleLeft)
        End Sub

        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return mBorderStyle
            End Get
            Set(value As BorderStyles)
                mBorderStyle = value
                MyBase.BorderStyle = If(value = BorderStyles.Default OrElse value = BorderStyles.NoBorder, System.Windows.Forms.BorderStyle.None, ToBorder(value))
            End Set
        End Property

        Public Property SuperTip As SuperToolTip
            Get
                Return mSuperTip
            End Get
            Set(value As SuperToolTip)
                mSuperTip = value
                SetToolTip(Me, If(value Is Nothing, "", value.ToString()))
            End Set
        End Property

    End Class

    Public Class SimpleButton
        Inherits Button

        Private WithEvents mAppearance As New AppearanceObject
        Private mSuperTip As SuperToolTip

        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        ''' <summary>
        ''' ButtonStyle and LookAndFeel are kept but never applied, so the button always draws as a
        ''' standard Windows Forms button, unlike DevExpress, which draws in the chosen style.
        ''' </summary>
        Public Property ButtonStyle As BorderStyles = BorderStyles.Default

        Public Sub New()
            UseVisualStyleBackColor = True
            ' The caption on one line, cut where it does not fit, as DevExpress draws it: Mono's button wraps a
            ' long caption and, too low for two lines, draws none. Mono keeps its button's text flags in this field.
            Dim flags = GetType(ButtonBase).GetField("text_format_flags", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            If flags IsNot Nothing Then flags.SetValue(Me, CType(flags.GetValue(Me), TextFormatFlags) Or TextFormatFlags.SingleLine Or TextFormatFlags.EndEllipsis)
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
            Get
                Return mAppearance
            End Get
        End Property

        Private Sub mAppearance_Changed(sender As Object, e As EventArgs) Handles mAppearance.Changed
            mAppearance.ApplyTo(Me)
        End Sub

        Public Shadows Property Image As Image
            Get
                Return MyBase.Image
            End Get
            Set(value As Image)
                MyBase.Image = value
                If value IsNot Nothing Then
                    ImageAlign = ContentAlignment.MiddleLeft
                    TextImageRelation = TextImageRelation.ImageBeforeText
                End If
            End Set
        End Property

        Public Property SuperTip As SuperToolTip
            Get
                Return mSuperTip
            End Get
            Set(value As SuperToolTip)
                mSuperTip = value
                SetToolTip(Me, If(value Is Nothing, "", value.ToString()))
            End Set
        End Property
    End Class

    Public Class PictureEdit
        Inherits PictureBox

        Private ReadOnly mProperties As New RepositoryItemPictureEdit

        Public Sub New()
            AddHandler mProperties.PropertiesChanged, AddressOf OnPropertiesChanged
        End Sub

        Public ReadOnly Property Properties As RepositoryItemPictureEdit
            Get
                Return mProperties
            End Get
        End Property

        Private Sub OnPropertiesChanged(sender As Object, e As EventArgs)
            Select Case mProperties.SizeMode
                ' Squeeze maps to Zoom here, so a small image is enlarged to fill the box, unlike
                ' DevExpress, where Squeeze only shrinks an image larger than the box and shows a
                ' smaller one at its own size.
                Case PictureSizeMode.Zoom, PictureSizeMode.Squeeze : SizeMode = PictureBoxSizeMode.Zoom
                Case PictureSizeMode.Stretch : SizeMode = PictureBoxSizeMode.StretchImage
                Case Else : SizeMode = PictureBoxSizeMode.Normal
            End Select
            BorderStyle = If(mProperties.BorderStyle = BorderStyles.NoBorder, BorderStyle.None, BorderStyle.FixedSingle)
        End Sub
    End Class

    Public Class ListBoxControl
        Inherits ListBox
        Implements ISupportInitialize

        Private WithEvents mAppearance As New AppearanceObject

        Public ReadOnly Property Appearance As AppearanceObject
            Get
                Return mAppearance
            End Get
        End Property

        Private Sub mAppearance_Changed(sender As Object, e As EventArgs) Handles mAppearance.Changed
            mAppearance.ApplyTo(Me)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
