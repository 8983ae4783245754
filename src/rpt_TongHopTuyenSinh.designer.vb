<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpt_TongHopTuyenSinh
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary4 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary5 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary6 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary7 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary8 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary9 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary10 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary11 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary12 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary13 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary14 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary15 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell60 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ten_nghe = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Truong1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Co_so1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Truong2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Co_so2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Nu1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Dan_toc1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Truong3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Co_so3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Nu2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Dan_toc2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell53 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell23 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell24 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell25 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell26 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell27 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell28 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell29 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell30 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell31 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell32 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell54 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell33 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell34 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell35 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell36 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell37 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell38 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell39 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell40 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell41 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell42 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell43 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell44 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell45 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tieu_de_ngay = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_bao_cao = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ten_truong = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Sum1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Sum2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Sum3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Sum4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Sum5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Sum6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Sum7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Sum8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Sum9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Sum10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Sum11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Sum12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Sum13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Sum14 = New DevExpress.XtraReports.UI.XRTableCell()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        Me.Detail.HeightF = 25.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable2
        '
        Me.XrTable2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable2.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow6})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(1076.0!, 25.0!)
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseFont = False
        Me.XrTable2.StylePriority.UseTextAlignment = False
        Me.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell60, Me.Ten_nghe, Me.Tong1, Me.Truong1, Me.Co_so1, Me.Tong2, Me.Truong2, Me.Co_so2, Me.Tong3, Me.Nu1, Me.Dan_toc1, Me.Truong3, Me.Co_so3, Me.Tong4, Me.Nu2, Me.Dan_toc2})
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Weight = 1.0R
        '
        'XrTableCell60
        '
        Me.XrTableCell60.Name = "XrTableCell60"
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell60.Summary = XrSummary1
        Me.XrTableCell60.Weight = 0.47723048327137562R
        '
        'Ten_nghe
        '
        Me.Ten_nghe.Name = "Ten_nghe"
        Me.Ten_nghe.Padding = New DevExpress.XtraPrinting.PaddingInfo(20, 0, 0, 0, 100.0!)
        Me.Ten_nghe.StylePriority.UsePadding = False
        Me.Ten_nghe.StylePriority.UseTextAlignment = False
        Me.Ten_nghe.Text = "AAAAAAA"
        Me.Ten_nghe.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Ten_nghe.Weight = 4.9674234982641625R
        '
        'Tong1
        '
        Me.Tong1.BackColor = System.Drawing.Color.Gainsboro
        Me.Tong1.Name = "Tong1"
        Me.Tong1.StylePriority.UseBackColor = False
        Me.Tong1.Weight = 0.74450161078631767R
        '
        'Truong1
        '
        Me.Truong1.Name = "Truong1"
        Me.Truong1.Weight = 0.77498531400565716R
        '
        'Co_so1
        '
        Me.Co_so1.Name = "Co_so1"
        Me.Co_so1.Weight = 0.72744688977212342R
        '
        'Tong2
        '
        Me.Tong2.BackColor = System.Drawing.Color.Gainsboro
        Me.Tong2.Name = "Tong2"
        Me.Tong2.StylePriority.UseBackColor = False
        Me.Tong2.Weight = 0.76279472876397544R
        '
        'Truong2
        '
        Me.Truong2.Name = "Truong2"
        Me.Truong2.Weight = 0.77437650668867189R
        '
        'Co_so2
        '
        Me.Co_so2.Name = "Co_so2"
        Me.Co_so2.Weight = 0.69148915732261053R
        '
        'Tong3
        '
        Me.Tong3.BackColor = System.Drawing.Color.Gainsboro
        Me.Tong3.Name = "Tong3"
        Me.Tong3.StylePriority.UseBackColor = False
        Me.Tong3.Weight = 0.69819742011597565R
        '
        'Nu1
        '
        Me.Nu1.Name = "Nu1"
        Me.Nu1.Weight = 0.73110268591933837R
        '
        'Dan_toc1
        '
        Me.Dan_toc1.Name = "Dan_toc1"
        Me.Dan_toc1.Weight = 0.73658956019048533R
        '
        'Truong3
        '
        Me.Truong3.Name = "Truong3"
        Me.Truong3.Weight = 0.69941597525428517R
        '
        'Co_so3
        '
        Me.Co_so3.Name = "Co_so3"
        Me.Co_so3.Weight = 0.71830232747798507R
        '
        'Tong4
        '
        Me.Tong4.BackColor = System.Drawing.Color.Gainsboro
        Me.Tong4.Name = "Tong4"
        Me.Tong4.StylePriority.UseBackColor = False
        Me.Tong4.Weight = 0.73049290667512857R
        '
        'Nu2
        '
        Me.Nu2.Name = "Nu2"
        Me.Nu2.Weight = 0.7311062569554304R
        '
        'Dan_toc2
        '
        Me.Dan_toc2.Name = "Dan_toc2"
        Me.Dan_toc2.Weight = 0.77315954792011039R
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 49.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 49.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1, Me.Tieu_de_ngay, Me.Tieu_de_bao_cao, Me.XrLine2, Me.XrLine1, Me.XrLabel3, Me.XrLabel2, Me.Tieu_de_ten_truong})
        Me.ReportHeader.HeightF = 225.8333!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrTable1
        '
        Me.XrTable1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 150.8333!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1, Me.XrTableRow2, Me.XrTableRow3})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(1076.0!, 75.0!)
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UseTextAlignment = False
        Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell2, Me.XrTableCell3, Me.XrTableCell5, Me.XrTableCell8, Me.XrTableCell10, Me.XrTableCell12, Me.XrTableCell15})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.RowSpan = 3
        Me.XrTableCell1.Text = "TT"
        Me.XrTableCell1.Weight = 0.47723048327137551R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.RowSpan = 3
        Me.XrTableCell2.Text = "Tên nghề"
        Me.XrTableCell2.Weight = 4.979883622072787R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.BackColor = System.Drawing.Color.Gainsboro
        Me.XrTableCell3.ForeColor = System.Drawing.Color.Black
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.RowSpan = 3
        Me.XrTableCell3.StylePriority.UseBackColor = False
        Me.XrTableCell3.StylePriority.UseForeColor = False
        Me.XrTableCell3.Text = "Tổng số"
        Me.XrTableCell3.Weight = 0.74620543500662222R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Text = "Trung cấp ( THCS )"
        Me.XrTableCell5.Weight = 2.2704111018190918R
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Text = "Trung cấp ( THPT )"
        Me.XrTableCell8.Weight = 2.1690142651473017R
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Text = "Nữ + DT hệ TC"
        Me.XrTableCell10.Weight = 1.4710517378462979R
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Text = "Cao đẳng"
        Me.XrTableCell12.Weight = 2.1531270376635856R
        '
        'XrTableCell15
        '
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.Text = "Nữ + DT hệ CĐ"
        Me.XrTableCell15.Weight = 1.5077051372022705R
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell16, Me.XrTableCell17, Me.XrTableCell53, Me.XrTableCell18, Me.XrTableCell19, Me.XrTableCell20, Me.XrTableCell21, Me.XrTableCell22, Me.XrTableCell23, Me.XrTableCell24, Me.XrTableCell25, Me.XrTableCell26, Me.XrTableCell27, Me.XrTableCell28, Me.XrTableCell29, Me.XrTableCell30})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.Weight = 0.47723048327137562R
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.Weight = 4.979883622072787R
        '
        'XrTableCell53
        '
        Me.XrTableCell53.Name = "XrTableCell53"
        Me.XrTableCell53.Text = "XrTableCell53"
        Me.XrTableCell53.Weight = 0.74620543500662035R
        '
        'XrTableCell18
        '
        Me.XrTableCell18.Multiline = True
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.RowSpan = 2
        Me.XrTableCell18.Text = "Trường " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "( 1 )"
        Me.XrTableCell18.Weight = 0.77675832487389625R
        '
        'XrTableCell19
        '
        Me.XrTableCell19.Multiline = True
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.RowSpan = 2
        Me.XrTableCell19.Text = "Cơ sở" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "( 2 )"
        Me.XrTableCell19.Weight = 0.72911149549868126R
        '
        'XrTableCell20
        '
        Me.XrTableCell20.BackColor = System.Drawing.Color.Gainsboro
        Me.XrTableCell20.Multiline = True
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.RowSpan = 2
        Me.XrTableCell20.StylePriority.UseBackColor = False
        Me.XrTableCell20.Text = "Tổng" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "( 1 + 2 )"
        Me.XrTableCell20.Weight = 0.76454030774938745R
        '
        'XrTableCell21
        '
        Me.XrTableCell21.Multiline = True
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.RowSpan = 2
        Me.XrTableCell21.Text = "Trường " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "( 3 )"
        Me.XrTableCell21.Weight = 0.77614860620581845R
        '
        'XrTableCell22
        '
        Me.XrTableCell22.Multiline = True
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.RowSpan = 2
        Me.XrTableCell22.Text = "Cơ sở" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "( 4 )"
        Me.XrTableCell22.Weight = 0.69307160718993149R
        '
        'XrTableCell23
        '
        Me.XrTableCell23.BackColor = System.Drawing.Color.Gainsboro
        Me.XrTableCell23.Multiline = True
        Me.XrTableCell23.Name = "XrTableCell23"
        Me.XrTableCell23.RowSpan = 2
        Me.XrTableCell23.StylePriority.UseBackColor = False
        Me.XrTableCell23.Text = "Tổng" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "( 3 + 4 )"
        Me.XrTableCell23.Weight = 0.69979334769496066R
        '
        'XrTableCell24
        '
        Me.XrTableCell24.Name = "XrTableCell24"
        Me.XrTableCell24.RowSpan = 2
        Me.XrTableCell24.Text = "Nữ"
        Me.XrTableCell24.Weight = 0.7327784189645241R
        '
        'XrTableCell25
        '
        Me.XrTableCell25.Multiline = True
        Me.XrTableCell25.Name = "XrTableCell25"
        Me.XrTableCell25.RowSpan = 2
        Me.XrTableCell25.Text = "Dân " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "tộc"
        Me.XrTableCell25.Weight = 0.73827516990338367R
        '
        'XrTableCell26
        '
        Me.XrTableCell26.Multiline = True
        Me.XrTableCell26.Name = "XrTableCell26"
        Me.XrTableCell26.RowSpan = 2
        Me.XrTableCell26.Text = "Trường " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "( 5 )"
        Me.XrTableCell26.Weight = 0.70101469363570686R
        '
        'XrTableCell27
        '
        Me.XrTableCell27.Multiline = True
        Me.XrTableCell27.Name = "XrTableCell27"
        Me.XrTableCell27.RowSpan = 2
        Me.XrTableCell27.Text = "Cơ sở" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "( 6 )"
        Me.XrTableCell27.Weight = 0.71994695575447961R
        '
        'XrTableCell28
        '
        Me.XrTableCell28.BackColor = System.Drawing.Color.Gainsboro
        Me.XrTableCell28.Multiline = True
        Me.XrTableCell28.Name = "XrTableCell28"
        Me.XrTableCell28.RowSpan = 2
        Me.XrTableCell28.StylePriority.UseBackColor = False
        Me.XrTableCell28.Text = "Tổng " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "( 5 + 6 )"
        Me.XrTableCell28.Weight = 0.73216544419852281R
        '
        'XrTableCell29
        '
        Me.XrTableCell29.Name = "XrTableCell29"
        Me.XrTableCell29.RowSpan = 2
        Me.XrTableCell29.Text = "Nữ"
        Me.XrTableCell29.Weight = 0.7327775241625402R
        '
        'XrTableCell30
        '
        Me.XrTableCell30.Multiline = True
        Me.XrTableCell30.Name = "XrTableCell30"
        Me.XrTableCell30.RowSpan = 2
        Me.XrTableCell30.Text = "Dân " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "tộc"
        Me.XrTableCell30.Weight = 0.77492738384671693R
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell31, Me.XrTableCell32, Me.XrTableCell54, Me.XrTableCell33, Me.XrTableCell34, Me.XrTableCell35, Me.XrTableCell36, Me.XrTableCell37, Me.XrTableCell38, Me.XrTableCell39, Me.XrTableCell40, Me.XrTableCell41, Me.XrTableCell42, Me.XrTableCell43, Me.XrTableCell44, Me.XrTableCell45})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Weight = 1.0R
        '
        'XrTableCell31
        '
        Me.XrTableCell31.Name = "XrTableCell31"
        Me.XrTableCell31.Weight = 0.47723048327137562R
        '
        'XrTableCell32
        '
        Me.XrTableCell32.Name = "XrTableCell32"
        Me.XrTableCell32.Weight = 4.9798836220727848R
        '
        'XrTableCell54
        '
        Me.XrTableCell54.Name = "XrTableCell54"
        Me.XrTableCell54.Text = "XrTableCell54"
        Me.XrTableCell54.Weight = 0.74620543500662035R
        '
        'XrTableCell33
        '
        Me.XrTableCell33.Name = "XrTableCell33"
        Me.XrTableCell33.Weight = 0.77675841475407556R
        '
        'XrTableCell34
        '
        Me.XrTableCell34.Name = "XrTableCell34"
        Me.XrTableCell34.Weight = 0.72911151746875141R
        '
        'XrTableCell35
        '
        Me.XrTableCell35.Name = "XrTableCell35"
        Me.XrTableCell35.Weight = 0.7645403077493875R
        '
        'XrTableCell36
        '
        Me.XrTableCell36.Name = "XrTableCell36"
        Me.XrTableCell36.Weight = 0.77614860620581845R
        '
        'XrTableCell37
        '
        Me.XrTableCell37.Name = "XrTableCell37"
        Me.XrTableCell37.Weight = 0.69307160718993171R
        '
        'XrTableCell38
        '
        Me.XrTableCell38.Name = "XrTableCell38"
        Me.XrTableCell38.Weight = 0.69979334769496066R
        '
        'XrTableCell39
        '
        Me.XrTableCell39.Name = "XrTableCell39"
        Me.XrTableCell39.Weight = 0.73277841896452421R
        '
        'XrTableCell40
        '
        Me.XrTableCell40.Name = "XrTableCell40"
        Me.XrTableCell40.Weight = 0.73827516990338356R
        '
        'XrTableCell41
        '
        Me.XrTableCell41.Name = "XrTableCell41"
        Me.XrTableCell41.Weight = 0.70101470562069052R
        '
        'XrTableCell42
        '
        Me.XrTableCell42.Name = "XrTableCell42"
        Me.XrTableCell42.Weight = 0.71994694376949629R
        '
        'XrTableCell43
        '
        Me.XrTableCell43.Name = "XrTableCell43"
        Me.XrTableCell43.Weight = 0.73216544419852258R
        '
        'XrTableCell44
        '
        Me.XrTableCell44.Name = "XrTableCell44"
        Me.XrTableCell44.Weight = 0.7327775241625402R
        '
        'XrTableCell45
        '
        Me.XrTableCell45.Name = "XrTableCell45"
        Me.XrTableCell45.Weight = 0.7749272719964688R
        '
        'Tieu_de_ngay
        '
        Me.Tieu_de_ngay.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.Tieu_de_ngay.LocationFloat = New DevExpress.Utils.PointFloat(0.00003973643!, 104.4167!)
        Me.Tieu_de_ngay.Multiline = True
        Me.Tieu_de_ngay.Name = "Tieu_de_ngay"
        Me.Tieu_de_ngay.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ngay.SizeF = New System.Drawing.SizeF(1076.0!, 23.66666!)
        Me.Tieu_de_ngay.StylePriority.UseFont = False
        Me.Tieu_de_ngay.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ngay.Text = "( Gồm Trường + C.sở, theo Nghề và Hệ Đào tạo, tính đến ngày 22/4/1995 )"
        Me.Tieu_de_ngay.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_bao_cao
        '
        Me.Tieu_de_bao_cao.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_bao_cao.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 77.74999!)
        Me.Tieu_de_bao_cao.Multiline = True
        Me.Tieu_de_bao_cao.Name = "Tieu_de_bao_cao"
        Me.Tieu_de_bao_cao.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_bao_cao.SizeF = New System.Drawing.SizeF(1076.0!, 31.66666!)
        Me.Tieu_de_bao_cao.StylePriority.UseFont = False
        Me.Tieu_de_bao_cao.StylePriority.UseTextAlignment = False
        Me.Tieu_de_bao_cao.Text = "TỔNG HỢP TUYỂN SINH NĂM HỌC 2017 - 2018"
        Me.Tieu_de_bao_cao.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLine2
        '
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(88.25!, 50.83334!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(150.0!, 2.0!)
        '
        'XrLine1
        '
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(795.8333!, 50.83334!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(142.0!, 2.0!)
        '
        'XrLabel3
        '
        Me.XrLabel3.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(690.2083!, 25.41667!)
        Me.XrLabel3.Multiline = True
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(359.1667!, 25.41667!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "Độc lập - Tự do - Hạnh phúc"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel2
        '
        Me.XrLabel2.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(690.2083!, 5.0!)
        Me.XrLabel2.Multiline = True
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(359.1667!, 25.41667!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "CỘNG HÒA XÃ HỘI CHỦ NGHĨA VIỆT NAM"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_ten_truong
        '
        Me.Tieu_de_ten_truong.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_ten_truong.LocationFloat = New DevExpress.Utils.PointFloat(25.0!, 5.0!)
        Me.Tieu_de_ten_truong.Multiline = True
        Me.Tieu_de_ten_truong.Name = "Tieu_de_ten_truong"
        Me.Tieu_de_ten_truong.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ten_truong.SizeF = New System.Drawing.SizeF(282.4166!, 45.83334!)
        Me.Tieu_de_ten_truong.StylePriority.UseFont = False
        Me.Tieu_de_ten_truong.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_truong.Text = "HỌC VIỆN KỸ THUẬT SAO MAI"
        Me.Tieu_de_ten_truong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3})
        Me.ReportFooter.HeightF = 89.58334!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrTable3
        '
        Me.XrTable3.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable3.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4})
        Me.XrTable3.SizeF = New System.Drawing.SizeF(1076.0!, 25.0!)
        Me.XrTable3.StylePriority.UseBorders = False
        Me.XrTable3.StylePriority.UseFont = False
        Me.XrTable3.StylePriority.UseTextAlignment = False
        Me.XrTable3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell4, Me.Sum1, Me.Sum2, Me.Sum3, Me.Sum4, Me.Sum5, Me.Sum6, Me.Sum7, Me.Sum8, Me.Sum9, Me.Sum10, Me.Sum11, Me.Sum12, Me.Sum13, Me.Sum14})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Weight = 1.0R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Padding = New DevExpress.XtraPrinting.PaddingInfo(65, 30, 0, 0, 100.0!)
        Me.XrTableCell4.StylePriority.UseFont = False
        Me.XrTableCell4.StylePriority.UsePadding = False
        Me.XrTableCell4.StylePriority.UseTextAlignment = False
        Me.XrTableCell4.Text = "TỔNG "
        Me.XrTableCell4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell4.Weight = 5.4446557784989759R
        '
        'Sum1
        '
        Me.Sum1.BackColor = System.Drawing.Color.Gainsboro
        Me.Sum1.Name = "Sum1"
        Me.Sum1.StylePriority.UseBackColor = False
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.Sum1.Summary = XrSummary2
        Me.Sum1.Text = "1111"
        Me.Sum1.Weight = 0.74450083050932953R
        '
        'Sum2
        '
        Me.Sum2.Name = "Sum2"
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.Sum2.Summary = XrSummary3
        Me.Sum2.Text = "111"
        Me.Sum2.Weight = 0.77498542918212124R
        '
        'Sum3
        '
        Me.Sum3.Name = "Sum3"
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.Sum3.Summary = XrSummary4
        Me.Sum3.Text = "111"
        Me.Sum3.Weight = 0.72744689242260528R
        '
        'Sum4
        '
        Me.Sum4.BackColor = System.Drawing.Color.Gainsboro
        Me.Sum4.Name = "Sum4"
        Me.Sum4.StylePriority.UseBackColor = False
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.Sum4.Summary = XrSummary5
        Me.Sum4.Text = "111"
        Me.Sum4.Weight = 0.76279484352290265R
        '
        'Sum5
        '
        Me.Sum5.Name = "Sum5"
        XrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.Sum5.Summary = XrSummary6
        Me.Sum5.Text = "111"
        Me.Sum5.Weight = 0.77437751425468688R
        '
        'Sum6
        '
        Me.Sum6.Name = "Sum6"
        XrSummary7.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.Sum6.Summary = XrSummary7
        Me.Sum6.Text = "111"
        Me.Sum6.Weight = 0.69148927178578118R
        '
        'Sum7
        '
        Me.Sum7.BackColor = System.Drawing.Color.Gainsboro
        Me.Sum7.Name = "Sum7"
        Me.Sum7.StylePriority.UseBackColor = False
        XrSummary8.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.Sum7.Summary = XrSummary8
        Me.Sum7.Text = "111"
        Me.Sum7.Weight = 0.69819653025322832R
        '
        'Sum8
        '
        Me.Sum8.Name = "Sum8"
        XrSummary9.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.Sum8.Summary = XrSummary9
        Me.Sum8.Text = "111"
        Me.Sum8.Weight = 0.73110280054667706R
        '
        'Sum9
        '
        Me.Sum9.Name = "Sum9"
        XrSummary10.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.Sum9.Summary = XrSummary10
        Me.Sum9.Text = "111"
        Me.Sum9.Weight = 0.73658783352508428R
        '
        'Sum10
        '
        Me.Sum10.Name = "Sum10"
        XrSummary11.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.Sum10.Summary = XrSummary11
        Me.Sum10.Text = "111"
        Me.Sum10.Weight = 0.69941783300452389R
        '
        'Sum11
        '
        Me.Sum11.Name = "Sum11"
        XrSummary12.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.Sum11.Summary = XrSummary12
        Me.Sum11.Text = "111"
        Me.Sum11.Weight = 0.71830237272150929R
        '
        'Sum12
        '
        Me.Sum12.BackColor = System.Drawing.Color.Gainsboro
        Me.Sum12.Name = "Sum12"
        Me.Sum12.StylePriority.UseBackColor = False
        XrSummary13.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.Sum12.Summary = XrSummary13
        Me.Sum12.Text = "111"
        Me.Sum12.Weight = 0.73049296550256236R
        '
        'Sum13
        '
        Me.Sum13.Name = "Sum13"
        XrSummary14.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.Sum13.Summary = XrSummary14
        Me.Sum13.Text = "111"
        Me.Sum13.Weight = 0.73110542302653893R
        '
        'Sum14
        '
        Me.Sum14.Name = "Sum14"
        XrSummary15.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.Sum14.Summary = XrSummary15
        Me.Sum14.Text = "111"
        Me.Sum14.Weight = 0.7731581561912062R
        '
        'rpt_TongHopTuyenSinh
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.ReportFooter})
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(46, 47, 49, 49)
        Me.PageHeight = 827
        Me.PageWidth = 1169
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "15.1"
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ten_truong As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow6 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell60 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ten_nghe As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Truong1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Co_so1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Truong2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Co_so2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Nu1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Dan_toc1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Truong3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Co_so3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Nu2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Dan_toc2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell21 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell22 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell23 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell24 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell25 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell26 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell27 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell28 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell29 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell30 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell31 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell32 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell33 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell34 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell35 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell36 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell37 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell38 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell39 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell40 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell41 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell42 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell43 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell44 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell45 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tieu_de_ngay As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_bao_cao As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Sum2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Sum3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Sum4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Sum5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Sum6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Sum7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Sum8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Sum9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Sum10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Sum11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Sum12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Sum13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Sum14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell53 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell54 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Sum1 As DevExpress.XtraReports.UI.XRTableCell
End Class
