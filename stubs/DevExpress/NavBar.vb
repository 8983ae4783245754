' Stand-in for DevExpress (not served), built on WinForms: DevExpress.XtraNavBar.
' The navigation bar is a tree: one node per group, holding one node per item link; clicking an
' item node raises LinkClicked.

Imports DevExpress.Utils

Namespace DevExpress.XtraNavBar

    Public Enum NavBarViewKind
        [Default]
        ExplorerBar
        NavigationPane
    End Enum

    Partial Public Class NavBarItem
        Public Property Caption As String
        Public Property Hint As String
        Public Property Name As String
        Public Property Tag As Object
        Public Property SmallImageIndex As Integer = -1
    End Class

    Partial Public Class NavBarItemLink
        Public Sub New(item As NavBarItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As NavBarItem
    End Class

    Partial Public Class NavBarItemLinkCollection
        Inherits System.Collections.ObjectModel.Collection(Of NavBarItemLink)

        Friend Event Changed As EventHandler

        Public Overloads Function Add(item As NavBarItem) As NavBarItemLink
            Dim link As New NavBarItemLink(item)
            Add(link)
            Return link
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As NavBarItemLink)
            MyBase.InsertItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    Partial Public Class NavBarGroup
        Public Property Caption As String
        Public Property Name As String
        Public Property Expanded As Boolean
        Public Property LargeImageIndex As Integer = -1
        Public Property SmallImageIndex As Integer = -1
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property ItemLinks As New NavBarItemLinkCollection
    End Class

    Partial Public Class NavBarLinkEventArgs
        Inherits EventArgs

        Public Sub New(link As NavBarItemLink)
            Me.Link = link
        End Sub

        Public ReadOnly Property Link As NavBarItemLink
    End Class

    Public Delegate Sub NavBarLinkEventHandler(sender As Object, e As NavBarLinkEventArgs)

    Partial Public Class NavPaneOptions
        Public Property ExpandedWidth As Integer
    End Class

    Partial Public Class NavBarControl
        Inherits Panel
        Implements ISupportInitialize

        Private ReadOnly _tree As New TreeView With {.Dock = DockStyle.Fill, .ShowLines = False, .FullRowSelect = True, .HideSelection = False}

        Public Event LinkClicked As NavBarLinkEventHandler

        Public Sub New()
            Controls.Add(_tree)
            AddHandler _tree.NodeMouseClick, Sub(s, e)
                                                 Dim link = TryCast(e.Node.Tag, NavBarItemLink)
                                                 If link IsNot Nothing Then RaiseEvent LinkClicked(Me, New NavBarLinkEventArgs(link))
                                             End Sub
        End Sub

        Public ReadOnly Property Groups As New List(Of NavBarGroup)
        Public ReadOnly Property Items As New List(Of NavBarItem)
        Public ReadOnly Property OptionsNavPane As New NavPaneOptions
        Public Property ActiveGroup As NavBarGroup
        Public Property AllowSelectedLink As Boolean
        Public Property EachGroupHasSelectedLink As Boolean
        Public Property LargeImages As Object
        Public Property SmallImages As Object
        Public Property NavigationPaneGroupClientHeight As Integer
        Public Property PaintStyleKind As NavBarViewKind
        Public Property View As Object

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Rebuild()
        End Sub

        Private Sub Rebuild()
            _tree.BeginUpdate()
            _tree.Nodes.Clear()
            For Each group As NavBarGroup In Groups
                RemoveHandler group.ItemLinks.Changed, AddressOf OnLinksChanged
                AddHandler group.ItemLinks.Changed, AddressOf OnLinksChanged
                Dim node As TreeNode = _tree.Nodes.Add(group.Caption)
                node.NodeFont = New Font(Font, FontStyle.Bold)
                For Each link As NavBarItemLink In group.ItemLinks
                    node.Nodes.Add(New TreeNode(link.Item.Caption) With {.Tag = link, .ToolTipText = link.Item.Hint})
                Next
                If group.Expanded OrElse group Is ActiveGroup Then node.Expand()
            Next
            _tree.EndUpdate()
        End Sub

        Private Sub OnLinksChanged(sender As Object, e As EventArgs)
            Rebuild()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraNavBar.ViewInfo

    Partial Public Class SkinNavigationPaneViewInfoRegistrator
    End Class

End Namespace
