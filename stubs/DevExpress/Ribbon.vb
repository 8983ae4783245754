' Stand-in for DevExpress (not served), built on WinForms: DevExpress.XtraBars.Ribbon.
' The ribbon is drawn as a tool strip (quick-access toolbar and page-header items) above a
' TabControl with one tab per visible page, holding one button per item link of its groups.

Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraBars.Ribbon

    Public Enum RibbonControlStyle
        [Default]
        Office2007
        Office2010
    End Enum

    <Flags>
    Public Enum RibbonItemStyles
        [Default] = 0
        Large = 1
        SmallWithText = 2
        SmallWithoutText = 4
        All = 7
    End Enum

    Public Enum RibbonPageCategoryAlignment
        [Default]
        Left
        Right
    End Enum

    ''' <summary>The main window of a ribbon application.</summary>
    Partial Public Class RibbonForm
        Inherits XtraForm

        Public Property Ribbon As RibbonControl
        Public Property StatusBar As RibbonStatusBar
    End Class

    Partial Public Class RibbonPageGroup
        Public Property Name As String
        Public Property Text As String
        Public Property SuperTip As SuperToolTip
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection
    End Class

    Partial Public Class RibbonPage
        Public Property Name As String
        Public Property Text As String
        Public Property Visible As Boolean = True
        Public ReadOnly Property Groups As New List(Of RibbonPageGroup)
    End Class

    Partial Public Class RibbonPageCategory
        Public Property Name As String
        Public Property Text As String
    End Class

    Partial Public Class RibbonQuickAccessToolbar
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection
        Public Property ShowCustomizeItem As Boolean = True
    End Class

    Partial Public Class ApplicationMenu
        Inherits Component
        Implements ISupportInitialize

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property Name As String
        Public Property Ribbon As RibbonControl
        Public Property BottomPaneControlContainer As PopupControlContainer
        Public Property RightPaneControlContainer As PopupControlContainer
        Public Property ShowRightPane As Boolean

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>The ribbon, docked at the top of its form. ItemClick is raised for a click on
    ''' any item it shows, its sub-menus included.</summary>
    Partial Public Class RibbonControl
        Inherits Panel
        Implements ISupportInitialize

        Private ReadOnly _bar As New ToolStrip With {.Dock = DockStyle.Top, .GripStyle = ToolStripGripStyle.Hidden}
        Private ReadOnly _tabs As New TabControl With {.Dock = DockStyle.Fill}
        Private _selectedPage As RibbonPage
        Private _initializing As Boolean
        Private _pending As Boolean

        Public Event ItemClick As ItemClickEventHandler

        Public Sub New()
            Dock = DockStyle.Top
            Controls.Add(_tabs)
            Controls.Add(_bar)
            AddHandler _tabs.SelectedIndexChanged, Sub(s, e)
                                                       If _tabs.SelectedTab IsNot Nothing Then _selectedPage = CType(_tabs.SelectedTab.Tag, RibbonPage)
                                                   End Sub
        End Sub

        Public ReadOnly Property Items As New BarItems
        Public ReadOnly Property Pages As New List(Of RibbonPage)
        Public ReadOnly Property Categories As New List(Of BarManagerCategory)
        Public ReadOnly Property RepositoryItems As New List(Of RepositoryItem)
        Public ReadOnly Property PageHeaderItemLinks As New BarItemLinkCollection
        Public ReadOnly Property Toolbar As New RibbonQuickAccessToolbar
        Public ReadOnly Property ExpandCollapseItem As New BarButtonItem
        Public Property ApplicationButtonDropDownControl As Object
        Public Property ApplicationButtonText As String
        Public Property Images As Object
        Public Property LargeImages As Object
        Public Property MaxItemId As Integer
        Public Property PageCategoryAlignment As RibbonPageCategoryAlignment
        Public Property RibbonStyle As RibbonControlStyle
        Public Property ShowToolbarCustomizeItem As Boolean = True
        Public Property StatusBar As RibbonStatusBar

        Public Property SelectedPage As RibbonPage
            Get
                Return _selectedPage
            End Get
            Set(value As RibbonPage)
                _selectedPage = value
                For Each tab As TabPage In _tabs.TabPages
                    If tab.Tag Is value Then _tabs.SelectedTab = tab
                Next
            End Set
        End Property

        ''' <summary>Builds the ribbon's controls now, so items added from here on show up.</summary>
        Public Sub ForceInitialize()
            _initializing = False
            Rebuild()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            Rebuild()
        End Sub

        Friend Sub RaiseItemClick(e As ItemClickEventArgs)
            RaiseEvent ItemClick(Me, e)
        End Sub

        ' Links added to a group after the ribbon is built show up on the next message loop turn,
        ' once for a whole run of additions.
        Private Sub OnGroupLinksChanged(sender As Object, e As EventArgs)
            If _initializing OrElse _pending Then Exit Sub
            If IsHandleCreated Then
                _pending = True
                BeginInvoke(New MethodInvoker(Sub()
                                                  _pending = False
                                                  Rebuild()
                                              End Sub))
            Else
                Rebuild()
            End If
        End Sub

        Private Sub Rebuild()
            SuspendLayout()
            For Each old As ToolStripItem In _bar.Items.Cast(Of ToolStripItem).ToList()
                old.Dispose()
            Next
            For Each link As BarItemLink In Toolbar.ItemLinks
                _bar.Items.Add(BarRendering.CreateItem(link, False, AddressOf RaiseItemClick))
            Next
            For Each link As BarItemLink In PageHeaderItemLinks
                Dim tsi As ToolStripItem = BarRendering.CreateItem(link, False, AddressOf RaiseItemClick)
                If Toolbar.ItemLinks.Count > 0 Then tsi.Alignment = ToolStripItemAlignment.Right
                _bar.Items.Add(tsi)
            Next

            Dim keep As RibbonPage = _selectedPage
            For Each old As TabPage In _tabs.TabPages.Cast(Of TabPage).ToList()
                old.Dispose()
            Next
            _tabs.TabPages.Clear()
            For Each page As RibbonPage In Pages
                For Each group As RibbonPageGroup In page.Groups
                    RemoveHandler group.ItemLinks.Changed, AddressOf OnGroupLinksChanged
                    AddHandler group.ItemLinks.Changed, AddressOf OnGroupLinksChanged
                Next
                If Not page.Visible Then Continue For
                Dim tab As New TabPage(page.Text) With {.Tag = page}
                Dim flow As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True}
                For Each group As RibbonPageGroup In page.Groups
                    For Each link As BarItemLink In group.ItemLinks
                        flow.Controls.Add(CreateButton(link))
                    Next
                Next
                tab.Controls.Add(flow)
                _tabs.TabPages.Add(tab)
            Next
            _tabs.Visible = _tabs.TabPages.Count > 0
            If keep IsNot Nothing Then SelectedPage = keep
            ResumeLayout()
        End Sub

        Private Function CreateButton(link As BarItemLink) As Control
            Dim item As BarItem = link.Item
            Dim btn As New Button With {.AutoSize = True, .FlatStyle = FlatStyle.Flat, .Text = item.Caption, .Margin = New Padding(2)}
            btn.FlatAppearance.BorderSize = 0
            btn.Visible = item.Visibility <> BarItemVisibility.Never
            AddHandler btn.Click, Sub(s, e) RaiseItemClick(item.PerformClick(link))
            Return btn
        End Function
    End Class

    ''' <summary>The status bar of a ribbon form, docked at the bottom.</summary>
    Partial Public Class RibbonStatusBar
        Inherits StatusStrip

        Public Sub New()
            AddHandler ItemLinks.Changed, Sub(s, e)
                                              For Each old As ToolStripItem In Items.Cast(Of ToolStripItem).ToList()
                                                  old.Dispose()
                                              Next
                                              For Each link As BarItemLink In ItemLinks
                                                  Items.Add(BarRendering.CreateItem(link, False, If(Ribbon Is Nothing, Nothing, New Action(Of ItemClickEventArgs)(AddressOf Ribbon.RaiseItemClick))))
                                              Next
                                          End Sub
        End Sub

        Public Property Ribbon As RibbonControl
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection
    End Class

End Namespace
