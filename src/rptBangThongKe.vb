Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting

''' <summary>
''' A plain table report built in code, for the head-count and class-officer reports: the school
''' header, a title and a subtitle, a caption row, one row per record of the view, an optional
''' group by a field with its totals, and the grand totals. Each column is given as
''' "Field|Caption|Width" and ends with "|S" when its numbers are summed.
''' </summary>
Public Class rptBangThongKe
    Inherits XtraReport

    Public Sub New(ByVal dv As DataView, ByVal title As String, ByVal subtitle As String, ByVal groupField As String, ByVal groupCaption As String, ByVal ParamArray cols() As String)
        DataSource = dv
        PaperKind = System.Drawing.Printing.PaperKind.A4
        Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Dim fields As New List(Of String()), total As Single = 0
        For Each c As String In cols
            Dim p() As String = c.Split("|"c)
            fields.Add(p)
            total += CSng(p(2))
        Next
        Landscape = total > 747
        Dim usable As Single = IIf(Landscape, 1089, 747)
        Dim scale As Single = IIf(total > usable, usable / total, 1)
        Dim fnt As New Font("Times New Roman", 10.0!)
        Dim fntBold As New Font("Times New Roman", 10.0!, FontStyle.Bold)

        Dim header As New ReportHeaderBand
        header.HeightF = 140
        header.Controls.Add(Lbl(gTieu_de_ten_bo.ToUpper, 0, 0, 360, 20, fnt, TextAlignment.MiddleCenter))
        header.Controls.Add(Lbl(gTieu_de_ten_truong.ToUpper, 0, 20, 360, 20, fntBold, TextAlignment.MiddleCenter))
        header.Controls.Add(Lbl(title, 0, 55, usable, 25, New Font("Times New Roman", 14.0!, FontStyle.Bold), TextAlignment.MiddleCenter))
        header.Controls.Add(Lbl(subtitle, 0, 80, usable, 20, fnt, TextAlignment.MiddleCenter))
        Dim x As Single = 0
        For Each p() As String In fields
            Dim w As Single = CSng(p(2)) * scale
            Dim l As XRLabel = Lbl(p(1), x, 105, w, 35, fntBold, TextAlignment.MiddleCenter)
            l.Borders = BorderSide.All
            header.Controls.Add(l)
            x += w
        Next
        Bands.Add(header)

        Dim detail As New DetailBand
        detail.HeightF = 20
        x = 0
        For Each p() As String In fields
            Dim w As Single = CSng(p(2)) * scale
            Dim l As XRLabel = Lbl("", x, 0, w, 20, fnt, IIf(p.Length > 3, TextAlignment.MiddleRight, TextAlignment.MiddleLeft))
            l.Borders = BorderSide.Left Or BorderSide.Right Or BorderSide.Bottom
            If p(0) = "STT" Then
                l.Summary = New XRSummary With {.Func = SummaryFunc.RecordNumber, .Running = IIf(groupField = "", SummaryRunning.Report, SummaryRunning.Group)}
                l.TextAlignment = TextAlignment.MiddleCenter
                l.DataBindings.Add("Text", DataSource, fields(fields.Count - 1)(0))
            ElseIf p(0) = "Ngay_sinh" Then
                l.DataBindings.Add("Text", DataSource, p(0), "{0:dd/MM/yyyy}")
            Else
                l.DataBindings.Add("Text", DataSource, p(0))
            End If
            detail.Controls.Add(l)
            x += w
        Next
        Bands.Add(detail)

        If groupField <> "" Then
            Dim gh As New GroupHeaderBand
            gh.HeightF = 22
            gh.GroupFields.Add(New GroupField(groupField))
            Dim l As XRLabel = Lbl("", 0, 0, x, 22, fntBold, TextAlignment.MiddleLeft)
            l.Borders = BorderSide.All
            l.DataBindings.Add("Text", DataSource, groupField, groupCaption & "{0}")
            gh.Controls.Add(l)
            Bands.Add(gh)
            Dim gf As New GroupFooterBand
            gf.HeightF = 20
            AddTotals(gf, fields, scale, SummaryRunning.Group, "Cộng", fntBold)
            Bands.Add(gf)
        End If

        Dim footer As New ReportFooterBand
        footer.HeightF = 90
        AddTotals(footer, fields, scale, SummaryRunning.Report, "Tổng cộng", fntBold)
        footer.Controls.Add(Lbl(gTieu_de_noi_ki & ", ngày " & Now.Day & " tháng " & Now.Month & " năm " & Now.Year, usable - 360, 30, 360, 20, fnt, TextAlignment.MiddleCenter))
        footer.Controls.Add(Lbl(gTieu_de_chuc_danh4, usable - 360, 50, 360, 20, fntBold, TextAlignment.MiddleCenter))
        Bands.Add(footer)
    End Sub

    Private Sub AddTotals(ByVal band As Band, ByVal fields As List(Of String()), ByVal scale As Single, ByVal running As SummaryRunning, ByVal caption As String, ByVal fnt As Font)
        Dim x As Single = 0, captionDone As Boolean = False
        For Each p() As String In fields
            Dim w As Single = CSng(p(2)) * scale
            Dim l As XRLabel = Lbl("", x, 0, w, 20, fnt, TextAlignment.MiddleRight)
            l.Borders = BorderSide.Left Or BorderSide.Right Or BorderSide.Bottom
            If p.Length > 3 Then
                l.DataBindings.Add("Text", DataSource, p(0))
                l.Summary = New XRSummary With {.Func = SummaryFunc.Sum, .Running = running}
            ElseIf Not captionDone AndAlso p(0) <> "STT" Then
                l.Text = caption
                l.TextAlignment = TextAlignment.MiddleCenter
                captionDone = True
            End If
            band.Controls.Add(l)
            x += w
        Next
    End Sub

    Private Shared Function Lbl(ByVal text As String, ByVal x As Single, ByVal y As Single, ByVal w As Single, ByVal h As Single, ByVal fnt As Font, ByVal align As TextAlignment) As XRLabel
        Dim l As New XRLabel
        l.Text = text
        l.LocationFloat = New DevExpress.Utils.PointFloat(x, y)
        l.SizeF = New SizeF(w, h)
        l.Font = fnt
        l.TextAlignment = align
        l.Padding = New PaddingInfo(2, 2, 0, 0, 100.0!)
        Return l
    End Function
End Class
