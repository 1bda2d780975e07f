' Stand-in for DevExpress.XtraTab (XtraTabControl, XtraTabPage): a plain Windows Forms replacement written for
' this program, on TabControl and TabPage.
Imports System.ComponentModel
Imports DevExpress.Utils

Namespace DevExpress.XtraTab

    ''' <summary>Appearances of a tab page (only the header is used).</summary>
    Public Class PageAppearance
        Public ReadOnly Property Header As New AppearanceObject
    End Class

    Public Class XtraTabPage
        Inherits TabPage

        Private ReadOnly mAppearance As New PageAppearance

        ''' <summary>
        ''' Changes to this page appearance are not applied to anything in this stub; in DevExpress
        ''' a page's Header appearance styles that page's tab header.
        ''' </summary>
        Public ReadOnly Property Appearance As PageAppearance
            Get
                Return mAppearance
            End Get
        End Property
    End Class

    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize

        Private WithEvents mAppearance As New AppearanceObject
        Private ReadOnly mAppearancePage As New PageAppearance
        Private mHeaderAutoFill As DefaultBoolean = DefaultBoolean.Default

        Public Sub New()
            AddHandler mAppearancePage.Header.Changed, AddressOf HeaderChanged
        End Sub

        Public Shadows ReadOnly Property Appearance As AppearanceObject
            Get
                Return mAppearance
            End Get
        End Property

        Public ReadOnly Property AppearancePage As PageAppearance
            Get
                Return mAppearancePage
            End Get
        End Property

        Private Sub mAppearance_Changed(sender As Object, e As EventArgs) Handles mAppearance.Changed
            mAppearance.ApplyTo(Me)
        End Sub

        ''' <summary>The header font is the tab control's font in Windows Forms.</summary>
        Private Sub HeaderChanged(sender As Object, e As EventArgs)
            ' Only the font is taken, and it becomes the whole control's font, which its pages
            ' inherit; DevExpress applies header appearance to the tab headers only.
            Dim f = mAppearancePage.Header.EffectiveFont
            If f IsNot Nothing Then Font = f
        End Sub

        Public Property HeaderAutoFill As DefaultBoolean
            Get
                Return mHeaderAutoFill
            End Get
            Set(value As DefaultBoolean)
                mHeaderAutoFill = value
                SizeMode = If(value = DefaultBoolean.True, TabSizeMode.FillToRight, TabSizeMode.Normal)
            End Set
        End Property

        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                SelectedTab = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
