' Stand-in for DevExpress.XtraEditors containers (GroupControl, PanelControl, SplitContainerControl,
' XtraScrollableControl): a plain Windows Forms replacement written for this program.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors

    ''' <summary>A panel whose BorderStyle takes the editors' BorderStyles.</summary>
    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize

        Private WithEvents mAppearance As New AppearanceObject
        Private mBorderStyle As BorderStyles = BorderStyles.Default

        ''' <summary>
        ''' Nothing in this stub reads LookAndFeel, so changing its settings leaves the panel's
        ''' drawing as it is, whereas a DevExpress control paints through its look-and-feel
        ''' settings.
        ''' </summary>
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel

        Public Sub New()
            MyBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
            Get
                Return mAppearance
            End Get
        End Property

        Private Sub mAppearance_Changed(sender As Object, e As EventArgs) Handles mAppearance.Changed
            mAppearance.ApplyTo(Me)
        End Sub

        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return mBorderStyle
            End Get
            Set(value As BorderStyles)
                mBorderStyle = value
                ' Every value except NoBorder, Default included, becomes a single-line Windows
                ' Forms border here, whereas DevExpress draws Simple, Flat, Style3D, Office2003
                ' and the other styles each in its own way.
                MyBase.BorderStyle = If(value = BorderStyles.NoBorder, System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.FixedSingle)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A framed panel with a caption bar (Text) at the top.</summary>
    Public Class GroupControl
        Inherits Panel
        Implements ISupportInitialize

        Private WithEvents mAppearance As New AppearanceObject
        Private WithEvents mAppearanceCaption As New AppearanceObject
        Private mShowCaption As Boolean = True

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint, True)
            UpdatePadding()
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
            Get
                Return mAppearance
            End Get
        End Property

        Public ReadOnly Property AppearanceCaption As AppearanceObject
            Get
                Return mAppearanceCaption
            End Get
        End Property

        Private Sub mAppearance_Changed(sender As Object, e As EventArgs) Handles mAppearance.Changed
            mAppearance.ApplyTo(Me)
            Invalidate()
        End Sub

        Private Sub mAppearanceCaption_Changed(sender As Object, e As EventArgs) Handles mAppearanceCaption.Changed
            UpdatePadding()
            Invalidate()
        End Sub

        Public Property ShowCaption As Boolean
            Get
                Return mShowCaption
            End Get
            Set(value As Boolean)
                mShowCaption = value
                UpdatePadding()
                Invalidate()
            End Set
        End Property

        <Browsable(True), EditorBrowsable(EditorBrowsableState.Always)>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value
                Invalidate()
            End Set
        End Property

        Private Function CaptionFont() As Font
            Return If(mAppearanceCaption.EffectiveFont, Font)
        End Function

        Private Function CaptionHeight() As Integer
            If Not mShowCaption Then Return 0
            Return CaptionFont().Height + 6
        End Function

        Private Sub UpdatePadding()
            Padding = New Padding(2, If(mShowCaption, CaptionHeight(), 2), 2, 2)
        End Sub

        Protected Overrides Sub OnFontChanged(e As EventArgs)
            MyBase.OnFontChanged(e)
            UpdatePadding()
        End Sub

        ''' <summary>
        ''' The caption is drawn here as a gradient bar with a divider line and a one-pixel frame,
        ''' not skin-painted as in the DevExpress GroupControl. Its height is the caption font's
        ''' height plus 6 pixels, the same height UpdatePadding reserves at the top so that child
        ''' controls start below the caption.
        ''' </summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim r As New Rectangle(0, 0, Width - 1, Height - 1)
            If mShowCaption Then
                Dim ch = CaptionHeight()
                Dim cap As New Rectangle(0, 0, Width, ch)
                Dim c1 = If(mAppearanceCaption.EffectiveBackColor.IsEmpty, SystemColors.ControlLight, mAppearanceCaption.EffectiveBackColor)
                Dim c2 = If(mAppearanceCaption.BackColor2.IsEmpty OrElse Not mAppearanceCaption.Options.UseBackColor, c1, mAppearanceCaption.BackColor2)
                If cap.Width > 0 AndAlso cap.Height > 0 Then
                    Using b As New LinearGradientBrush(cap, c1, c2, LinearGradientMode.Vertical)
                        e.Graphics.FillRectangle(b, cap)
                    End Using
                End If
                Dim fc = If(mAppearanceCaption.EffectiveForeColor.IsEmpty, ForeColor, mAppearanceCaption.EffectiveForeColor)
                TextRenderer.DrawText(e.Graphics, Text, CaptionFont(), New Rectangle(4, 0, Width - 8, ch), fc,
                                      TextFormatFlags.Left Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
                e.Graphics.DrawLine(SystemPens.ControlDark, 0, ch - 1, Width, ch - 1)
            End If
            e.Graphics.DrawRectangle(SystemPens.ControlDark, r)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class XtraScrollableControl
        Inherits Panel

        Public Sub New()
            AutoScroll = True
        End Sub
    End Class

    ''' <summary>One of the two panels of a SplitContainerControl.</summary>
    Public Class SplitGroupPanel
        Inherits Panel

        Private mBorderStyle As BorderStyles = BorderStyles.Default

        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return mBorderStyle
            End Get
            Set(value As BorderStyles)
                mBorderStyle = value
                MyBase.BorderStyle = If(value = BorderStyles.NoBorder OrElse value = BorderStyles.Default, System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.FixedSingle)
            End Set
        End Property

        <Browsable(True), EditorBrowsable(EditorBrowsableState.Always)>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value
            End Set
        End Property
    End Class

    ''' <summary>Two panels with a movable splitter. Horizontal (the default) puts Panel1 left of Panel2;
    ''' SplitterPosition is Panel1's width (or height).</summary>
    Public Class SplitContainerControl
        Inherits Panel
        Implements ISupportInitialize

        Private ReadOnly mPanel1 As New SplitGroupPanel
        Private ReadOnly mPanel2 As New SplitGroupPanel
        Private ReadOnly mSplitter As New Splitter
        Private mHorizontal As Boolean = True
        Private mPosition As Integer = 100

        Public Sub New()
            mPanel2.Dock = DockStyle.Fill
            mSplitter.Width = 6
            mSplitter.Height = 6
            mPanel1.Width = mPosition
            mPanel1.Height = mPosition
            Controls.Add(mPanel2)
            Controls.Add(mSplitter)
            Controls.Add(mPanel1)
            ApplyOrientation()
            AddHandler mSplitter.SplitterMoved, AddressOf SplitterMoved
        End Sub

        Public ReadOnly Property Panel1 As SplitGroupPanel
            Get
                Return mPanel1
            End Get
        End Property

        Public ReadOnly Property Panel2 As SplitGroupPanel
            Get
                Return mPanel2
            End Get
        End Property

        Public Property Horizontal As Boolean
            Get
                Return mHorizontal
            End Get
            Set(value As Boolean)
                mHorizontal = value
                ApplyOrientation()
            End Set
        End Property

        Public Property SplitterPosition As Integer
            Get
                Return mPosition
            End Get
            Set(value As Integer)
                mPosition = value
                ApplyOrientation()
            End Set
        End Property

        Private Sub ApplyOrientation()
            If mHorizontal Then
                mPanel1.Dock = DockStyle.Left
                mSplitter.Dock = DockStyle.Left
                mPanel1.Width = mPosition
            Else
                mPanel1.Dock = DockStyle.Top
                mSplitter.Dock = DockStyle.Top
                mPanel1.Height = mPosition
            End If
        End Sub

        Private Sub SplitterMoved(sender As Object, e As SplitterEventArgs)
            mPosition = If(mHorizontal, mPanel1.Width, mPanel1.Height)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
