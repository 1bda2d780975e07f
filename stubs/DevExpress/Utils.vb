' Stand-in for DevExpress.Utils (appearances, formats, tooltips, image collection): a plain Windows Forms
' replacement written for this program.
Imports System.ComponentModel

Namespace DevExpress.Utils

    Public Enum HorzAlignment
        [Default]
        Near
        Center
        Far
    End Enum

    Public Enum FormatType
        None
        Numeric
        DateTime
        Custom
    End Enum

    Public Enum DefaultBoolean
        [True]
        [False]
        [Default]
    End Enum

    Public Enum WordWrap
        [Default]
        Wrap
        NoWrap
    End Enum

    Public Enum ToolTipIconType
        None
        Application
        Asterisk
        [Error]
        Exclamation
        Hand
        Information
        Question
        Warning
        WindLogo
    End Enum

    ''' <summary>Which of an appearance's settings are in force.</summary>
    Public Class AppearanceOptions
        Friend Owner As AppearanceObject
        Private mUseFont, mUseTextOptions, mUseForeColor, mUseBackColor As Boolean

        Public Property UseFont As Boolean
            Get
                Return mUseFont
            End Get
            Set(value As Boolean)
                mUseFont = value : Owner.OnChanged()
            End Set
        End Property

        Public Property UseTextOptions As Boolean
            Get
                Return mUseTextOptions
            End Get
            Set(value As Boolean)
                mUseTextOptions = value : Owner.OnChanged()
            End Set
        End Property

        Public Property UseForeColor As Boolean
            Get
                Return mUseForeColor
            End Get
            Set(value As Boolean)
                mUseForeColor = value : Owner.OnChanged()
            End Set
        End Property

        Public Property UseBackColor As Boolean
            Get
                Return mUseBackColor
            End Get
            Set(value As Boolean)
                mUseBackColor = value : Owner.OnChanged()
            End Set
        End Property
    End Class

    Public Class TextOptions
        Friend Owner As AppearanceObject
        Private mHAlignment As HorzAlignment = HorzAlignment.Default
        Private mWordWrap As WordWrap = WordWrap.Default

        Public Property HAlignment As HorzAlignment
            Get
                Return mHAlignment
            End Get
            Set(value As HorzAlignment)
                mHAlignment = value : Owner.OnChanged()
            End Set
        End Property

        Public Property WordWrap As WordWrap
            Get
                Return mWordWrap
            End Get
            Set(value As WordWrap)
                mWordWrap = value : Owner.OnChanged()
            End Set
        End Property
    End Class

    ''' <summary>Font, colours and text alignment of a control part. Owners listen to Changed and apply it.</summary>
    Public Class AppearanceObject
        Private mFont As Font
        Private mForeColor As Color = Color.Empty
        Private mBackColor As Color = Color.Empty
        Private mBackColor2 As Color = Color.Empty
        Private ReadOnly mOptions As New AppearanceOptions
        Private ReadOnly mTextOptions As New TextOptions

        Public Event Changed As EventHandler

        Public Sub New()
            mOptions.Owner = Me
            mTextOptions.Owner = Me
        End Sub

        Friend Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Public Property Font As Font
            Get
                Return mFont
            End Get
            Set(value As Font)
                ' Setting Font, ForeColor, BackColor or a TextOptions value here leaves the
                ' matching Options.Use flag as it was, unlike DevExpress, which switches that flag
                ' on when the value is set; until UseFont is set, EffectiveFont gives Nothing even
                ' with a font assigned.
                mFont = value : OnChanged()
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return mForeColor
            End Get
            Set(value As Color)
                mForeColor = value : OnChanged()
            End Set
        End Property

        Public Property BackColor As Color
            Get
                Return mBackColor
            End Get
            Set(value As Color)
                mBackColor = value : OnChanged()
            End Set
        End Property

        Public Property BackColor2 As Color
            Get
                Return mBackColor2
            End Get
            Set(value As Color)
                mBackColor2 = value : OnChanged()
            End Set
        End Property

        Public ReadOnly Property Options As AppearanceOptions
            Get
                Return mOptions
            End Get
        End Property

        Public ReadOnly Property TextOptions As TextOptions
            Get
                Return mTextOptions
            End Get
        End Property

        ''' <summary>The font in force (Nothing when the appearance does not set one).</summary>
        Friend ReadOnly Property EffectiveFont As Font
            Get
                If mFont IsNot Nothing AndAlso mOptions.UseFont Then Return mFont
                Return Nothing
            End Get
        End Property

        Friend ReadOnly Property EffectiveForeColor As Color
            Get
                If mOptions.UseForeColor Then Return mForeColor
                Return Color.Empty
            End Get
        End Property

        Friend ReadOnly Property EffectiveBackColor As Color
            Get
                If mOptions.UseBackColor Then Return mBackColor
                Return Color.Empty
            End Get
        End Property

        ''' <summary>Horizontal alignment in force, or Default.</summary>
        Friend ReadOnly Property EffectiveHAlignment As HorzAlignment
            Get
                If mOptions.UseTextOptions Then Return mTextOptions.HAlignment
                Return HorzAlignment.Default
            End Get
        End Property

        ''' <summary>Font, fore and back colour onto a Windows Forms control, where set.</summary>
        Public Sub ApplyTo(c As Control)
            Dim f = EffectiveFont
            If f IsNot Nothing Then c.Font = f
            Dim fc = EffectiveForeColor
            If Not fc.IsEmpty Then c.ForeColor = fc
            Dim bc = EffectiveBackColor
            ' Only an opaque back colour is copied, because most Windows Forms controls reject a
            ' transparent BackColor; BackColor2 is never used, whereas DevExpress paints a
            ' gradient from BackColor to BackColor2.
            If Not bc.IsEmpty AndAlso bc.A = 255 Then c.BackColor = bc
        End Sub

        Friend Shared Function ToHorizontal(h As HorzAlignment, dflt As HorizontalAlignment) As HorizontalAlignment
            Select Case h
                Case HorzAlignment.Near : Return HorizontalAlignment.Left
                Case HorzAlignment.Center : Return HorizontalAlignment.Center
                Case HorzAlignment.Far : Return HorizontalAlignment.Right
                Case Else : Return dflt
            End Select
        End Function

        Friend Shared Function ToContent(h As HorzAlignment, dflt As ContentAlignment) As ContentAlignment
            Select Case h
                Case HorzAlignment.Near : Return ContentAlignment.MiddleLeft
                Case HorzAlignment.Center : Return ContentAlignment.MiddleCenter
                Case HorzAlignment.Far : Return ContentAlignment.MiddleRight
                Case Else : Return dflt
            End Select
        End Function
    End Class

    ''' <summary>How a value is turned into display text.</summary>
    Public Class FormatInfo
        Private mFormatType As FormatType = FormatType.None
        Private mFormatString As String = ""

        Public Event Changed As EventHandler

        Public Property FormatType As FormatType
            Get
                Return mFormatType
            End Get
            Set(value As FormatType)
                mFormatType = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property FormatString As String
            Get
                Return mFormatString
            End Get
            Set(value As String)
                mFormatString = If(value, "") : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>The value as text, by FormatType and FormatString ("n2", "#,##0.00", "dd/MM/yyyy"...).
        ''' Text values are shown as they are.</summary>
        Public Function GetDisplayText(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If mFormatType = FormatType.None OrElse mFormatString = "" Then Return value.ToString()
            If TypeOf value Is String OrElse Not TypeOf value Is IFormattable Then Return value.ToString()
            Try
                If mFormatString.Contains("{") Then Return String.Format(mFormatString, value)
                Return CType(value, IFormattable).ToString(mFormatString, Nothing)
            Catch ex As FormatException
                Return value.ToString()
            End Try
        End Function
    End Class

    Public MustInherit Class BaseToolTipItem
        Public Property Text As String = ""
        Public Property LeftIndent As Integer
    End Class

    Public Class ToolTipItem
        Inherits BaseToolTipItem
    End Class

    Public Class ToolTipTitleItem
        Inherits BaseToolTipItem
    End Class

    Public Class ToolTipItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseToolTipItem)
    End Class

    Public Class SuperToolTip
        Public ReadOnly Property Items As New ToolTipItemCollection

        ''' <summary>All items' text, one a line (what a plain ToolTip shows).</summary>
        Public Overrides Function ToString() As String
            ' Title and plain items become plain lines alike, and LeftIndent is ignored, whereas
            ' DevExpress draws a ToolTipTitleItem in bold and indents items by LeftIndent; items
            ' with empty text leave no blank line.
            Dim lines As New List(Of String)
            For Each it In Items
                If it.Text <> "" Then lines.Add(it.Text)
            Next
            Return String.Join(Environment.NewLine, lines)
        End Function
    End Class

    ''' <summary>The serialized image list of an ImageCollection (images in the form's resources).</summary>
    <Serializable>
    Public Class ImageCollectionStreamer
        Public ReadOnly Property Images As New List(Of Image)
    End Class

    Public Class ImageCollection
        Inherits Component
        Implements ISupportInitialize

        Public ReadOnly Property Images As New List(Of Image)
        Private mStream As ImageCollectionStreamer

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property ImageStream As ImageCollectionStreamer
            Get
                Return mStream
            End Get
            Set(value As ImageCollectionStreamer)
                mStream = value
                Images.Clear()
                If value IsNot Nothing Then Images.AddRange(value.Images)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
