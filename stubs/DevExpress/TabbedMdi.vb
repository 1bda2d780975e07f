' Stand-in for DevExpress XtraTabbedMdiManager: a plain Windows Forms replacement written for this
' program. It keeps the MDI children of its MdiParent as pages: a tab strip above the MDI area lists
' them (a click activates the child) and each child is shown maximized.
Imports System.ComponentModel

Namespace DevExpress.XtraTabbedMdi

    Public Class XtraMdiTabPage
        Friend Sub New(ByVal child As Form)
            MdiChild = child
        End Sub

        Public ReadOnly Property MdiChild As Form

        Public ReadOnly Property Text() As String
            Get
                Return MdiChild.Text
            End Get
        End Property
    End Class

    Public Class XtraMdiTabPageCollection
        Private ReadOnly _owner As XtraTabbedMdiManager

        Friend Sub New(ByVal owner As XtraTabbedMdiManager)
            _owner = owner
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return _owner.Children().Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As XtraMdiTabPage
            Get
                ' Each read builds a new XtraMdiTabPage around the child at that index, so two
                ' reads of the same index give different objects, unlike DevExpress, which keeps
                ' one page object per MDI child.
                Return New XtraMdiTabPage(_owner.Children()(index))
            End Get
        End Property

        ''' <summary>Closes every MDI child.</summary>
        Public Sub Clear()
            For Each child In _owner.Children()
                child.Close()
            Next
        End Sub
    End Class

    Public Class XtraTabbedMdiManager
        Inherits Component
        Implements ISupportInitialize

        Private _strip As TabControl
        Private _updating As Boolean

        Public Sub New()
            _pages = New XtraMdiTabPageCollection(Me)
        End Sub

        Public Sub New(ByVal container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Private ReadOnly _pages As XtraMdiTabPageCollection
        Public ReadOnly Property Pages() As XtraMdiTabPageCollection
            Get
                Return _pages
            End Get
        End Property

        Private _mdiParent As Form
        Public Property MdiParent() As Form
            Get
                Return _mdiParent
            End Get
            Set(ByVal value As Form)
                If _mdiParent IsNot Nothing Then
                    RemoveHandler _mdiParent.MdiChildActivate, AddressOf Parent_MdiChildActivate
                    If _strip IsNot Nothing Then _mdiParent.Controls.Remove(_strip)
                End If
                _mdiParent = value
                If value IsNot Nothing Then
                    AddHandler value.MdiChildActivate, AddressOf Parent_MdiChildActivate
                    If _strip Is Nothing Then
                        _strip = New TabControl
                        _strip.Dock = DockStyle.Top
                        _strip.Height = 22
                        _strip.Visible = False
                        AddHandler _strip.SelectedIndexChanged, AddressOf Strip_SelectedIndexChanged
                    End If
                    value.Controls.Add(_strip)
                End If
            End Set
        End Property

        Friend Function Children() As List(Of Form)
            If _mdiParent Is Nothing Then Return New List(Of Form)
            Return New List(Of Form)(_mdiParent.MdiChildren)
        End Function

        Private Sub Parent_MdiChildActivate(ByVal sender As Object, ByVal e As EventArgs)
            Dim child = _mdiParent.ActiveMdiChild
            If child IsNot Nothing AndAlso child.WindowState <> FormWindowState.Maximized Then
                child.WindowState = FormWindowState.Maximized
            End If
            UpdateTabs()
        End Sub

        Private Sub Child_Changed(ByVal sender As Object, ByVal e As EventArgs)
            UpdateTabs()
        End Sub

        Private Sub Child_Closed(ByVal sender As Object, ByVal e As FormClosedEventArgs)
            If _strip Is Nothing Then Return
            _updating = True
            Try
                For i As Integer = _strip.TabPages.Count - 1 To 0 Step -1
                    If _strip.TabPages(i).Tag Is sender Then _strip.TabPages.RemoveAt(i)
                Next
                _strip.Visible = _strip.TabPages.Count > 0
            Finally
                _updating = False
            End Try
        End Sub

        Private Sub UpdateTabs()
            If _strip Is Nothing OrElse _updating Then Return
            _updating = True
            Try
                Dim kids As List(Of Form) = Children()
                For i As Integer = _strip.TabPages.Count - 1 To 0 Step -1
                    Dim f = CType(_strip.TabPages(i).Tag, Form)
                    If Not kids.Contains(f) OrElse f.IsDisposed Then _strip.TabPages.RemoveAt(i)
                Next
                For Each f As Form In kids
                    If f.IsDisposed Then Continue For
                    Dim page As TabPage = Nothing
                    For Each p As TabPage In _strip.TabPages
                        If p.Tag Is f Then page = p
                    Next
                    If page Is Nothing Then
                        page = New TabPage(f.Text)
                        page.Tag = f
                        _strip.TabPages.Add(page)
                        AddHandler f.TextChanged, AddressOf Child_Changed
                        AddHandler f.FormClosed, AddressOf Child_Closed
                    ElseIf page.Text <> f.Text Then
                        page.Text = f.Text
                    End If
                    If f Is _mdiParent.ActiveMdiChild Then _strip.SelectedTab = page
                Next
                _strip.Visible = _strip.TabPages.Count > 0
            Finally
                _updating = False
            End Try
        End Sub

        Private Sub Strip_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
            If _updating OrElse _strip.SelectedTab Is Nothing Then Return
            Dim f = TryCast(_strip.SelectedTab.Tag, Form)
            If f IsNot Nothing AndAlso Not f.IsDisposed Then f.Activate()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
