' Stand-in for DevExpress (not served), built on WinForms: DevExpress.XtraGrid.Columns.
' A column of a grid view: which field it shows, where, under which caption and how.

Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid.Columns

    Public Enum FixedStyle
        None
        Left
    End Enum

    ''' <summary>A column of a GridView. A new column is hidden; Visible = True puts it after
    ''' the visible ones, VisibleIndex places it.</summary>
    Partial Public Class GridColumn
        Inherits Component

        Friend View As GridView
        ''' <summary>Text typed for this column in the auto filter row.</summary>
        Friend FilterText As String = ""

        Private _caption As String = ""
        Private _fieldName As String = ""
        Private _visible As Boolean
        Private _visibleIndex As Integer = -1
        Private _width As Integer = 75
        Private _fixed As FixedStyle
        Private _columnEdit As DevExpress.XtraEditors.Repository.RepositoryItem

        Public Sub New()
            OptionsColumn = New OptionsColumn(Me)
            DisplayFormat = New FormatInfo(Me)
            GroupFormat = New FormatInfo(Nothing)
        End Sub

        Public Property Name As String = ""
        Public Property CustomizationCaption As String = ""
        Public Property UnboundType As DevExpress.Data.UnboundColumnType
        Public ReadOnly Property AppearanceCell As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property DisplayFormat As FormatInfo
        Public ReadOnly Property GroupFormat As FormatInfo
        Public ReadOnly Property OptionsColumn As OptionsColumn

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                Changed()
            End Set
        End Property

        Public Property FieldName As String
            Get
                Return _fieldName
            End Get
            Set(value As String)
                _fieldName = If(value, "")
                Changed()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                If value = _visible Then Return
                _visible = value
                If Not value Then
                    _visibleIndex = -1
                ElseIf _visibleIndex < 0 Then
                    _visibleIndex = 0
                    If View IsNot Nothing Then
                        For Each c In View.Columns
                            If c IsNot Me AndAlso c._visibleIndex >= _visibleIndex Then _visibleIndex = c._visibleIndex + 1
                        Next
                    End If
                End If
                Changed()
            End Set
        End Property

        Public Property VisibleIndex As Integer
            Get
                Return _visibleIndex
            End Get
            Set(value As Integer)
                _visibleIndex = If(value < 0, -1, value)
                _visible = value >= 0
                Changed()
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return _width
            End Get
            Set(value As Integer)
                _width = value
                Changed()
            End Set
        End Property

        ''' <summary>Width on screen; 0 while the column is not shown.</summary>
        Public ReadOnly Property VisibleWidth As Integer
            Get
                Dim c = GridColumnOf()
                Return If(c Is Nothing, 0, c.Width)
            End Get
        End Property

        Public Property Fixed As FixedStyle
            Get
                Return _fixed
            End Get
            Set(value As FixedStyle)
                _fixed = value
                Changed()
            End Set
        End Property

        ''' <summary>The in-place editor of the column's cells (a check box for RepositoryItemCheckEdit).</summary>
        Public Property ColumnEdit As DevExpress.XtraEditors.Repository.RepositoryItem
            Get
                Return _columnEdit
            End Get
            Set(value As DevExpress.XtraEditors.Repository.RepositoryItem)
                _columnEdit = value
                Changed()
            End Set
        End Property

        ''' <summary>Keeps a width taken from the screen (resize, best fit) without a new layout.</summary>
        Friend Sub KeepWidth(value As Integer)
            _width = value
        End Sub

        ''' <summary>The DataGridView column that shows this column, if it is shown.</summary>
        Friend Function GridColumnOf() As DataGridViewColumn
            If View Is Nothing OrElse View.GridControl Is Nothing Then Return Nothing
            For Each c As DataGridViewColumn In View.GridControl.Grid.Columns
                If c.Tag Is Me Then Return c
            Next
            Return Nothing
        End Function

        Friend Sub Changed()
            If View IsNot Nothing Then View.LayoutChanged()
        End Sub
    End Class

    ''' <summary>How a column shows its values (FormatString as in String.Format / ToString).</summary>
    Partial Public Class FormatInfo
        Private ReadOnly _column As GridColumn
        Private _formatString As String = ""
        Private _formatType As DevExpress.Utils.FormatType

        Friend Sub New(column As GridColumn)
            _column = column
        End Sub

        Public Property FormatString As String
            Get
                Return _formatString
            End Get
            Set(value As String)
                _formatString = If(value, "")
                If _column IsNot Nothing Then _column.Changed()
            End Set
        End Property

        Public Property FormatType As DevExpress.Utils.FormatType
            Get
                Return _formatType
            End Get
            Set(value As DevExpress.Utils.FormatType)
                _formatType = value
                If _column IsNot Nothing Then _column.Changed()
            End Set
        End Property
    End Class

    ''' <summary>Editing options of a column.</summary>
    Partial Public Class OptionsColumn
        Private ReadOnly _column As GridColumn
        Private _allowEdit As Boolean = True
        Private _readOnly As Boolean

        Friend Sub New(column As GridColumn)
            _column = column
        End Sub

        Public Property FixedWidth As Boolean

        Public Property AllowEdit As Boolean
            Get
                Return _allowEdit
            End Get
            Set(value As Boolean)
                _allowEdit = value
                _column.Changed()
            End Set
        End Property

        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(value As Boolean)
                _readOnly = value
                _column.Changed()
            End Set
        End Property
    End Class

    ''' <summary>The columns of a view; Item(fieldName) finds a column by its field.</summary>
    Partial Public Class GridColumnCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridColumn)

        Private ReadOnly _view As GridView

        Friend Sub New(view As GridView)
            _view = view
        End Sub

        Default Public Overloads ReadOnly Property Item(fieldName As String) As GridColumn
            Get
                For Each c In Me
                    If String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase) Then Return c
                Next
                Return Nothing
            End Get
        End Property

        Public Sub AddRange(columns As GridColumn())
            For Each c In columns
                Add(c)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As GridColumn)
            MyBase.InsertItem(index, item)
            item.View = _view
            _view.LayoutChanged()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Me(index).View = Nothing
            MyBase.RemoveItem(index)
            _view.LayoutChanged()
        End Sub

        Protected Overrides Sub ClearItems()
            For Each c In Me
                c.View = Nothing
            Next
            MyBase.ClearItems()
            _view.ColumnsCleared()
            _view.LayoutChanged()
        End Sub
    End Class

End Namespace
