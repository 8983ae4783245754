' Stand-in for DevExpress (not served), built on WinForms: DevExpress.XtraBars.
' Bar items are components; they are shown through WinForms tool strips and menus built from
' their links, and a click raises ItemClick on the item (and on the ribbon that shows it).

Imports DevExpress.Utils
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraBars

    Public Enum BarItemPaintStyle
        Standard
        Caption
        CaptionGlyph
    End Enum

    Public Enum BarItemVisibility
        Always
        Never
    End Enum

    Public Enum BarStaticItemSize
        None
        Content
        Spring
    End Enum

    Partial Public Class ItemClickEventArgs
        Inherits EventArgs

        Public Sub New(item As BarItem, link As BarItemLink)
            Me.Item = item
            Me.Link = link
        End Sub

        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property Link As BarItemLink
    End Class

    Public Delegate Sub ItemClickEventHandler(sender As Object, e As ItemClickEventArgs)

    ''' <summary>Base of all bar items: a command with a caption and a Tag.</summary>
    Partial Public Class BarItem
        Inherits Component

        Private _caption As String = ""
        Private _visibility As BarItemVisibility = BarItemVisibility.Always

        Public Event ItemClick As ItemClickEventHandler
        ''' <summary>Raised when something shown on screen (caption, check state, visibility)
        ''' changes.</summary>
        Friend Event Changed As EventHandler

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value
                OnChanged()
            End Set
        End Property

        Public Property Visibility As BarItemVisibility
            Get
                Return _visibility
            End Get
            Set(value As BarItemVisibility)
                _visibility = value
                OnChanged()
            End Set
        End Property

        Public Property Tag As Object
        Public Property Name As String
        Public Property Id As Integer
        Public Property Hint As String
        Public Property Description As String
        Public Property ImageIndex As Integer = -1
        Public Property Width As Integer
        Public Property RibbonStyle As DevExpress.XtraBars.Ribbon.RibbonItemStyles = DevExpress.XtraBars.Ribbon.RibbonItemStyles.All
        Public ReadOnly Property Appearance As New AppearanceObject

        Friend Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        ''' <summary>Runs the item for a click on one of its links and returns the event data so
        ''' the ribbon can raise its own ItemClick with it.</summary>
        Friend Overridable Function PerformClick(link As BarItemLink) As ItemClickEventArgs
            Dim e As New ItemClickEventArgs(Me, link)
            RaiseEvent ItemClick(Me, e)
            Return e
        End Function
    End Class

    Partial Public Class BarButtonItem
        Inherits BarItem
    End Class

    Partial Public Class BarCheckItem
        Inherits BarItem

        Private _checked As Boolean

        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                _checked = value
                OnChanged()
            End Set
        End Property

        Friend Overrides Function PerformClick(link As BarItemLink) As ItemClickEventArgs
            Checked = Not Checked
            Return MyBase.PerformClick(link)
        End Function
    End Class

    ''' <summary>A sub-menu; Popup is raised each time it opens.</summary>
    Partial Public Class BarSubItem
        Inherits BarItem

        Public Event Popup As EventHandler

        Public ReadOnly Property ItemLinks As New BarItemLinkCollection
        Public Property MenuCaption As String
        Public Property ShowMenuCaption As Boolean

        Public Function AddItem(item As BarItem) As BarItemLink
            Return ItemLinks.Add(item)
        End Function

        Friend Sub OnPopup()
            RaiseEvent Popup(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>A bar item holding an editor; shown as a check button (the editor used is a
    ''' check edit).</summary>
    Partial Public Class BarEditItem
        Inherits BarItem

        Private _editValue As Object

        Public Event EditValueChanged As EventHandler

        Public Property Edit As RepositoryItem

        Public Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(value As Object)
                If Object.Equals(value, _editValue) Then Exit Property
                _editValue = value
                OnChanged()
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property
    End Class

    Partial Public Class BarStaticItem
        Inherits BarItem

        Public Property AutoSize As BarStaticItemSize = BarStaticItemSize.Content
        Public Property PaintStyle As BarItemPaintStyle
        Public Property TextAlignment As StringAlignment
    End Class

    Partial Public Class BarItemLink
        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As BarItem
    End Class

    Partial Public Class BarItemLinkCollection
        Inherits System.Collections.ObjectModel.Collection(Of BarItemLink)

        Friend Event Changed As EventHandler

        Public Overloads Function Add(item As BarItem) As BarItemLink
            Dim link As New BarItemLink(item)
            Add(link)
            Return link
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As BarItemLink)
            MyBase.InsertItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>The items of a bar manager or ribbon.</summary>
    Partial Public Class BarItems
        Inherits List(Of BarItem)

        Public Function CreateCheckItem(caption As String, check As Boolean) As BarCheckItem
            Dim item As New BarCheckItem With {.Caption = caption, .Checked = check}
            Add(item)
            Return item
        End Function
    End Class

    Partial Public Class BarManagerCategory
        Public Sub New(name As String, guid As Guid)
            Me.Name = name
            Me.Guid = guid
        End Sub

        Public ReadOnly Property Name As String
        Public ReadOnly Property Guid As Guid
    End Class

    ''' <summary>An edge area of a form where a bar manager docks bars; it stays empty.</summary>
    Partial Public Class BarDockControl
        Inherits Control
    End Class

    ''' <summary>Holds the items used by popup menus of a form.</summary>
    Partial Public Class BarManager
        Inherits Component
        Implements ISupportInitialize

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public ReadOnly Property DockControls As New List(Of BarDockControl)
        Public ReadOnly Property Categories As New List(Of BarManagerCategory)
        Public ReadOnly Property Items As New BarItems
        Public Property DockWindowTabFont As Font
        Public Property Form As Control
        Public Property Images As Object
        Public Property MaxItemId As Integer

        ''' <summary>Right-clicking the control opens the popup menu.</summary>
        Public Sub SetPopupContextMenu(control As Control, menu As PopupMenu)
            control.ContextMenuStrip = menu.Menu
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Partial Public Class BarAndDockingController
        Inherits Component
        Implements ISupportInitialize

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public ReadOnly Property PropertiesBar As New BarPropertiesBar

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Partial Public Class BarPropertiesBar
        Public Property AllowLinkLighting As Boolean = True
    End Class

    Partial Public Class LinkPersistInfo
        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As BarItem
    End Class

    ''' <summary>A context menu listing the items given in LinksPersistInfo.</summary>
    Partial Public Class PopupMenu
        Inherits Component
        Implements ISupportInitialize

        Private _menu As ContextMenuStrip

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public ReadOnly Property LinksPersistInfo As New List(Of LinkPersistInfo)
        Public Property Manager As BarManager
        Public Property Name As String

        ''' <summary>The WinForms menu; its entries are rebuilt from LinksPersistInfo each time
        ''' it opens.</summary>
        Friend ReadOnly Property Menu As ContextMenuStrip
            Get
                If _menu Is Nothing Then
                    _menu = New ContextMenuStrip
                    AddHandler _menu.Opening, Sub(s, e)
                                                  Fill()
                                                  e.Cancel = _menu.Items.Count = 0
                                              End Sub
                End If
                Return _menu
            End Get
        End Property

        Friend Sub Fill()
            Dim links As New BarItemLinkCollection
            For Each info As LinkPersistInfo In LinksPersistInfo
                links.Add(info.Item)
            Next
            BarRendering.FillDropDown(Menu.Items, links, Nothing)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Partial Public Class PopupControlContainer
        Inherits Panel
        Implements ISupportInitialize

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Shadows Property BorderStyle As BorderStyles

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Builds WinForms tool strip items for bar item links and keeps them in step with
    ''' their items.</summary>
    Friend Module BarRendering

        ''' <summary>Makes the strip item for one link. notify (may be Nothing) receives every
        ''' click, after the item's own ItemClick.</summary>
        Function CreateItem(link As BarItemLink, inMenu As Boolean, notify As Action(Of ItemClickEventArgs)) As ToolStripItem
            Dim item As BarItem = link.Item
            Dim tsi As ToolStripItem
            If TypeOf item Is BarSubItem Then
                Dim subItem = DirectCast(item, BarSubItem)
                Dim dd As ToolStripDropDownItem = If(inMenu, CType(New ToolStripMenuItem, ToolStripDropDownItem), New ToolStripDropDownButton)
                FillDropDown(dd.DropDownItems, subItem.ItemLinks, notify)
                Dim refill As EventHandler = Sub(s, e) FillDropDown(dd.DropDownItems, subItem.ItemLinks, notify)
                AddHandler subItem.ItemLinks.Changed, refill
                AddHandler dd.Disposed, Sub(s, e) RemoveHandler subItem.ItemLinks.Changed, refill
                AddHandler dd.DropDownOpening, Sub(s, e)
                                                   subItem.OnPopup()
                                                   FillDropDown(dd.DropDownItems, subItem.ItemLinks, notify)
                                               End Sub
                tsi = dd
            ElseIf TypeOf item Is BarStaticItem Then
                Dim lbl As New ToolStripStatusLabel
                lbl.Spring = DirectCast(item, BarStaticItem).AutoSize = BarStaticItemSize.Spring
                tsi = lbl
            ElseIf TypeOf item Is BarEditItem Then
                Dim edit = DirectCast(item, BarEditItem)
                Dim btn As New ToolStripButton With {.CheckOnClick = True}
                AddHandler btn.CheckedChanged, Sub(s, e) edit.EditValue = btn.Checked
                tsi = btn
            ElseIf inMenu Then
                tsi = New ToolStripMenuItem
            Else
                tsi = New ToolStripButton
            End If
            If Not TypeOf item Is BarSubItem AndAlso Not TypeOf item Is BarStaticItem AndAlso Not TypeOf item Is BarEditItem Then
                AddHandler tsi.Click, Sub(s, e)
                                          Dim args = item.PerformClick(link)
                                          If notify IsNot Nothing Then notify(args)
                                      End Sub
            End If
            Dim show As EventHandler = Sub(s, e) ShowState(item, tsi)
            ShowState(item, tsi)
            AddHandler item.Changed, show
            AddHandler tsi.Disposed, Sub(s, e) RemoveHandler item.Changed, show
            Return tsi
        End Function

        Private Sub ShowState(item As BarItem, tsi As ToolStripItem)
            tsi.Text = item.Caption
            tsi.ToolTipText = item.Hint
            tsi.Visible = item.Visibility <> BarItemVisibility.Never
            If TypeOf item Is BarCheckItem AndAlso TypeOf tsi Is ToolStripMenuItem Then
                DirectCast(tsi, ToolStripMenuItem).Checked = DirectCast(item, BarCheckItem).Checked
            ElseIf TypeOf item Is BarCheckItem AndAlso TypeOf tsi Is ToolStripButton Then
                DirectCast(tsi, ToolStripButton).Checked = DirectCast(item, BarCheckItem).Checked
            ElseIf TypeOf item Is BarEditItem AndAlso TypeOf tsi Is ToolStripButton Then
                Dim value As Object = DirectCast(item, BarEditItem).EditValue
                DirectCast(tsi, ToolStripButton).Checked = value IsNot Nothing AndAlso Not IsDBNull(value) AndAlso CBool(value)
            End If
        End Sub

        ''' <summary>Replaces the entries of a menu with one per link.</summary>
        Sub FillDropDown(target As ToolStripItemCollection, links As BarItemLinkCollection, notify As Action(Of ItemClickEventArgs))
            For Each old As ToolStripItem In target.Cast(Of ToolStripItem).ToList()
                old.Dispose()
            Next
            target.Clear()
            For Each link As BarItemLink In links
                If link.Item.Visibility <> BarItemVisibility.Never Then target.Add(CreateItem(link, True, notify))
            Next
        End Sub

    End Module

End Namespace
