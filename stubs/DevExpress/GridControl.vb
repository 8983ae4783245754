' Stand-in for DevExpress (not served), built on WinForms: DevExpress.XtraGrid.GridControl.
' The control hosts a WinForms DataGridView; its MainView (a GridView) decides the columns,
' the rows and the events.

Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid

    ''' <summary>Grid control: binds DataSource (a DataTable, a DataView, a DataSet with
    ''' DataMember, or a list) and shows it through its MainView.</summary>
    Partial Public Class GridControl
        Inherits Control
        Implements ISupportInitialize

        ''' <summary>The row handle of no row.</summary>
        Friend Const InvalidRowHandle As Integer = Integer.MinValue

        Friend ReadOnly Grid As New DataGridView
        Friend ReadOnly CaptionLabel As New Label
        Friend ReadOnly FilterPanel As New Panel

        Private _dataSource As Object
        Private _dataMember As String = ""
        Private _mainView As BaseView
        Private _init As Integer

        Public Event DataSourceChanged As EventHandler

        Public Sub New()
            Grid.Dock = DockStyle.Fill
            Grid.AutoGenerateColumns = False
            Grid.AllowUserToAddRows = False
            Grid.AllowUserToDeleteRows = False
            Grid.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            Grid.MultiSelect = False
            Grid.BackgroundColor = Color.White
            Grid.EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2
            FilterPanel.Dock = DockStyle.Top
            FilterPanel.Height = 22
            FilterPanel.Visible = False
            CaptionLabel.Dock = DockStyle.Top
            CaptionLabel.Height = 22
            CaptionLabel.TextAlign = ContentAlignment.MiddleCenter
            CaptionLabel.Font = New Font(Control.DefaultFont, FontStyle.Bold)
            CaptionLabel.Visible = False
            ' Docking runs from the last control added: caption on top, filter row below, grid fills.
            Controls.Add(Grid)
            Controls.Add(FilterPanel)
            Controls.Add(CaptionLabel)
            AddHandler Grid.Click, Sub(s, e) OnClick(e)
            AddHandler Grid.DoubleClick, Sub(s, e) OnDoubleClick(e)
            AddHandler Grid.DataError, Sub(s, e) e.ThrowException = False
        End Sub

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                Dim view = TryCast(_mainView, GridView)
                If view IsNot Nothing AndAlso _init = 0 Then view.Bind(True)
                RaiseEvent DataSourceChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property DataMember As String
            Get
                Return _dataMember
            End Get
            Set(value As String)
                _dataMember = If(value, "")
                Dim view = TryCast(_mainView, GridView)
                If view IsNot Nothing AndAlso _init = 0 Then view.Bind(True)
            End Set
        End Property

        ''' <summary>The view that shows the data.</summary>
        Public Property MainView As BaseView
            Get
                Return _mainView
            End Get
            Set(value As BaseView)
                _mainView = value
                If value IsNot Nothing AndAlso value.GridControl Is Nothing Then value.GridControl = Me
                Dim view = TryCast(value, GridView)
                If view IsNot Nothing AndAlso _init = 0 Then view.Bind()
            End Set
        End Property

        Public ReadOnly Property ViewCollection As New ViewCollection
        Public ReadOnly Property RepositoryItems As New RepositoryItemCollection
        Public ReadOnly Property EmbeddedNavigator As New GridEmbeddedNavigator

        Friend ReadOnly Property Initializing As Boolean
            Get
                Return _init > 0
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _init += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _init -= 1
            Dim view = TryCast(_mainView, GridView)
            If _init = 0 AndAlso view IsNot Nothing Then view.Bind()
        End Sub
    End Class

    ''' <summary>The views of a grid control (the first one is its main view).</summary>
    Partial Public Class ViewCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseView)

        Public Sub AddRange(views As BaseView())
            For Each v In views
                Add(v)
            Next
        End Sub
    End Class

    ''' <summary>Editors held by a grid control for its columns.</summary>
    Partial Public Class RepositoryItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of DevExpress.XtraEditors.Repository.RepositoryItem)

        Public Sub AddRange(items As DevExpress.XtraEditors.Repository.RepositoryItem())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    ''' <summary>The record navigator of a grid control; it is not shown.</summary>
    Partial Public Class GridEmbeddedNavigator
        Public Property Margin As Padding
    End Class

End Namespace
