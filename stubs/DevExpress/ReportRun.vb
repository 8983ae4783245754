' Stand-in for DevExpress reporting: the run of a report. It walks the data rows in order,
' breaks them into groups, fires the print and summary events, evaluates bindings and summaries
' and lays the bands out onto pages. Page items are kept in hundredths of an inch.

Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI

    Public Enum PageItemKind
        Text
        Line
        Image
        Check
        Shape
    End Enum

    ''' <summary>One thing drawn on a page: a control's text, line, picture, check box or shape within its bounds.</summary>
    Public Class PageItem
        Public Property Kind As PageItemKind
        Public Property Bounds As RectangleF
        Public Property Text As String = ""
        Public Property Font As Font
        Public Property ForeColor As Color
        Public Property BackColor As Color
        Public Property BorderColor As Color
        Public Property Borders As BorderSide
        Public Property BorderWidth As Single
        Public Property Padding As PaddingInfo
        Public Property Alignment As TextAlignment
        Public Property Angle As Single
        Public Property Image As Image
        Public Property Sizing As ImageSizeMode
        Public Property LineDirection As LineDirection
        Public Property LineStyle As DashStyle
        Public Property LineWidth As Single
        Public Property Checked As Boolean
        Public Property FillColor As Color

        ''' <summary>The control the item comes from.</summary>
        Public Property Source As XRControl

        Friend IsPageInfo As Boolean

        Friend Function Offset(ByVal dx As Single, ByVal dy As Single) As PageItem
            Dim copy As PageItem = CType(MemberwiseClone(), PageItem)
            copy.Bounds = New RectangleF(Bounds.X + dx, Bounds.Y + dy, Bounds.Width, Bounds.Height)
            Return copy
        End Function

        ''' <summary>Draws the item; the Graphics is scaled so that one unit is a hundredth of an inch.</summary>
        Friend Sub Draw(ByVal g As Graphics)
            Dim r As RectangleF = Bounds
            If BackColor.A > 0 AndAlso Kind <> PageItemKind.Line Then
                Using b As New SolidBrush(BackColor)
                    g.FillRectangle(b, r)
                End Using
            End If
            Select Case Kind
                Case PageItemKind.Text
                    DrawText(g, InnerRect(), Text)
                Case PageItemKind.Line
                    Using p As New Pen(ForeColor, Math.Max(LineWidth, 1))
                        p.DashStyle = LineStyle
                        Select Case LineDirection
                            Case LineDirection.Horizontal
                                g.DrawLine(p, r.Left, r.Top + r.Height / 2, r.Right, r.Top + r.Height / 2)
                            Case LineDirection.Vertical
                                g.DrawLine(p, r.Left + r.Width / 2, r.Top, r.Left + r.Width / 2, r.Bottom)
                            Case LineDirection.Slant
                                g.DrawLine(p, r.Left, r.Bottom, r.Right, r.Top)
                            Case LineDirection.BackSlant
                                g.DrawLine(p, r.Left, r.Top, r.Right, r.Bottom)
                        End Select
                    End Using
                    Return
                Case PageItemKind.Image
                    If Image IsNot Nothing Then DrawImage(g, r)
                Case PageItemKind.Check
                    Dim box As Single = Math.Min(13, r.Height)
                    Dim boxRect As New RectangleF(r.Left + 2, r.Top + (r.Height - box) / 2, box, box)
                    Using p As New Pen(ForeColor, 1)
                        g.DrawRectangle(p, boxRect.X, boxRect.Y, boxRect.Width, boxRect.Height)
                        If Checked Then
                            g.DrawLine(p, boxRect.Left + 2, boxRect.Top + box / 2, boxRect.Left + box / 2.5!, boxRect.Bottom - 2)
                            g.DrawLine(p, boxRect.Left + box / 2.5!, boxRect.Bottom - 2, boxRect.Right - 2, boxRect.Top + 2)
                        End If
                    End Using
                    DrawText(g, New RectangleF(boxRect.Right + 4, r.Top, Math.Max(r.Right - boxRect.Right - 4, 0), r.Height), Text)
                Case PageItemKind.Shape
                    DrawArrow(g, r)
            End Select
            DrawBorders(g, r)
        End Sub

        Private Function InnerRect() As RectangleF
            Dim k As Single = If(Padding.Dpi > 0, 100.0! / Padding.Dpi, 1)
            Return New RectangleF(Bounds.X + Padding.Left * k, Bounds.Y + Padding.Top * k,
                                  Math.Max(Bounds.Width - (Padding.Left + Padding.Right) * k, 0),
                                  Math.Max(Bounds.Height - (Padding.Top + Padding.Bottom) * k, 0))
        End Function

        Private Sub DrawText(ByVal g As Graphics, ByVal r As RectangleF, ByVal s As String)
            If String.IsNullOrEmpty(s) OrElse Font Is Nothing Then Return
            Using f As New Font(Font.FontFamily, Font.SizeInPoints * 100.0! / 72.0!, Font.Style, GraphicsUnit.Pixel),
                  b As New SolidBrush(ForeColor),
                  sf As New StringFormat()
                Select Case Alignment
                    Case TextAlignment.TopCenter, TextAlignment.MiddleCenter, TextAlignment.BottomCenter
                        sf.Alignment = StringAlignment.Center
                    Case TextAlignment.TopRight, TextAlignment.MiddleRight, TextAlignment.BottomRight
                        sf.Alignment = StringAlignment.Far
                    Case Else
                        sf.Alignment = StringAlignment.Near
                End Select
                Select Case Alignment
                    Case TextAlignment.MiddleLeft, TextAlignment.MiddleCenter, TextAlignment.MiddleRight, TextAlignment.MiddleJustify
                        sf.LineAlignment = StringAlignment.Center
                    Case TextAlignment.BottomLeft, TextAlignment.BottomCenter, TextAlignment.BottomRight, TextAlignment.BottomJustify
                        sf.LineAlignment = StringAlignment.Far
                    Case Else
                        sf.LineAlignment = StringAlignment.Near
                End Select
                Dim state As GraphicsState = g.Save()
                g.IntersectClip(Bounds)
                If Angle <> 0 Then
                    g.TranslateTransform(r.Left + r.Width / 2, r.Top + r.Height / 2)
                    g.RotateTransform(-Angle)
                    Dim turned As Boolean = CInt(Math.Abs(Angle)) Mod 180 = 90
                    Dim w As Single = If(turned, r.Height, r.Width)
                    Dim h As Single = If(turned, r.Width, r.Height)
                    g.DrawString(s, f, b, New RectangleF(-w / 2, -h / 2, w, h), sf)
                Else
                    g.DrawString(s, f, b, r, sf)
                End If
                g.Restore(state)
            End Using
        End Sub

        Private Sub DrawImage(ByVal g As Graphics, ByVal r As RectangleF)
            Dim state As GraphicsState = g.Save()
            g.IntersectClip(r)
            Dim w As Single = Image.Width * 100.0! / Math.Max(Image.HorizontalResolution, 1)
            Dim h As Single = Image.Height * 100.0! / Math.Max(Image.VerticalResolution, 1)
            Select Case Sizing
                Case ImageSizeMode.StretchImage
                    g.DrawImage(Image, r)
                Case ImageSizeMode.CenterImage
                    g.DrawImage(Image, r.Left + (r.Width - w) / 2, r.Top + (r.Height - h) / 2, w, h)
                Case Else
                    g.DrawImage(Image, r.Left, r.Top, w, h)
            End Select
            g.Restore(state)
        End Sub

        Private Sub DrawArrow(ByVal g As Graphics, ByVal r As RectangleF)
            Dim state As GraphicsState = g.Save()
            g.TranslateTransform(r.Left + r.Width / 2, r.Top + r.Height / 2)
            g.RotateTransform(-Angle)
            Dim w As Single = r.Width / 2, h As Single = r.Height / 2
            Dim pts As PointF() = {New PointF(0, -h), New PointF(w, 0), New PointF(w / 2, 0), New PointF(w / 2, h),
                                   New PointF(-w / 2, h), New PointF(-w / 2, 0), New PointF(-w, 0)}
            If FillColor.A > 0 Then
                Using b As New SolidBrush(FillColor)
                    g.FillPolygon(b, pts)
                End Using
            End If
            Using p As New Pen(ForeColor, 1)
                g.DrawPolygon(p, pts)
            End Using
            g.Restore(state)
        End Sub

        Private Sub DrawBorders(ByVal g As Graphics, ByVal r As RectangleF)
            If Borders = BorderSide.None Then Return
            Using p As New Pen(BorderColor, Math.Max(BorderWidth, 1))
                If (Borders And BorderSide.Left) <> 0 Then g.DrawLine(p, r.Left, r.Top, r.Left, r.Bottom)
                If (Borders And BorderSide.Top) <> 0 Then g.DrawLine(p, r.Left, r.Top, r.Right, r.Top)
                If (Borders And BorderSide.Right) <> 0 Then g.DrawLine(p, r.Right, r.Top, r.Right, r.Bottom)
                If (Borders And BorderSide.Bottom) <> 0 Then g.DrawLine(p, r.Left, r.Bottom, r.Right, r.Bottom)
            End Using
        End Sub
    End Class

    ''' <summary>A page of a run; Width and Height are in hundredths of an inch.</summary>
    Public Class ReportPage
        Public Property Index As Integer
        Public Property Width As Single
        Public Property Height As Single
        Public ReadOnly Property Items As New List(Of PageItem)

        ''' <summary>Draws the page; zoom 1 is 100 pixels per inch.</summary>
        Public Sub Draw(ByVal g As Graphics, ByVal zoom As Single)
            Dim state As GraphicsState = g.Save()
            g.PageUnit = GraphicsUnit.Pixel
            g.ScaleTransform(zoom, zoom)
            g.SmoothingMode = SmoothingMode.AntiAlias
            g.TextRenderingHint = Drawing.Text.TextRenderingHint.AntiAlias
            For Each item As PageItem In Items
                item.Draw(g)
            Next
            g.Restore(state)
        End Sub

        Public Function ToBitmap(ByVal zoom As Single) As Bitmap
            Dim bmp As New Bitmap(Math.Max(CInt(Width * zoom), 1), Math.Max(CInt(Height * zoom), 1))
            Using g As Graphics = Graphics.FromImage(bmp)
                g.Clear(Color.White)
                Draw(g, zoom)
            End Using
            Return bmp
        End Function
    End Class

    ''' <summary>What one band printed: its items (relative to the band's top left) and its height.</summary>
    Friend Class BandChunk
        Public Items As New List(Of PageItem)
        Public Height As Single
        Public DesignedHeight As Single
        Public BreakAt As Single = -1
    End Class

    Friend Class ReportRun
        Private ReadOnly _report As XtraReport
        Private ReadOnly _nested As Boolean
        Private ReadOnly _s As Single
        Private ReadOnly _pages As New List(Of ReportPage)
        Private _page As ReportPage
        Private _y As Single
        Private _pageHasBody As Boolean
        Private _pageW As Single, _pageH As Single, _ml As Single, _mt As Single, _mb As Single, _contentW As Single
        Private _topMargin As Band, _bottomMargin As Band, _pageHeader As Band, _pageFooter As Band
        Private ReadOnly _summaries As New List(Of XRLabel)
        Private ReadOnly _values As New Dictionary(Of XRLabel, List(Of Object))
        Private ReadOnly _lastText As New Dictionary(Of XRControl, String)
        Private _innermostLevel As Integer = -1

        Friend CurrentRow As Object
        ''' <summary>Height used by a nested (subreport) run.</summary>
        Friend Height As Single

        Public Sub New(ByVal report As XtraReport, ByVal nested As Boolean)
            _report = report
            _nested = nested
            _s = report.UnitScale
        End Sub

        Public Function Run() As List(Of ReportPage)
            Dim outer As ReportRun = _report.CurrentRun
            _report.CurrentRun = Me
            Try
                ' The report's own BeforePrint comes first, once per run (also for a subreport).
                _report.OnBeforePrint(New PrintEventArgs())
                Dim bands As New List(Of Band)
                For Each b As Band In _report.Bands
                    bands.Add(b)
                Next
                _topMargin = bands.FirstOrDefault(Function(b) b.Kind = BandKind.TopMargin)
                _bottomMargin = bands.FirstOrDefault(Function(b) b.Kind = BandKind.BottomMargin)
                _pageHeader = bands.FirstOrDefault(Function(b) b.Kind = BandKind.PageHeader)
                _pageFooter = bands.FirstOrDefault(Function(b) b.Kind = BandKind.PageFooter)
                Dim reportHeader As Band = bands.FirstOrDefault(Function(b) b.Kind = BandKind.ReportHeader)
                Dim reportFooter As Band = bands.FirstOrDefault(Function(b) b.Kind = BandKind.ReportFooter)
                Dim detail As Band = bands.FirstOrDefault(Function(b) b.Kind = BandKind.Detail)
                ' Outermost group (highest Level) first.
                Dim headers As List(Of GroupHeaderBand) = bands.OfType(Of GroupHeaderBand)().OrderByDescending(Function(h) h.Level).ToList()
                Dim footers As List(Of GroupFooterBand) = bands.OfType(Of GroupFooterBand)().ToList()
                If headers.Count > 0 Then _innermostLevel = headers(headers.Count - 1).Level

                For Each b As Band In bands
                    CollectSummaries(b)
                Next

                Dim size As SizeF = _report.PageSizeHundredths()
                _pageW = size.Width : _pageH = size.Height
                If _nested Then
                    _page = New ReportPage With {.Index = 0, .Width = _pageW, .Height = _pageH}
                    _pages.Add(_page)
                    _contentW = _pageW
                Else
                    _ml = _report.Margins.Left * _s
                    _mt = _report.Margins.Top * _s
                    _mb = _report.Margins.Bottom * _s
                    _contentW = _pageW - _ml - _report.Margins.Right * _s
                End If

                For Each c As XRLabel In _summaries
                    ResetSummary(c)
                Next
                ' The headers show the first row, the footers the last.
                Dim rows As List(Of Object) = GetRows(_report.DataSource, _report.DataMember)
                If rows IsNot Nothing AndAlso rows.Count > 0 Then CurrentRow = rows(0)
                If Not _nested Then NewPage(True)
                PrintBand(reportHeader)
                If Not _nested Then Place(RenderBand(_pageHeader), True)

                If rows Is Nothing Then
                    ' No data source: the detail band prints once.
                    For Each h As GroupHeaderBand In headers
                        StartGroup(h)
                    Next
                    PrintDetail(detail)
                    EndGroups(headers, footers, 0)
                ElseIf rows.Count > 0 Then
                    Dim previous As Object = Nothing
                    For i As Integer = 0 To rows.Count - 1
                        Dim first As Integer = 0
                        If i > 0 Then
                            first = headers.Count
                            For k As Integer = 0 To headers.Count - 1
                                If Not SameGroup(headers(k), previous, rows(i)) Then
                                    first = k
                                    Exit For
                                End If
                            Next
                            CurrentRow = previous
                            EndGroups(headers, footers, first)
                        End If
                        CurrentRow = rows(i)
                        For k As Integer = first To headers.Count - 1
                            StartGroup(headers(k))
                        Next
                        PrintDetail(detail)
                        previous = rows(i)
                    Next
                    EndGroups(headers, footers, 0)
                End If
                ' Footers of levels that have no header end the report's one group.
                For Each f As GroupFooterBand In footers
                    If Not headers.Any(Function(h) h.Level = f.Level) Then PrintBand(f)
                Next
                PrintBand(reportFooter)

                If _nested Then
                    Height = _y
                Else
                    EndPage()
                    FinishPages()
                End If
                Return _pages
            Finally
                _report.CurrentRun = outer
            End Try
        End Function

        ' ---- groups ----

        Private Function SameGroup(ByVal header As GroupHeaderBand, ByVal a As Object, ByVal b As Object) As Boolean
            For Each f As GroupField In header.GroupFields
                If Not Object.Equals(GetValue(a, f.FieldName), GetValue(b, f.FieldName)) Then Return False
            Next
            Return True
        End Function

        Private Sub StartGroup(ByVal header As GroupHeaderBand)
            For Each c As XRLabel In _summaries
                Dim scope As Integer
                If ScopeOf(c, scope) = SummaryRunning.Group AndAlso scope = header.Level Then ResetSummary(c)
            Next
            PrintBand(header)
        End Sub

        ''' <summary>Prints the footers of the groups headers(first) and inner ones, innermost first.</summary>
        Private Sub EndGroups(ByVal headers As List(Of GroupHeaderBand), ByVal footers As List(Of GroupFooterBand), ByVal first As Integer)
            For k As Integer = headers.Count - 1 To first Step -1
                Dim level As Integer = headers(k).Level
                PrintBand(footers.FirstOrDefault(Function(f) f.Level = level))
            Next
        End Sub

        ' ---- summaries ----

        Private Sub CollectSummaries(ByVal c As XRControl)
            Dim label As XRLabel = TryCast(c, XRLabel)
            If label IsNot Nothing AndAlso label.Summary IsNot Nothing AndAlso label.Summary.Running <> SummaryRunning.None Then
                _summaries.Add(label)
                _values(label) = New List(Of Object)
            End If
            For Each child As XRControl In c.Controls
                CollectSummaries(child)
            Next
        End Sub

        ''' <summary>The running of a summary; for a group summary, scope is the Level of its group.</summary>
        Private Function ScopeOf(ByVal c As XRLabel, ByRef scope As Integer) As SummaryRunning
            If c.Summary.Running <> SummaryRunning.Group Then Return c.Summary.Running
            Dim p As XRControl = c.Parent
            While p IsNot Nothing AndAlso Not TypeOf p Is Band
                p = p.Parent
            End While
            If TypeOf p Is GroupHeaderBand Then
                scope = CType(p, GroupHeaderBand).Level
            ElseIf TypeOf p Is GroupFooterBand Then
                scope = CType(p, GroupFooterBand).Level
            Else
                scope = _innermostLevel
            End If
            Return SummaryRunning.Group
        End Function

        Private Sub ResetSummary(ByVal c As XRLabel)
            _values(c).Clear()
            c.OnSummaryReset()
        End Sub

        Private Sub AddRowToSummaries()
            For Each c As XRLabel In _summaries
                Dim b As XRBinding = c.DataBindings("Text")
                Dim v As Object = If(b Is Nothing, Nothing, BindingValue(b))
                If Not (c.Summary.IgnoreNullValues AndAlso (v Is Nothing OrElse IsDBNull(v))) Then _values(c).Add(v)
                c.OnSummaryRowChanged()
            Next
        End Sub

        Private Function SummaryText(ByVal c As XRLabel) As String
            Dim values As List(Of Object) = _values(c)
            Dim result As Object = Nothing
            Select Case c.Summary.Func
                Case SummaryFunc.RecordNumber
                    result = values.Count
                Case SummaryFunc.Sum, SummaryFunc.RunningSum
                    Dim total As Decimal = 0
                    For Each v As Object In values
                        Dim d As Decimal
                        If TypeOf v Is Decimal OrElse TypeOf v Is Double OrElse TypeOf v Is Single OrElse TypeOf v Is Integer OrElse
                           TypeOf v Is Long OrElse TypeOf v Is Short OrElse TypeOf v Is Byte Then
                            total += Convert.ToDecimal(v)
                        ElseIf TypeOf v Is String AndAlso Decimal.TryParse(CStr(v), d) Then
                            total += d
                        End If
                    Next
                    result = total
                Case SummaryFunc.Custom
                    Dim e As New SummaryGetResultEventArgs()
                    c.OnSummaryGetResult(e)
                    If e.Handled Then result = e.Result
            End Select
            Dim format As String = c.Summary.FormatString
            If String.IsNullOrEmpty(format) AndAlso c.DataBindings("Text") IsNot Nothing Then format = c.DataBindings("Text").FormatString
            Return FormatValue(result, format)
        End Function

        ' ---- data ----

        ''' <summary>The rows of a data source in order (Nothing when there is no data source).</summary>
        Friend Shared Function GetRows(ByVal source As Object, ByVal member As String) As List(Of Object)
            If source Is Nothing Then Return Nothing
            Dim rows As New List(Of Object)
            If TypeOf source Is DataSet Then
                Dim ds As DataSet = CType(source, DataSet)
                If ds.Tables.Count = 0 Then Return rows
                source = If(Not String.IsNullOrEmpty(member) AndAlso ds.Tables.Contains(member), ds.Tables(member), ds.Tables(0))
            End If
            If TypeOf source Is DataTable Then
                For Each r As DataRow In CType(source, DataTable).Rows
                    If r.RowState <> DataRowState.Deleted Then rows.Add(r)
                Next
            ElseIf TypeOf source Is IEnumerable AndAlso Not TypeOf source Is String Then
                For Each o As Object In CType(source, IEnumerable)
                    rows.Add(o)
                Next
            Else
                rows.Add(source)
            End If
            Return rows
        End Function

        ''' <summary>The value of a column (or property) of a row; Nothing when the row has no such column.</summary>
        Friend Shared Function GetValue(ByVal row As Object, ByVal member As String) As Object
            If row Is Nothing OrElse String.IsNullOrEmpty(member) Then Return Nothing
            If TypeOf row Is DataRowView Then row = CType(row, DataRowView).Row
            If TypeOf row Is DataRow Then
                Dim r As DataRow = CType(row, DataRow)
                If r.Table.Columns.Contains(member) Then Return r(member)
                Dim dot As Integer = member.LastIndexOf("."c)
                If dot >= 0 AndAlso r.Table.Columns.Contains(member.Substring(dot + 1)) Then Return r(member.Substring(dot + 1))
                Return Nothing
            End If
            Dim prop As Reflection.PropertyInfo = row.GetType().GetProperty(member)
            If prop Is Nothing Then Return Nothing
            Return prop.GetValue(row, Nothing)
        End Function

        Private Shared Function TableOf(ByVal source As Object) As DataTable
            If TypeOf source Is DataTable Then Return CType(source, DataTable)
            If TypeOf source Is DataView Then Return CType(source, DataView).Table
            If TypeOf source Is DataSet AndAlso CType(source, DataSet).Tables.Count > 0 Then Return CType(source, DataSet).Tables(0)
            Return Nothing
        End Function

        ''' <summary>
        ''' A binding to the report's data source (or to none) reads the row being printed; a
        ''' binding to another source reads that source's first row.
        ''' </summary>
        Private Function BindingValue(ByVal b As XRBinding) As Object
            Dim source As Object = b.DataSource
            If source Is Nothing OrElse source Is _report.DataSource OrElse
               (TableOf(source) IsNot Nothing AndAlso TableOf(source) Is TableOf(_report.DataSource)) Then
                Return GetValue(CurrentRow, b.DataMember)
            End If
            Dim rows As List(Of Object) = GetRows(source, "")
            If rows.Count = 0 Then Return Nothing
            Return GetValue(rows(0), b.DataMember)
        End Function

        Friend Shared Function FormatValue(ByVal value As Object, ByVal format As String) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If String.IsNullOrEmpty(format) Then Return Convert.ToString(value)
            Try
                Return String.Format(format, value)
            Catch ex As FormatException
                Return Convert.ToString(value)
            End Try
        End Function

        Private Sub ApplyBindings(ByVal c As XRControl)
            For Each b As XRBinding In c.DataBindings
                Dim v As Object = BindingValue(b)
                Select Case b.PropertyName.ToLowerInvariant()
                    Case "text"
                        c.Text = FormatValue(v, b.FormatString)
                    Case "image"
                        Dim pic As XRPictureBox = TryCast(c, XRPictureBox)
                        If pic IsNot Nothing Then pic.Image = ToImage(v)
                End Select
            Next
            Dim label As XRLabel = TryCast(c, XRLabel)
            If label IsNot Nothing AndAlso _values.ContainsKey(label) Then label.Text = SummaryText(label)
        End Sub

        Private Shared Function ToImage(ByVal v As Object) As Image
            If TypeOf v Is Image Then Return CType(v, Image)
            If TypeOf v Is Byte() AndAlso CType(v, Byte()).Length > 0 Then
                Try
                    Return Image.FromStream(New IO.MemoryStream(CType(v, Byte())))
                Catch ex As ArgumentException
                    Return Nothing
                End Try
            End If
            Return Nothing
        End Function

        ' ---- bands and pages ----

        Private Sub PrintBand(ByVal band As Band)
            If band Is Nothing Then Return
            EnsureRoom(band)
            Place(RenderBand(band), False)
        End Sub

        Private Sub PrintDetail(ByVal detail As Band)
            If detail Is Nothing Then
                AddRowToSummaries()
                Return
            End If
            EnsureRoom(detail)
            AddRowToSummaries()
            Place(RenderBand(detail), False)
        End Sub

        Private Function Limit() As Single
            Dim footer As Single = If(_pageFooter Is Nothing, 0, _pageFooter.HeightF * _s)
            Return _pageH - _mb - footer
        End Function

        ''' <summary>Starts a new page when the band's designed height does not fit on this one.</summary>
        Private Sub EnsureRoom(ByVal band As Band)
            If _nested OrElse Not _pageHasBody OrElse band.HeightF <= 0 Then Return
            If _y + band.HeightF * _s > Limit() Then
                EndPage()
                NewPage(False)
            End If
        End Sub

        Private Sub NewPage(ByVal first As Boolean)
            _page = New ReportPage With {.Index = _pages.Count, .Width = _pageW, .Height = _pageH}
            _pages.Add(_page)
            _pageHasBody = False
            For Each c As XRLabel In _summaries
                If c.Summary.Running = SummaryRunning.Page Then ResetSummary(c)
            Next
            Dim top As BandChunk = RenderBand(_topMargin)
            If top IsNot Nothing Then AddItems(top, _ml, 0)
            _y = _mt
            If Not first Then Place(RenderBand(_pageHeader), True)
        End Sub

        Private Sub EndPage()
            Dim footer As BandChunk = RenderBand(_pageFooter)
            If footer IsNot Nothing Then AddItems(footer, _ml, Limit())
            Dim bottom As BandChunk = RenderBand(_bottomMargin)
            If bottom IsNot Nothing Then AddItems(bottom, _ml, _pageH - _mb)
        End Sub

        Private Sub AddItems(ByVal chunk As BandChunk, ByVal x As Single, ByVal y As Single)
            For Each item As PageItem In chunk.Items
                _page.Items.Add(item.Offset(x, y))
            Next
        End Sub

        Private Sub Place(ByVal chunk As BandChunk, ByVal pageBand As Boolean)
            If chunk Is Nothing OrElse (chunk.Height <= 0 AndAlso chunk.Items.Count = 0 AndAlso chunk.BreakAt < 0) Then Return
            If _nested Then
                AddItems(chunk, 0, _y)
                _y += chunk.Height
                Return
            End If
            If chunk.BreakAt >= 0 Then
                ' Items above the break stay on this page, the rest go to the next.
                Dim parts As BandChunk() = Split(chunk, chunk.BreakAt)
                Place(parts(0), pageBand)
                If _pageHasBody Then
                    EndPage()
                    NewPage(False)
                End If
                Place(parts(1), pageBand)
                Return
            End If
            If Not pageBand AndAlso _pageHasBody AndAlso _y + chunk.Height > Limit() Then
                EndPage()
                NewPage(False)
            End If
            If Not pageBand AndAlso _y + chunk.Height > Limit() AndAlso Limit() - _y > 0 Then
                ' Taller than a page: what fits stays here, the rest goes on the next pages. An
                ' item crossing the cut goes down with the rest.
                Dim cut As Single = Limit() - _y
                For Each item As PageItem In chunk.Items
                    If item.Bounds.Y > 0 AndAlso item.Bounds.Y < cut AndAlso item.Bounds.Bottom > cut Then cut = item.Bounds.Y
                Next
                Dim parts As BandChunk() = Split(chunk, cut)
                AddItems(parts(0), _ml, _y)
                _pageHasBody = True
                If parts(1).Items.Count = 0 Then
                    _y = Limit()
                    Return
                End If
                EndPage()
                NewPage(False)
                Place(parts(1), pageBand)
                Return
            End If
            AddItems(chunk, _ml, _y)
            _y += chunk.Height
            If Not pageBand AndAlso chunk.Items.Count > 0 Then _pageHasBody = True
        End Sub

        ''' <summary>Cuts a chunk at a height: items starting above the cut, and the rest moved up.</summary>
        Private Shared Function Split(ByVal chunk As BandChunk, ByVal at As Single) As BandChunk()
            Dim above As New BandChunk With {.Height = at}
            Dim below As New BandChunk With {.Height = Math.Max(chunk.Height - at, 0)}
            For Each item As PageItem In chunk.Items
                If item.Bounds.Y < at Then
                    above.Items.Add(item)
                Else
                    below.Items.Add(item.Offset(0, -at))
                End If
            Next
            Return New BandChunk() {above, below}
        End Function

        ''' <summary>Fills in page numbers and fires PrintOnPage; a cancelled control leaves the page.</summary>
        Private Sub FinishPages()
            For Each p As ReportPage In _pages
                For Each item As PageItem In p.Items.ToList()
                    If item.IsPageInfo Then item.Text = (p.Index + 1).ToString() & " / " & _pages.Count.ToString()
                    If item.Source IsNot Nothing Then
                        Dim e As New PrintOnPageEventArgs With {.PageIndex = p.Index, .PageCount = _pages.Count}
                        item.Source.OnPrintOnPage(e)
                        If e.Cancel Then p.Items.Remove(item)
                    End If
                Next
            Next
        End Sub

        Private Function RenderBand(ByVal band As Band) As BandChunk
            If band Is Nothing Then Return Nothing
            Dim e As New PrintEventArgs()
            band.OnBeforePrint(e)
            If e.Cancel OrElse Not band.Visible Then Return Nothing
            Dim chunk As New BandChunk With {.Height = band.HeightF * _s, .DesignedHeight = band.HeightF * _s}
            RenderChildren(band, New RectangleF(0, 0, _contentW, chunk.Height), chunk)
            band.OnAfterPrint()
            Return chunk
        End Function

        ' ---- controls ----

        Friend Sub RenderChildren(ByVal parent As XRControl, ByVal bounds As RectangleF, ByVal chunk As BandChunk)
            For Each c As XRControl In parent.Controls.ToList()
                RenderControl(c, New RectangleF(bounds.X + c.LocationFloat.X * _s, bounds.Y + c.LocationFloat.Y * _s, c.SizeF.Width * _s, c.SizeF.Height * _s), chunk)
            Next
        End Sub

        ''' <summary>Evaluates bindings and summary, fires BeforePrint (Cancel or Visible = False hide the control) and lays the control out.</summary>
        Private Sub RenderControl(ByVal c As XRControl, ByVal bounds As RectangleF, ByVal chunk As BandChunk)
            ApplyBindings(c)
            Dim e As New PrintEventArgs()
            c.OnBeforePrint(e)
            If e.Cancel OrElse Not c.Visible Then Return
            c.Render(Me, bounds, chunk)
            c.OnAfterPrint()
        End Sub

        Friend Function NewItem(ByVal c As XRControl, ByVal kind As PageItemKind, ByVal bounds As RectangleF) As PageItem
            Dim item As New PageItem With {
                .Kind = kind, .Bounds = bounds, .Text = c.Text, .Font = c.Font, .ForeColor = c.ForeColor,
                .BackColor = c.BackColor, .BorderColor = c.BorderColor, .Borders = c.Borders,
                .BorderWidth = c.BorderWidth, .Padding = c.Padding, .Alignment = c.TextAlignment, .Source = c}
            If TypeOf c Is XRLabel Then
                Dim label As XRLabel = CType(c, XRLabel)
                item.Angle = label.Angle
                If label.ProcessDuplicatesMode = ProcessDuplicatesMode.Merge Then
                    Dim last As String = Nothing
                    If _lastText.TryGetValue(c, last) AndAlso last = c.Text Then item.Text = ""
                    _lastText(c) = c.Text
                End If
            ElseIf TypeOf c Is XRLine Then
                Dim line As XRLine = CType(c, XRLine)
                item.LineDirection = line.LineDirection
                item.LineStyle = line.LineStyle
                item.LineWidth = line.LineWidth
            ElseIf TypeOf c Is XRPictureBox Then
                item.Image = CType(c, XRPictureBox).Image
                item.Sizing = CType(c, XRPictureBox).Sizing
            ElseIf TypeOf c Is XRCheckBox Then
                item.Checked = CType(c, XRCheckBox).Checked
            ElseIf TypeOf c Is XRShape Then
                item.Angle = CType(c, XRShape).Angle
                item.FillColor = CType(c, XRShape).FillColor
            End If
            Return item
        End Function

        ''' <summary>Rows share the table's height and cells their row's width by Weight; a cell with RowSpan covers the cells below it.</summary>
        Friend Sub RenderTable(ByVal table As XRTable, ByVal bounds As RectangleF, ByVal chunk As BandChunk)
            Dim rows As List(Of XRControl) = table.Rows.ToList()
            Dim rowWeights As Double = rows.Sum(Function(r) CType(r, XRTableRow).Weight)
            If rowWeights <= 0 Then rowWeights = 1
            Dim heights As New List(Of Single)
            For Each r As XRTableRow In rows
                heights.Add(CSng(bounds.Height * r.Weight / rowWeights))
            Next
            Dim spans As New List(Of RectangleF)
            Dim y As Single = bounds.Y
            For i As Integer = 0 To rows.Count - 1
                Dim row As XRTableRow = CType(rows(i), XRTableRow)
                Dim e As New PrintEventArgs()
                row.OnBeforePrint(e)
                If Not e.Cancel AndAlso row.Visible Then
                    Dim cells As List(Of XRControl) = row.Cells.ToList()
                    Dim cellWeights As Double = cells.Sum(Function(c) CType(c, XRTableCell).Weight)
                    If cellWeights <= 0 Then cellWeights = 1
                    Dim x As Single = bounds.X
                    For Each cell As XRTableCell In cells
                        Dim w As Single = CSng(bounds.Width * cell.Weight / cellWeights)
                        Dim middle As New PointF(x + w / 2, y + heights(i) / 2)
                        If Not spans.Any(Function(s) s.Contains(middle)) Then
                            Dim h As Single = 0
                            For k As Integer = i To Math.Min(i + Math.Max(cell.RowSpan, 1), rows.Count) - 1
                                h += heights(k)
                            Next
                            Dim cellBounds As New RectangleF(x, y, w, h)
                            If cell.RowSpan > 1 Then spans.Add(cellBounds)
                            RenderControl(cell, cellBounds, chunk)
                        End If
                        x += w
                    Next
                    row.OnAfterPrint()
                End If
                y += heights(i)
            Next
        End Sub

        ''' <summary>Runs the subreport's report at this place; the band grows by what the subreport needs beyond the control's height.</summary>
        Friend Sub RenderSubreport(ByVal subreport As XRSubreport, ByVal bounds As RectangleF, ByVal chunk As BandChunk)
            If subreport.ReportSource Is Nothing Then Return
            Dim inner As New ReportRun(subreport.ReportSource, True)
            Dim pages As List(Of ReportPage) = inner.Run()
            For Each item As PageItem In pages(0).Items
                chunk.Items.Add(item.Offset(bounds.X, bounds.Y))
            Next
            If inner.Height > bounds.Height Then chunk.Height = Math.Max(chunk.Height, chunk.DesignedHeight + inner.Height - bounds.Height)
        End Sub
    End Class

End Namespace
