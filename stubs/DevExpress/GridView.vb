' Stand-in for DevExpress (not served), built on WinForms: DevExpress.XtraGrid.Views.
' A GridView shows the rows of its GridControl's data source in the control's DataGridView.
' Row handles are row positions in the grid's own order (after its sort and its filter); the
' data source itself is left unsorted and unfiltered, as callers read it by its own indexes.

Imports DevExpress.Data
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Namespace DevExpress.XtraGrid.Views.Base

    ''' <summary>A view of a grid control.</summary>
    Partial Public Class BaseView
        Inherits Component
        Implements ISupportInitialize

        Private _grid As GridControl
        Friend Init As Integer

        Public Property Name As String = ""

        Public Property GridControl As GridControl
            Get
                Return _grid
            End Get
            Set(value As GridControl)
                Dim old = _grid
                _grid = value
                OnGridControlChanged(old)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            Init += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Init -= 1
            If Init = 0 Then OnEndInit()
        End Sub

        Friend Overridable Sub OnGridControlChanged(old As GridControl)
        End Sub

        Friend Overridable Sub OnEndInit()
        End Sub
    End Class

    Public Enum ShowFilterPanelMode
        [Default]
        Never
    End Enum

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid.ViewInfo

    ''' <summary>What a row indicator cell shows.</summary>
    Partial Public Class RowIndicatorInfo
        Public Property DisplayText As String = ""
        Public Property IsRowIndicator As Boolean
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    Partial Public Class RowIndicatorCustomDrawEventArgs
        Inherits EventArgs

        Public Sub New(rowHandle As Integer, info As RowIndicatorInfo)
            Me.RowHandle = rowHandle
            Me.Info = info
        End Sub

        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Info As RowIndicatorInfo
    End Class

    ''' <summary>A table view of rows and columns.</summary>
    Partial Public Class GridView
        Inherits BaseView

        Public Event ColumnFilterChanged As EventHandler
        Public Event CustomDrawRowIndicator(sender As Object, e As RowIndicatorCustomDrawEventArgs)
        Public Event DataSourceChanged As EventHandler
        Public Event RowCountChanged As EventHandler
        Public Event SelectionChanged(sender As Object, e As SelectionChangedEventArgs)

        ''' <summary>The data source's own view of its table (Nothing for a list).</summary>
        Private _source As DataView
        Private _sourceFilter As String = ""
        Private _sourceSort As String = ""
        ''' <summary>The rows shown: the source view's rows under the grid's filter and sort.</summary>
        Private _view As DataView
        ''' <summary>What the DataGridView is bound to (_view, or the list itself).</summary>
        Private _list As IList
        Private _filter As String = ""
        Private _rowCount As Integer
        Private _viewCaption As String = ""
        Private _indicatorWidth As Integer = -1
        Private _busy As Boolean
        Private _filling As Boolean
        Private _selectionPending As Boolean

        Public Sub New()
            Columns = New GridColumnCollection(Me)
            OptionsView = New GridOptionsView(Me)
            OptionsSelection = New GridOptionsSelection(Me)
        End Sub

        Public ReadOnly Property Columns As GridColumnCollection
        Public ReadOnly Property OptionsView As GridOptionsView
        Public ReadOnly Property OptionsSelection As GridOptionsSelection
        Public ReadOnly Property Appearance As New GridViewAppearances
        Public Property FixedLineWidth As Integer = 2

        ''' <summary>The text above the rows (shown when OptionsView.ShowViewCaption).</summary>
        Public Property ViewCaption As String
            Get
                Return _viewCaption
            End Get
            Set(value As String)
                _viewCaption = If(value, "")
                If IsShown Then GridControl.CaptionLabel.Text = _viewCaption
            End Set
        End Property

        Public Property IndicatorWidth As Integer
            Get
                Return _indicatorWidth
            End Get
            Set(value As Integer)
                _indicatorWidth = value
                OptionsChanged()
            End Set
        End Property

        ''' <summary>The list the rows come from: a DataView for a DataTable or DataView source.</summary>
        Public ReadOnly Property DataSource As Object
            Get
                If _source IsNot Nothing Then Return _source
                Return _list
            End Get
        End Property

        ''' <summary>Rows shown (after the filter).</summary>
        Public ReadOnly Property RowCount As Integer
            Get
                Return If(_list Is Nothing, 0, _list.Count)
            End Get
        End Property

        Public ReadOnly Property DataRowCount As Integer
            Get
                Return RowCount
            End Get
        End Property

        ''' <summary>The filter of the grid's rows, in DataView.RowFilter syntax.</summary>
        Public Property ActiveFilterString As String
            Get
                Return _filter
            End Get
            Set(value As String)
                _filter = If(value, "")
                For Each c In Columns
                    c.FilterText = ""
                Next
                If IsShown Then
                    For Each tb As Control In GridControl.FilterPanel.Controls
                        RemoveHandler tb.TextChanged, AddressOf FilterTextChanged
                        tb.Text = ""
                        AddHandler tb.TextChanged, AddressOf FilterTextChanged
                    Next
                End If
                ApplyFilter()
            End Set
        End Property

        Public ReadOnly Property FocusedRowHandle As Integer
            Get
                If Not IsShown OrElse _list Is Nothing OrElse _list.Count = 0 Then Return GridControl.InvalidRowHandle
                Dim y = Grid.CurrentCellAddress.Y
                If y >= 0 Then Return y
                Dim cm = Manager()
                If cm Is Nothing OrElse cm.Position < 0 Then Return GridControl.InvalidRowHandle
                Return cm.Position
            End Get
        End Property

        Public ReadOnly Property FocusedColumn As GridColumn
            Get
                If Not IsShown OrElse Grid.CurrentCell Is Nothing Then Return Nothing
                Return TryCast(Grid.Columns(Grid.CurrentCell.ColumnIndex).Tag, GridColumn)
            End Get
        End Property

        Public Function GetDataRow(rowHandle As Integer) As DataRow
            Dim drv = TryCast(RowObject(rowHandle), DataRowView)
            Return If(drv Is Nothing, Nothing, drv.Row)
        End Function

        Public Function GetFocusedDataRow() As DataRow
            Return GetDataRow(FocusedRowHandle)
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, fieldName As String) As Object
            Dim item = RowObject(rowHandle)
            If item Is Nothing Then Return Nothing
            Dim drv = TryCast(item, DataRowView)
            If drv IsNot Nothing Then
                If Not drv.Row.Table.Columns.Contains(fieldName) Then Return Nothing
                Return drv(fieldName)
            End If
            Dim p = TypeDescriptor.GetProperties(item).Find(fieldName, True)
            Return If(p Is Nothing, Nothing, p.GetValue(item))
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, column As GridColumn) As Object
            Return GetRowCellValue(rowHandle, column.FieldName)
        End Function

        Public Function GetFocusedRowCellValue(fieldName As String) As Object
            Return GetRowCellValue(FocusedRowHandle, fieldName)
        End Function

        Public Sub SetRowCellValue(rowHandle As Integer, fieldName As String, value As Object)
            Dim item = RowObject(rowHandle)
            Dim drv = TryCast(item, DataRowView)
            If drv IsNot Nothing Then
                drv.Row(fieldName) = If(value, DBNull.Value)
            ElseIf item IsNot Nothing Then
                TypeDescriptor.GetProperties(item).Find(fieldName, True).SetValue(item, value)
                If IsShown Then Grid.InvalidateRow(rowHandle)
            End If
        End Sub

        ''' <summary>Handles of the selected rows, in row order.</summary>
        Public Function GetSelectedRows() As Integer()
            Dim rows As New List(Of Integer)
            If Not IsShown OrElse _list Is Nothing Then Return rows.ToArray()
            For Each r As DataGridViewRow In Grid.SelectedRows
                rows.Add(r.Index)
            Next
            If rows.Count = 0 AndAlso Not OptionsSelection.MultiSelect AndAlso FocusedRowHandle >= 0 Then rows.Add(FocusedRowHandle)
            rows.Sort()
            Return rows.ToArray()
        End Function

        Public Sub SelectRow(rowHandle As Integer)
            If IsShown AndAlso rowHandle >= 0 AndAlso rowHandle < Grid.Rows.Count Then Grid.Rows(rowHandle).Selected = True
        End Sub

        Public Sub SelectAll()
            If IsShown Then Grid.SelectAll()
        End Sub

        ''' <summary>Index in the data source's list of the row with this handle.</summary>
        Public Function GetDataSourceRowIndex(rowHandle As Integer) As Integer
            Dim item = RowObject(rowHandle)
            If item Is Nothing Then Return GridControl.InvalidRowHandle
            If _source Is Nothing Then Return rowHandle
            Dim row = CType(item, DataRowView).Row
            For i = 0 To _source.Count - 1
                If _source(i).Row Is row Then Return i
            Next
            Return GridControl.InvalidRowHandle
        End Function

        ''' <summary>Rows are not grouped, so a row's visible index is its handle.</summary>
        Public Function GetVisibleRowHandle(rowHandle As Integer) As Integer
            Return rowHandle
        End Function

        ''' <summary>Posts the edit in progress and focuses the first row.</summary>
        Public Sub MoveFirst()
            If Not IsShown Then Return
            Grid.EndEdit()
            Dim cm = Manager()
            If cm Is Nothing Then Return
            cm.EndCurrentEdit()
            If cm.Count = 0 Then Return
            If Grid.Columns.Count > 0 AndAlso Grid.Rows.Count > 0 Then
                Grid.CurrentCell = Grid.Rows(0).Cells(ShownGridColumns().First().Index)
            Else
                cm.Position = 0
            End If
        End Sub

        ''' <summary>Reads the rows again from the data source.</summary>
        Public Sub RefreshData()
            Dim cm = Manager()
            If cm IsNot Nothing Then cm.Refresh()
        End Sub

        Public Sub RefreshRow(rowHandle As Integer)
            If IsShown AndAlso rowHandle >= 0 AndAlso rowHandle < Grid.Rows.Count Then Grid.InvalidateRow(rowHandle)
        End Sub

        ''' <summary>Sizes each shown column to its header and cells.</summary>
        Public Sub BestFitColumns()
            If Not IsShown Then Return
            For Each c As DataGridViewColumn In Grid.Columns
                Dim w = PreferredWidth(c)
                CType(c.Tag, GridColumn).KeepWidth(w)
                If Grid.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill Then
                    c.FillWeight = Math.Max(w, 1)
                Else
                    c.Width = Math.Max(w, c.MinimumWidth)
                End If
            Next
        End Sub

        ''' <summary>Width that shows a column's header and all its values.</summary>
        Private Function PreferredWidth(c As DataGridViewColumn) As Integer
            Dim headerFont = If(Grid.ColumnHeadersDefaultCellStyle.Font, Grid.Font)
            Dim w = TextRenderer.MeasureText(c.HeaderText, headerFont).Width + 24
            If TypeOf c Is DataGridViewCheckBoxColumn OrElse TypeOf c Is DataGridViewImageColumn OrElse c.DataPropertyName = "" Then Return w
            Dim cellFont = If(Grid.DefaultCellStyle.Font, Grid.Font)
            Dim fmt = c.DefaultCellStyle.Format
            Dim texts As New List(Of String)
            For i = 0 To RowCount - 1
                Dim v = GetRowCellValue(i, c.DataPropertyName)
                texts.Add(If(fmt <> "" AndAlso TypeOf v Is IFormattable, CType(v, IFormattable).ToString(fmt, Nothing), Convert.ToString(v)))
            Next
            ' Only the longest texts can be the widest; measuring every row is slow on big lists.
            For Each t In texts.Distinct().OrderByDescending(Function(x) x.Length).Take(20)
                w = Math.Max(w, TextRenderer.MeasureText(t, cellFont).Width + 10)
            Next
            Return w
        End Function

#Region "Binding and layout"

        Private ReadOnly Property IsShown As Boolean
            Get
                Return GridControl IsNot Nothing AndAlso GridControl.MainView Is Me
            End Get
        End Property

        Private ReadOnly Property Grid As DataGridView
            Get
                Return GridControl.Grid
            End Get
        End Property

        Private Function Manager() As CurrencyManager
            If Not IsShown OrElse _list Is Nothing OrElse Grid.BindingContext Is Nothing Then Return Nothing
            Return CType(Grid.BindingContext(_list), CurrencyManager)
        End Function

        Private Function RowObject(rowHandle As Integer) As Object
            If _list Is Nothing OrElse rowHandle < 0 OrElse rowHandle >= _list.Count Then Return Nothing
            Return _list(rowHandle)
        End Function

        ''' <summary>Reads the grid control's data source and shows it.</summary>
        Friend Sub Bind(Optional dataChanged As Boolean = False)
            If Not IsShown OrElse Init > 0 OrElse GridControl.Initializing Then Return
            If _source IsNot Nothing Then RemoveHandler _source.ListChanged, AddressOf SourceListChanged
            If _view IsNot Nothing Then RemoveHandler _view.ListChanged, AddressOf ViewListChanged
            _source = Nothing
            _view = Nothing
            _list = Nothing
            Dim ds As Object = GridControl.DataSource
            If TypeOf ds Is DataSet Then
                Dim dset = CType(ds, DataSet)
                If GridControl.DataMember <> "" Then
                    ds = dset.Tables(GridControl.DataMember)
                ElseIf dset.Tables.Count > 0 Then
                    ds = dset.Tables(0)
                End If
            End If
            If TypeOf ds Is DataTable Then ds = CType(ds, DataTable).DefaultView
            ' A DataView with no table shows no rows.
            If TypeOf ds Is DataView AndAlso CType(ds, DataView).Table Is Nothing Then ds = Nothing
            If TypeOf ds Is DataView Then
                _source = CType(ds, DataView)
                _sourceFilter = _source.RowFilter
                _sourceSort = _source.Sort
                _view = New DataView(_source.Table, CombinedFilter(), _source.Sort, _source.RowStateFilter)
                AddHandler _source.ListChanged, AddressOf SourceListChanged
                AddHandler _view.ListChanged, AddressOf ViewListChanged
                _list = _view
            ElseIf TypeOf ds Is IListSource Then
                _list = CType(ds, IListSource).GetList()
            Else
                _list = TryCast(ds, IList)
            End If
            If _list IsNot Nothing AndAlso Columns.Count = 0 Then PopulateColumns()
            Rebuild()
            If Not dataChanged AndAlso GridControl.DataSource Is Nothing Then Return
            RaiseEvent DataSourceChanged(Me, EventArgs.Empty)
            CheckRowCount()
            RaiseEvent SelectionChanged(Me, New SelectionChangedEventArgs)
        End Sub

        ''' <summary>A view without columns gets one per field of the data.</summary>
        Private Sub PopulateColumns()
            _filling = True
            Try
                For Each p As PropertyDescriptor In ListBindingHelper.GetListItemProperties(_list)
                    Columns.Add(New GridColumn With {.FieldName = p.Name, .Caption = p.Name, .Name = "col" & p.Name, .Visible = True})
                Next
            Finally
                _filling = False
            End Try
        End Sub

        ''' <summary>The columns shown, left to right.</summary>
        Friend Overridable Function DisplayedColumns() As List(Of GridColumn)
            Return Columns.Where(Function(c) c.Visible).
                OrderBy(Function(c) If(c.Fixed = FixedStyle.Left, 0, 1)).
                ThenBy(Function(c) c.VisibleIndex).ToList()
        End Function

        ''' <summary>A column, its caption, visibility or format changed.</summary>
        Friend Sub LayoutChanged()
            If _filling OrElse Not IsShown OrElse Init > 0 OrElse GridControl.Initializing Then Return
            Rebuild()
        End Sub

        Friend Sub ColumnsCleared()
            If _filter = "" Then Return
            _filter = ""
            ApplyFilter()
        End Sub

        Friend Overrides Sub OnEndInit()
            Bind()
        End Sub

        ''' <summary>Makes the DataGridView columns from the shown columns and binds the rows.</summary>
        Private Sub Rebuild()
            _busy = True
            Try
                Grid.DataSource = Nothing
                Grid.Columns.Clear()
                Dim fields = If(_list Is Nothing, Nothing, ListBindingHelper.GetListItemProperties(_list))
                For Each col In DisplayedColumns()
                    Dim prop = If(fields Is Nothing OrElse col.FieldName = "", Nothing, fields.Find(col.FieldName, True))
                    Dim isCheck = TypeOf col.ColumnEdit Is DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit OrElse
                        col.UnboundType = UnboundColumnType.Boolean OrElse (prop IsNot Nothing AndAlso prop.PropertyType Is GetType(Boolean))
                    Dim c As DataGridViewColumn
                    If isCheck Then
                        Dim box As New DataGridViewCheckBoxColumn
                        ' A number field is ticked by 1 and cleared by 0.
                        If prop IsNot Nothing AndAlso prop.PropertyType IsNot GetType(Boolean) AndAlso prop.PropertyType.IsPrimitive Then
                            box.TrueValue = Convert.ChangeType(1, prop.PropertyType)
                            box.FalseValue = Convert.ChangeType(0, prop.PropertyType)
                        End If
                        c = box
                    ElseIf prop IsNot Nothing AndAlso (prop.PropertyType Is GetType(Byte()) OrElse GetType(Image).IsAssignableFrom(prop.PropertyType)) Then
                        c = New DataGridViewImageColumn With {.ImageLayout = DataGridViewImageCellLayout.Zoom}
                    Else
                        c = New DataGridViewTextBoxColumn
                        Dim fmt = col.DisplayFormat.FormatString
                        If fmt = "" AndAlso col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime Then fmt = "d"
                        c.DefaultCellStyle.Format = fmt
                    End If
                    c.Tag = col
                    c.Name = col.Name
                    If prop IsNot Nothing Then c.DataPropertyName = prop.Name
                    c.HeaderText = If(col.Caption <> "", col.Caption, col.FieldName)
                    c.Width = Math.Max(col.Width, c.MinimumWidth)
                    c.FillWeight = Math.Max(col.Width, 1)
                    c.ReadOnly = col.OptionsColumn.ReadOnly OrElse Not col.OptionsColumn.AllowEdit
                    If col.OptionsColumn.FixedWidth Then c.Resizable = DataGridViewTriState.False
                    c.SortMode = If(_view IsNot Nothing, DataGridViewColumnSortMode.Automatic, DataGridViewColumnSortMode.NotSortable)
                    If Not col.AppearanceCell.BackColor.IsEmpty Then c.DefaultCellStyle.BackColor = col.AppearanceCell.BackColor
                    Grid.Columns.Add(c)
                    ' A fixed column keeps its width while the others fill the grid (ColumnAutoWidth).
                    If col.Fixed = FixedStyle.Left Then c.Frozen = True : c.AutoSizeMode = DataGridViewAutoSizeColumnMode.None
                Next
                ApplyOptions()
                Grid.DataSource = _list
            Finally
                _busy = False
            End Try
            MakeFilterRow()
        End Sub

        ''' <summary>An option of the view changed.</summary>
        Friend Sub OptionsChanged()
            If Not IsShown OrElse Init > 0 OrElse GridControl.Initializing Then Return
            ApplyOptions()
            MakeFilterRow()
        End Sub

        Private Sub ApplyOptions()
            Grid.MultiSelect = OptionsSelection.MultiSelect
            Grid.RowHeadersVisible = OptionsView.ShowIndicator
            If _indicatorWidth > 3 Then Grid.RowHeadersWidth = _indicatorWidth
            Grid.AutoSizeColumnsMode = If(OptionsView.ColumnAutoWidth, DataGridViewAutoSizeColumnsMode.Fill, DataGridViewAutoSizeColumnsMode.None)
            Grid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
            If Appearance.Row.Options.UseFont AndAlso Appearance.Row.Font IsNot Nothing Then
                Grid.DefaultCellStyle.Font = Appearance.Row.Font
                Grid.RowTemplate.Height = Appearance.Row.Font.Height + 8
            End If
            If Appearance.HeaderPanel.Options.UseFont AndAlso Appearance.HeaderPanel.Font IsNot Nothing Then
                Grid.ColumnHeadersDefaultCellStyle.Font = Appearance.HeaderPanel.Font
            End If
            Grid.AlternatingRowsDefaultCellStyle.BackColor = If(OptionsView.EnableAppearanceEvenRow, Color.AliceBlue, Color.Empty)
            GridControl.CaptionLabel.Text = _viewCaption
            GridControl.CaptionLabel.Visible = OptionsView.ShowViewCaption
            GridControl.FilterPanel.Visible = OptionsView.ShowAutoFilterRow
        End Sub

        Friend Overrides Sub OnGridControlChanged(old As GridControl)
            If old IsNot Nothing Then
                RemoveHandler old.Grid.CellPainting, AddressOf GridCellPainting
                RemoveHandler old.Grid.SelectionChanged, AddressOf GridSelectionChanged
                RemoveHandler old.Grid.CurrentCellChanged, AddressOf GridCurrentCellChanged
                RemoveHandler old.Grid.CurrentCellDirtyStateChanged, AddressOf GridDirtyStateChanged
                RemoveHandler old.Grid.CellContentClick, AddressOf GridDirtyStateChanged
                RemoveHandler old.Grid.CellValueChanged, AddressOf GridCellValueChanged
                RemoveHandler old.Grid.ColumnWidthChanged, AddressOf GridColumnWidthChanged
                RemoveHandler old.Grid.Scroll, AddressOf GridLayoutChanged
                RemoveHandler old.Grid.SizeChanged, AddressOf GridLayoutChanged
                RemoveHandler old.Grid.RowHeadersWidthChanged, AddressOf GridLayoutChanged
            End If
            If GridControl IsNot Nothing Then
                AddHandler Grid.CellPainting, AddressOf GridCellPainting
                AddHandler Grid.SelectionChanged, AddressOf GridSelectionChanged
                AddHandler Grid.CurrentCellChanged, AddressOf GridCurrentCellChanged
                AddHandler Grid.CurrentCellDirtyStateChanged, AddressOf GridDirtyStateChanged
                AddHandler Grid.CellContentClick, AddressOf GridDirtyStateChanged
                AddHandler Grid.CellValueChanged, AddressOf GridCellValueChanged
                AddHandler Grid.ColumnWidthChanged, AddressOf GridColumnWidthChanged
                AddHandler Grid.Scroll, AddressOf GridLayoutChanged
                AddHandler Grid.SizeChanged, AddressOf GridLayoutChanged
                AddHandler Grid.RowHeadersWidthChanged, AddressOf GridLayoutChanged
                Bind()
            End If
        End Sub

#End Region

#Region "Filter"

        Private Function CombinedFilter() As String
            If _sourceFilter = "" Then Return _filter
            If _filter = "" Then Return _sourceFilter
            Return "(" & _sourceFilter & ") AND (" & _filter & ")"
        End Function

        Private Sub ApplyFilter()
            If _view IsNot Nothing Then _view.RowFilter = CombinedFilter()
            RaiseEvent ColumnFilterChanged(Me, EventArgs.Empty)
        End Sub

        ''' <summary>The filter typed in the auto filter row: each cell keeps the rows whose value
        ''' contains its text.</summary>
        Private Function FilterRowString() As String
            Dim parts As New List(Of String)
            If _source Is Nothing Then Return ""
            For Each col In Columns
                If col.FilterText = "" OrElse Not _source.Table.Columns.Contains(col.FieldName) Then Continue For
                Dim name = "[" & col.FieldName.Replace("\", "\\").Replace("]", "\]") & "]"
                Dim text As New System.Text.StringBuilder
                For Each ch In col.FilterText
                    If "*%[]".IndexOf(ch) >= 0 Then
                        text.Append("[" & ch & "]")
                    ElseIf ch = "'"c Then
                        text.Append("''")
                    Else
                        text.Append(ch)
                    End If
                Next
                If _source.Table.Columns(col.FieldName).DataType IsNot GetType(String) Then name = "CONVERT(" & name & ", 'System.String')"
                parts.Add(name & " LIKE '%" & text.ToString() & "%'")
            Next
            Return String.Join(" AND ", parts)
        End Function

        Private Sub FilterTextChanged(sender As Object, e As EventArgs)
            Dim tb = CType(sender, TextBox)
            CType(tb.Tag, GridColumn).FilterText = tb.Text
            _filter = FilterRowString()
            ApplyFilter()
        End Sub

        ''' <summary>One text box over each shown column.</summary>
        Private Sub MakeFilterRow()
            Dim panel = GridControl.FilterPanel
            For Each old As Control In panel.Controls.Cast(Of Control).ToList()
                old.Dispose()
            Next
            If Not OptionsView.ShowAutoFilterRow Then Return
            For Each c As DataGridViewColumn In Grid.Columns
                Dim col = CType(c.Tag, GridColumn)
                Dim tb As New TextBox With {.Tag = col, .Text = col.FilterText, .BorderStyle = BorderStyle.FixedSingle}
                AddHandler tb.TextChanged, AddressOf FilterTextChanged
                panel.Controls.Add(tb)
            Next
            PlaceFilterRow()
        End Sub

        Private Sub PlaceFilterRow()
            Dim panel = GridControl.FilterPanel
            If panel.Controls.Count = 0 Then Return
            Dim frozenX = If(Grid.RowHeadersVisible, Grid.RowHeadersWidth, 0)
            Dim x = 0
            Dim boxes = panel.Controls.Cast(Of Control).ToDictionary(Function(b) b.Tag)
            For Each c In ShownGridColumns()
                Dim tb As Control = Nothing
                If boxes.TryGetValue(c.Tag, tb) Then
                    If c.Frozen Then
                        tb.SetBounds(frozenX, 0, c.Width, panel.Height)
                        tb.BringToFront()
                        frozenX += c.Width
                    Else
                        tb.SetBounds(frozenX + x - Grid.HorizontalScrollingOffset, 0, c.Width, panel.Height)
                        x += c.Width
                    End If
                End If
            Next
        End Sub

        ''' <summary>The DataGridView's columns, left to right.</summary>
        Private Function ShownGridColumns() As List(Of DataGridViewColumn)
            Return Grid.Columns.Cast(Of DataGridViewColumn).Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).ToList()
        End Function

        Private Sub SourceListChanged(sender As Object, e As ListChangedEventArgs)
            If e.ListChangedType <> ListChangedType.Reset Then Return
            If _source.Sort <> _sourceSort Then
                _sourceSort = _source.Sort
                _view.Sort = _sourceSort
            End If
            If _source.RowFilter <> _sourceFilter Then
                _sourceFilter = _source.RowFilter
                _view.RowFilter = CombinedFilter()
            End If
        End Sub

#End Region

#Region "DataGridView events"

        Private Sub ViewListChanged(sender As Object, e As ListChangedEventArgs)
            CheckRowCount()
        End Sub

        Private Sub CheckRowCount()
            If RowCount = _rowCount Then Return
            _rowCount = RowCount
            RaiseEvent RowCountChanged(Me, EventArgs.Empty)
        End Sub

        Private Sub GridCellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs)
            If e.ColumnIndex <> -1 OrElse e.RowIndex < 0 OrElse Not IsShown Then Return
            Dim args As New RowIndicatorCustomDrawEventArgs(e.RowIndex, New RowIndicatorInfo With {.IsRowIndicator = True})
            RaiseEvent CustomDrawRowIndicator(Me, args)
            If args.Info.DisplayText = "" Then Return
            e.PaintBackground(e.ClipBounds, False)
            TextRenderer.DrawText(e.Graphics, args.Info.DisplayText, If(e.CellStyle.Font, Grid.Font), e.CellBounds, e.CellStyle.ForeColor,
                                  TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            e.Handled = True
        End Sub

        ''' <summary>The DataGridView's changes of selection come in bursts (clear, then select);
        ''' the view reports each burst once.</summary>
        Private Sub GridSelectionChanged(sender As Object, e As EventArgs)
            If _busy OrElse Not IsShown OrElse _selectionPending Then Return
            If Not Grid.IsHandleCreated Then
                RaiseEvent SelectionChanged(Me, New SelectionChangedEventArgs)
                Return
            End If
            _selectionPending = True
            Grid.BeginInvoke(New MethodInvoker(Sub()
                                                   _selectionPending = False
                                                   RaiseEvent SelectionChanged(Me, New SelectionChangedEventArgs)
                                               End Sub))
        End Sub

        ''' <summary>Moves the form's own bindings of the data source to the focused row.</summary>
        Private Sub GridCurrentCellChanged(sender As Object, e As EventArgs)
            If _busy OrElse Not IsShown Then Return
            Dim ds = GridControl.DataSource
            Dim ctx = GridControl.BindingContext
            If ds Is Nothing OrElse ctx Is Nothing OrElse Not ctx.Contains(ds) Then Return
            Dim i = GetDataSourceRowIndex(FocusedRowHandle)
            If i >= 0 Then ctx(ds).Position = i
        End Sub

        ''' <summary>A check box writes its value as soon as it is clicked (Mono's grid raises no
        ''' CurrentCellDirtyStateChanged, only the content click that toggled the box).</summary>
        Private Sub GridDirtyStateChanged(sender As Object, e As EventArgs)
            If TypeOf Grid.CurrentCell Is DataGridViewCheckBoxCell AndAlso (Grid.IsCurrentCellDirty OrElse Grid.CurrentCell.IsInEditMode) Then
                Grid.CommitEdit(DataGridViewDataErrorContexts.Commit)
            End If
        End Sub

        ''' <summary>An edited cell's value is posted to its data row.</summary>
        Private Sub GridCellValueChanged(sender As Object, e As DataGridViewCellEventArgs)
            If _busy OrElse e.RowIndex < 0 OrElse Not IsShown OrElse Not Grid.IsHandleCreated Then Return
            Grid.BeginInvoke(New MethodInvoker(Sub()
                                                   Dim cm = Manager()
                                                   If cm IsNot Nothing Then cm.EndCurrentEdit()
                                               End Sub))
        End Sub

        Private Sub GridColumnWidthChanged(sender As Object, e As DataGridViewColumnEventArgs)
            If _busy OrElse Not IsShown Then Return
            If Grid.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.None Then CType(e.Column.Tag, GridColumn).KeepWidth(e.Column.Width)
            PlaceFilterRow()
        End Sub

        Private Sub GridLayoutChanged(sender As Object, e As EventArgs)
            If IsShown Then PlaceFilterRow()
        End Sub

#End Region

    End Class

    ''' <summary>Fonts of the column headers and of the rows.</summary>
    Partial Public Class GridViewAppearances
        Public ReadOnly Property HeaderPanel As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property Row As New DevExpress.Utils.AppearanceObject
    End Class

    Partial Public Class GridOptionsView
        Private ReadOnly _view As GridView
        Private _columnAutoWidth As Boolean = True
        Private _showAutoFilterRow As Boolean
        Private _showViewCaption As Boolean
        Private _showIndicator As Boolean = True
        Private _enableAppearanceEvenRow As Boolean

        Friend Sub New(view As GridView)
            _view = view
        End Sub

        Public Property ShowGroupPanel As Boolean = True
        Public Property ShowFooter As Boolean
        Public Property ShowFilterPanelMode As ShowFilterPanelMode

        ''' <summary>Columns share the grid's width (True) or keep their own widths and scroll.</summary>
        Public Property ColumnAutoWidth As Boolean
            Get
                Return _columnAutoWidth
            End Get
            Set(value As Boolean)
                _columnAutoWidth = value
                _view.OptionsChanged()
            End Set
        End Property

        Public Property ShowAutoFilterRow As Boolean
            Get
                Return _showAutoFilterRow
            End Get
            Set(value As Boolean)
                _showAutoFilterRow = value
                _view.OptionsChanged()
            End Set
        End Property

        Public Property ShowViewCaption As Boolean
            Get
                Return _showViewCaption
            End Get
            Set(value As Boolean)
                _showViewCaption = value
                _view.OptionsChanged()
            End Set
        End Property

        Public Property ShowIndicator As Boolean
            Get
                Return _showIndicator
            End Get
            Set(value As Boolean)
                _showIndicator = value
                _view.OptionsChanged()
            End Set
        End Property

        Public Property EnableAppearanceEvenRow As Boolean
            Get
                Return _enableAppearanceEvenRow
            End Get
            Set(value As Boolean)
                _enableAppearanceEvenRow = value
                _view.OptionsChanged()
            End Set
        End Property
    End Class

    Partial Public Class GridOptionsSelection
        Private ReadOnly _view As GridView
        Private _multiSelect As Boolean

        Friend Sub New(view As GridView)
            _view = view
        End Sub

        Public Property MultiSelect As Boolean
            Get
                Return _multiSelect
            End Get
            Set(value As Boolean)
                _multiSelect = value
                _view.OptionsChanged()
            End Set
        End Property
    End Class

End Namespace
