Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting

''' <summary>
''' The layout the enrolment lists share: the school header and the title lines, a caption row on
''' each page, one numbered row per record, and the place, date and signer at the end. Each list
''' adds its own columns with Cot after setting DataSource.
''' </summary>
Public Class rptDanhSachBang
    Inherits XtraReport

    Private mSTT As Integer = 0
    Private WithEvents Detail As New DetailBand
    Private rowHeader As New XRTableRow
    Private rowDetail As New XRTableRow
    Friend Tieu_de_ten_bo, Tieu_de_ten_truong, lblTieu_de, lblTieu_de1, lblTieu_de2, ngay_thang, Tieu_de_chuc_danh, Tieu_de_nguoi_ky As XRLabel
    Private cSTT As XRTableCell

    ''' <param name="ngang">A4 across, 1100 wide (upright: 770 wide).</param>
    ''' <param name="baDong">Three lines under the school header (lblTieu_de2 too), else two.</param>
    ''' <param name="rongSTT">Weight of the number column.</param>
    Public Sub New(ByVal ngang As Boolean, ByVal baDong As Boolean, ByVal rongSTT As Double)
        Dim w As Single = IIf(ngang, 1100.0!, 770.0!)
        Dim f As New Font("Times New Roman", 11.0!)
        Dim fb As New Font("Times New Roman", 11.0!, FontStyle.Bold)
        Tieu_de_ten_bo = Nhan(0, 0, 360, 23, f)
        Tieu_de_ten_truong = Nhan(0, 23, 360, 23, fb)
        lblTieu_de = Nhan(0, 60, w, 30, New Font("Times New Roman", 14.0!, FontStyle.Bold))
        lblTieu_de1 = Nhan(0, 90, w, 23, f)
        lblTieu_de2 = Nhan(0, 113, w, 23, f)
        Dim ReportHeader As New ReportHeaderBand
        ReportHeader.Controls.AddRange(New XRControl() {Tieu_de_ten_bo, Tieu_de_ten_truong, lblTieu_de, lblTieu_de1})
        If baDong Then ReportHeader.Controls.Add(lblTieu_de2)
        ReportHeader.HeightF = IIf(baDong, 146.0!, 123.0!)

        Dim PageHeader As New PageHeaderBand
        PageHeader.Controls.Add(Bang(rowHeader, w))
        PageHeader.HeightF = 25
        Detail.Controls.Add(Bang(rowDetail, w))
        Detail.HeightF = 25
        cSTT = Cot("STT", rongSTT, TextAlignment.MiddleCenter, "STT")

        ngay_thang = Nhan(w - 360, 10, 360, 23, f)
        Tieu_de_chuc_danh = Nhan(w - 360, 33, 360, 23, fb)
        Tieu_de_nguoi_ky = Nhan(w - 360, 110, 360, 23, fb)
        Dim ReportFooter As New ReportFooterBand
        ReportFooter.Controls.AddRange(New XRControl() {ngay_thang, Tieu_de_chuc_danh, Tieu_de_nguoi_ky})
        ReportFooter.HeightF = 140

        Bands.AddRange(New Band() {Detail, New TopMarginBand With {.HeightF = 40}, New BottomMarginBand With {.HeightF = 40}, ReportHeader, PageHeader, ReportFooter})
        PaperKind = System.Drawing.Printing.PaperKind.A4
        Landscape = ngang
        Margins = IIf(ngang, New System.Drawing.Printing.Margins(35, 34, 40, 40), New System.Drawing.Printing.Margins(30, 27, 40, 40))
        PageWidth = IIf(ngang, 1169, 827)
        PageHeight = IIf(ngang, 827, 1169)

        Tieu_de_ten_bo.Text = gTieu_de_ten_bo
        Tieu_de_ten_truong.Text = gTieu_de_ten_truong
        ngay_thang.Text = gTieu_de_noi_ki & ", ngày " & Date.Now.Day & " tháng " & Date.Now.Month & " năm " & Date.Now.Year
        Tieu_de_chuc_danh.Text = gTieu_de_chuc_danh2
        Tieu_de_nguoi_ky.Text = gTieu_de_nguoi_ki2
    End Sub

    ''' <summary>Adds a column: its caption cell and its row cell, bound to the field (the number column is not).</summary>
    Protected Function Cot(ByVal caption As String, ByVal weight As Double, ByVal align As TextAlignment, ByVal field As String, Optional ByVal format As String = "") As XRTableCell
        Dim h As New XRTableCell With {.Name = "hdrc" & field, .Text = caption, .Font = New Font("Times New Roman", 11.0!, FontStyle.Bold), .TextAlignment = TextAlignment.MiddleCenter, .Weight = weight}
        Dim c As New XRTableCell With {.Name = "c" & field, .Font = New Font("Times New Roman", 11.0!), .TextAlignment = align, .Weight = weight}
        For Each x As XRTableCell In New XRTableCell() {h, c}
            x.StylePriority.UseFont = False
            x.StylePriority.UseTextAlignment = False
        Next
        rowHeader.Cells.Add(h)
        rowDetail.Cells.Add(c)
        If field <> "STT" Then c.DataBindings.Add("Text", DataSource, field, format)
        Return c
    End Function

    Private Shared Function Nhan(ByVal x As Single, ByVal y As Single, ByVal w As Single, ByVal h As Single, ByVal fnt As Font) As XRLabel
        Dim l As New XRLabel With {.Font = fnt, .LocationFloat = New DevExpress.Utils.PointFloat(x, y), .SizeF = New SizeF(w, h), .Text = "", .TextAlignment = TextAlignment.MiddleCenter}
        l.StylePriority.UseFont = False
        Return l
    End Function

    Private Shared Function Bang(ByVal row As XRTableRow, ByVal w As Single) As XRTable
        Dim t As New XRTable With {.Borders = BorderSide.All, .LocationFloat = New DevExpress.Utils.PointFloat(0, 0), .SizeF = New SizeF(w, 25)}
        t.Rows.Add(row)
        t.StylePriority.UseBorders = False
        Return t
    End Function

    Private Sub Detail_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        mSTT += 1
        cSTT.Text = mSTT.ToString
    End Sub
End Class
