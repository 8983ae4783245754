' Stand-in for DevExpress (not served), built on WinForms: DevExpress.XtraTab and
' DevExpress.XtraTabbedMdi. The tabbed MDI manager shows one tab per MDI child of its form.

Imports DevExpress.Utils
Imports DevExpress.XtraBars

Namespace DevExpress.XtraTab

    Public Enum ClosePageButtonShowMode
        [Default]
        InActiveTabPageHeader
        InActiveTabPageHeaderAndOnMouseHover
    End Enum

    Partial Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize

        Public Sub New()
            Appearance = New AppearanceObject(Me)
        End Sub

        Public Shadows ReadOnly Property Appearance As AppearanceObject
        Public Property PaintStyleName As String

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

    Partial Public Class XtraTabPage
        Inherits TabPage

        Public Sub New()
            Appearance = New PageAppearance(Me)
        End Sub

        Public ReadOnly Property Appearance As PageAppearance
    End Class

    Partial Public Class PageAppearance
        Public Sub New(page As XtraTabPage)
            PageClient = New AppearanceObject(page)
        End Sub

        Public ReadOnly Property PageClient As AppearanceObject
    End Class

End Namespace

Namespace DevExpress.XtraTabbedMdi

    ''' <summary>Shows the MDI children of MdiParent as tabs in a strip above them: selecting a
    ''' tab activates its window, and the button at the right of the strip closes it.</summary>
    Partial Public Class XtraTabbedMdiManager
        Inherits Component
        Implements ISupportInitialize

        Private _mdiParent As Form
        Private ReadOnly _strip As New Panel With {.Dock = DockStyle.Top, .Height = 26, .Visible = False}
        Private ReadOnly _tabs As New TabControl With {.Dock = DockStyle.Fill}
        Private ReadOnly _close As New Button With {.Dock = DockStyle.Right, .Width = 26, .Text = "X", .FlatStyle = FlatStyle.Flat}

        Public Sub New()
            _strip.Controls.Add(_tabs)
            _strip.Controls.Add(_close)
            AddHandler _tabs.SelectedIndexChanged, Sub(s, e)
                                                       If _tabs.SelectedTab IsNot Nothing Then CType(_tabs.SelectedTab.Tag, Form).Activate()
                                                   End Sub
            AddHandler _close.Click, Sub(s, e)
                                         If _tabs.SelectedTab IsNot Nothing Then CType(_tabs.SelectedTab.Tag, Form).Close()
                                     End Sub
        End Sub

        Public Sub New(container As IContainer)
            Me.New()
            container.Add(Me)
        End Sub

        Public Property ClosePageButtonShowMode As DevExpress.XtraTab.ClosePageButtonShowMode
        Public Property Controller As BarAndDockingController
        Public Property FloatOnDoubleClick As DefaultBoolean
        Public Property FloatOnDrag As DefaultBoolean
        Public Property ShowToolTips As DefaultBoolean

        Public Property MdiParent As Form
            Get
                Return _mdiParent
            End Get
            Set(value As Form)
                If _mdiParent IsNot Nothing Then
                    RemoveHandler _mdiParent.MdiChildActivate, AddressOf OnMdiChildActivate
                    _mdiParent.Controls.Remove(_strip)
                End If
                _mdiParent = value
                If value IsNot Nothing Then
                    AddHandler value.MdiChildActivate, AddressOf OnMdiChildActivate
                    value.Controls.Add(_strip)
                    ' Front of the z-order: docked last, so it lies below the ribbon.
                    _strip.BringToFront()
                End If
            End Set
        End Property

        Private Function TabOf(child As Form) As TabPage
            For Each tab As TabPage In _tabs.TabPages
                If tab.Tag Is child Then Return tab
            Next
            Return Nothing
        End Function

        Private Sub OnMdiChildActivate(sender As Object, e As EventArgs)
            Dim child As Form = _mdiParent.ActiveMdiChild
            If child Is Nothing Then Exit Sub
            Dim tab As TabPage = TabOf(child)
            If tab Is Nothing Then
                tab = New TabPage(child.Text) With {.Tag = child, .ToolTipText = child.Text}
                _tabs.TabPages.Add(tab)
                AddHandler child.TextChanged, Sub(s, a) tab.Text = child.Text
                AddHandler child.FormClosed, Sub(s, a)
                                                 _tabs.TabPages.Remove(tab)
                                                 tab.Dispose()
                                                 _strip.Visible = _tabs.TabPages.Count > 0
                                             End Sub
                _strip.Visible = True
            End If
            If _tabs.SelectedTab IsNot tab Then _tabs.SelectedTab = tab
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
