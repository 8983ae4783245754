''' <summary>
''' Builds an A4 report with one table row per record of the given DataView and a footer of
''' report-wide totals. The constructor runs InitializeComponent to create the bands and cells. It
''' then sets the data source, fills the header captions from globals and from its arguments, and
''' calls Binding. Binding ties each detail cell and footer cell to a DataView column by name. The
''' header table, detail row and footer row each have six cells in the same column order.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class rpt_DanhSachNgungHocThongKe
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' dv must have the columns Bao_luu, Ten_khoa, Xet_hoc_tiep, Xoa_ten and Tong_khoa, because
    ''' Binding looks each one up by name.
    ''' </summary>
    Sub New(ByVal dv As System.Data.DataView, ByVal chiTiet As String, ByVal tongSL As Integer)
        InitializeComponent()
        ' DataSource has to be set before Binding() runs, because every binding there reads it.
        ' InitializeComponent must come first so the cells already exist.
        Me.DataSource = dv
        ' Both captions are copied from the globals once, here, so reassigning the globals later
        ' does not change an instance that is already built.
        Tieu_de_ten_bo.Text = gTieu_de_ten_bo
        Tieu_de_ten_truong.Text = gTieu_de_ten_truong
        ' tongSL is taken as passed and is not counted from dv, so it can differ from the footer
        ' totals. For example, 12 gives "TỔNG SỐ BẢO LƯU & XÓA TÊN: 12".
        Tong_so.Text = "TỔNG SỐ BẢO LƯU & XÓA TÊN: " & tongSL
        ' Replaces the designer's sample date-range text with the caller's caption.
        Chi_tiet.Text = chiTiet
        ' Call this only once per instance, since each call adds another set of bindings.
        Call Binding()
    End Sub

    ''' <summary>
    ''' The detail row has six cells but only five bindings. The first cell takes no data and shows
    ''' XrSummary1's record number, which runs over the whole report, so rows count 1, 2, 3 and do
    ''' not restart on each page.
    ''' </summary>
    Public Sub Binding()
        ' The column names must match the DataView's columns exactly.
        Bao_luu.DataBindings.Add("Text", DataSource, "Bao_luu")
        Ten_Khoa.DataBindings.Add("Text", DataSource, "Ten_khoa")
        Xet_hoc_tiep.DataBindings.Add("Text", DataSource, "Xet_hoc_tiep")
        Xoa_ten.DataBindings.Add("Text", DataSource, "Xoa_ten")
        Tong_khoa.DataBindings.Add("Text", DataSource, "Tong_khoa")
        ' The footer cells use the same columns as the detail cells. Their report-wide summaries,
        ' set in InitializeComponent, turn these bindings into column totals over all rows.
        TBaoLuu.DataBindings.Add("Text", DataSource, "Bao_luu")
        TXetHocTiep.DataBindings.Add("Text", DataSource, "Xet_hoc_tiep")
        TXoaTen.DataBindings.Add("Text", DataSource, "Xoa_ten")
        TTong.DataBindings.Add("Text", DataSource, "Tong_khoa")
    End Sub

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing when the designer created no container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the XtraReport Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the XtraReport Designer
    'It can be modified using the XtraReport Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary4 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary5 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary6 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ten_Khoa = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_khoa = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Bao_luu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Xoa_ten = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Xet_hoc_tiep = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.Tieu_de_ten_bo = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ten_truong = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.Chi_tiet = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_so = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TTong = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TBaoLuu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TXoaTen = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TXetHocTiep = New DevExpress.XtraReports.UI.XRTableCell()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        Me.Detail.HeightF = 20.00001!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable2
        '
        Me.XrTable2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(9.999998!, 0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(766.0!, 20.00001!)
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseFont = False
        Me.XrTable2.StylePriority.UseTextAlignment = False
        Me.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell6, Me.Ten_Khoa, Me.Tong_khoa, Me.Bao_luu, Me.Xoa_ten, Me.Xet_hoc_tiep})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Name = "XrTableCell6"
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell6.Summary = XrSummary1
        Me.XrTableCell6.Weight = 0.14828587132350995R
        '
        'Ten_Khoa
        '
        Me.Ten_Khoa.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.Ten_Khoa.Name = "Ten_Khoa"
        Me.Ten_Khoa.StylePriority.UseFont = False
        Me.Ten_Khoa.StylePriority.UseTextAlignment = False
        Me.Ten_Khoa.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.Ten_Khoa.Weight = 1.3993360104920145R
        '
        'Tong_khoa
        '
        Me.Tong_khoa.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Tong_khoa.Name = "Tong_khoa"
        Me.Tong_khoa.StylePriority.UseFont = False
        Me.Tong_khoa.StylePriority.UseTextAlignment = False
        Me.Tong_khoa.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.Tong_khoa.Weight = 0.4592268323825628R
        '
        'Bao_luu
        '
        Me.Bao_luu.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.Bao_luu.Name = "Bao_luu"
        Me.Bao_luu.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 100.0!)
        Me.Bao_luu.StylePriority.UseFont = False
        Me.Bao_luu.StylePriority.UsePadding = False
        Me.Bao_luu.StylePriority.UseTextAlignment = False
        Me.Bao_luu.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Bao_luu.Weight = 0.41351780503934477R
        '
        'Xoa_ten
        '
        Me.Xoa_ten.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.Xoa_ten.Name = "Xoa_ten"
        Me.Xoa_ten.StylePriority.UseFont = False
        Me.Xoa_ten.StylePriority.UseTextAlignment = False
        Me.Xoa_ten.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.Xoa_ten.Weight = 0.49297948456756685R
        '
        'Xet_hoc_tiep
        '
        Me.Xet_hoc_tiep.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.Xet_hoc_tiep.Name = "Xet_hoc_tiep"
        Me.Xet_hoc_tiep.StylePriority.UseFont = False
        Me.Xet_hoc_tiep.StylePriority.UseTextAlignment = False
        Me.Xet_hoc_tiep.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.Xet_hoc_tiep.Weight = 0.5043636317706234R
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 40.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 40.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Tieu_de_ten_bo
        '
        Me.Tieu_de_ten_bo.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.Tieu_de_ten_bo.LocationFloat = New DevExpress.Utils.PointFloat(9.000111!, 0!)
        Me.Tieu_de_ten_bo.Name = "Tieu_de_ten_bo"
        Me.Tieu_de_ten_bo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ten_bo.SizeF = New System.Drawing.SizeF(415.9583!, 23.0!)
        Me.Tieu_de_ten_bo.StylePriority.UseFont = False
        Me.Tieu_de_ten_bo.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_bo.Text = "CƠ QUAN CHỦ QUẢN MẪU"
        Me.Tieu_de_ten_bo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_ten_truong
        '
        Me.Tieu_de_ten_truong.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_ten_truong.LocationFloat = New DevExpress.Utils.PointFloat(9.000079!, 22.99999!)
        Me.Tieu_de_ten_truong.Name = "Tieu_de_ten_truong"
        Me.Tieu_de_ten_truong.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ten_truong.SizeF = New System.Drawing.SizeF(415.9583!, 23.0!)
        Me.Tieu_de_ten_truong.StylePriority.UseFont = False
        Me.Tieu_de_ten_truong.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_truong.Text = "CƠ SỞ ĐÀO TẠO MẪU"
        Me.Tieu_de_ten_truong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel1
        '
        Me.XrLabel1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(446.25!, 2.000014!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(339.75!, 23.0!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "CỘNG HÒA XÃ HỘI CHỦ NGHĨA VIỆT NAM"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel2
        '
        Me.XrLabel2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(446.2501!, 25.0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(339.7499!, 23.0!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "Độc lập - Tự do - Hạnh phúc"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de1
        '
        Me.Tieu_de1.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de1.LocationFloat = New DevExpress.Utils.PointFloat(0!, 80.20834!)
        Me.Tieu_de1.Name = "Tieu_de1"
        Me.Tieu_de1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de1.SizeF = New System.Drawing.SizeF(785.9999!, 29.25!)
        Me.Tieu_de1.StylePriority.UseFont = False
        Me.Tieu_de1.StylePriority.UseTextAlignment = False
        Me.Tieu_de1.Text = "THỐNG KÊ DỮ LIỆU NGỪNG HỌC"
        Me.Tieu_de1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Chi_tiet, Me.XrLine2, Me.XrLine1, Me.XrLabel1, Me.Tieu_de1, Me.XrLabel2, Me.Tieu_de_ten_truong, Me.Tieu_de_ten_bo, Me.XrTable1, Me.Tong_so})
        Me.ReportHeader.HeightF = 206.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Chi_tiet
        '
        Me.Chi_tiet.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Chi_tiet.LocationFloat = New DevExpress.Utils.PointFloat(48.20832!, 117.7499!)
        Me.Chi_tiet.Name = "Chi_tiet"
        Me.Chi_tiet.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Chi_tiet.SizeF = New System.Drawing.SizeF(727.7917!, 26.25004!)
        Me.Chi_tiet.StylePriority.UseFont = False
        Me.Chi_tiet.StylePriority.UseTextAlignment = False
        Me.Chi_tiet.Text = "TỪ NGÀY: 09/09/2015 ĐẾN NGÀY : 09/09/2015"
        Me.Chi_tiet.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLine2
        '
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(541.9167!, 48.00002!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(145.25!, 2.083332!)
        '
        'XrLine1
        '
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(128.0417!, 46.0!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(176.0!, 2.0!)
        '
        'XrTable1
        '
        Me.XrTable1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(9.999998!, 170.0!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(766.0!, 36.00003!)
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UseTextAlignment = False
        Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell4, Me.XrTableCell1, Me.XrTableCell7, Me.XrTableCell5, Me.XrTableCell3, Me.XrTableCell12})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Text = "STT"
        Me.XrTableCell4.Weight = 0.14828587132350995R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Text = "KHOA"
        Me.XrTableCell1.Weight = 1.3993363945975372R
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Text = "TỔNG SỐ"
        Me.XrTableCell7.Weight = 0.45922623603479573R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Text = "BẢO LƯU"
        Me.XrTableCell5.Weight = 0.41351852091333785R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Text = "XÓA TÊN"
        Me.XrTableCell3.Weight = 0.4929784697153487R
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Text = "XÉT HỌC TIẾP"
        Me.XrTableCell12.Weight = 0.5043646444345795R
        '
        'Tong_so
        '
        Me.Tong_so.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Tong_so.LocationFloat = New DevExpress.Utils.PointFloat(48.20832!, 144.0!)
        Me.Tong_so.Name = "Tong_so"
        Me.Tong_so.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tong_so.SizeF = New System.Drawing.SizeF(727.7917!, 26.0!)
        Me.Tong_so.StylePriority.UseFont = False
        Me.Tong_so.StylePriority.UseTextAlignment = False
        Me.Tong_so.Text = "TỔNG SỐ: 999"
        Me.Tong_so.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel3, Me.XrTable3})
        Me.ReportFooter.HeightF = 160.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrLabel3
        '
        Me.XrLabel3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(546.2083!, 44.79167!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(229.7917!, 23.0!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "TRƯỞNG PHÒNG CTHSSV"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTable3
        '
        Me.XrTable3.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable3.LocationFloat = New DevExpress.Utils.PointFloat(10.00004!, 0!)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.XrTable3.SizeF = New System.Drawing.SizeF(765.9999!, 20.00001!)
        Me.XrTable3.StylePriority.UseBorders = False
        Me.XrTable3.StylePriority.UseFont = False
        Me.XrTable3.StylePriority.UseTextAlignment = False
        Me.XrTable3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell2, Me.XrTableCell8, Me.TTong, Me.TBaoLuu, Me.TXoaTen, Me.TXetHocTiep})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Weight = 1.0R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Name = "XrTableCell2"
        XrSummary2.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell2.Summary = XrSummary2
        Me.XrTableCell2.Weight = 0.14828587132350995R
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.StylePriority.UseFont = False
        Me.XrTableCell8.StylePriority.UseTextAlignment = False
        Me.XrTableCell8.Text = "TỔNG"
        Me.XrTableCell8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell8.Weight = 1.3993360000561212R
        '
        'TTong
        '
        Me.TTong.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.TTong.Name = "TTong"
        Me.TTong.StylePriority.UseFont = False
        Me.TTong.StylePriority.UseTextAlignment = False
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.TTong.Summary = XrSummary3
        Me.TTong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TTong.Weight = 0.45922702923792613R
        '
        'TBaoLuu
        '
        Me.TBaoLuu.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.TBaoLuu.Name = "TBaoLuu"
        Me.TBaoLuu.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 100.0!)
        Me.TBaoLuu.StylePriority.UseFont = False
        Me.TBaoLuu.StylePriority.UsePadding = False
        Me.TBaoLuu.StylePriority.UseTextAlignment = False
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.TBaoLuu.Summary = XrSummary4
        Me.TBaoLuu.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TBaoLuu.Weight = 0.41351765657231726R
        '
        'TXoaTen
        '
        Me.TXoaTen.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.TXoaTen.Name = "TXoaTen"
        Me.TXoaTen.StylePriority.UseFont = False
        Me.TXoaTen.StylePriority.UseTextAlignment = False
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.TXoaTen.Summary = XrSummary5
        Me.TXoaTen.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TXoaTen.Weight = 0.492979513050165R
        '
        'TXetHocTiep
        '
        Me.TXetHocTiep.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.TXetHocTiep.Name = "TXetHocTiep"
        Me.TXetHocTiep.StylePriority.UseFont = False
        Me.TXetHocTiep.StylePriority.UseTextAlignment = False
        XrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.TXetHocTiep.Summary = XrSummary6
        Me.TXetHocTiep.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TXetHocTiep.Weight = 0.504363523604476R
        '
        'rpt_DanhSachNgungHocThongKe
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.ReportFooter})
        Me.Margins = New System.Drawing.Printing.Margins(20, 21, 40, 40)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Version = "10.1"
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' The A4 page is 827 wide, with left and right margins of 20 and 21, which leaves 827 - 20 -
    ''' 21 = 786. That is why Tieu_de1 spans about 786 from x = 0, and the tables end at 10 + 766 =
    ''' 776.
    ''' </summary>
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents Tieu_de_ten_bo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ten_truong As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    ''' <summary>
    ''' XrTable2, XrTable1 and XrTable3 are all 766 wide near x = 10, and their cells have nearly
    ''' equal weights in the same order (about 0.148 for the number column and 1.399 for the name
    ''' column), so the columns line up from header to footer. Change a weight in all three rows
    ''' together.
    ''' </summary>
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ten_Khoa As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Bao_luu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Chi_tiet As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tong_so As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Xoa_ten As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Xet_hoc_tiep As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_khoa As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    ''' <summary>
    ''' XrTableCell2 repeats the report-wide record-number summary in the footer's first cell, and
    ''' XrTableCell8 holds the fixed caption for the totals row.
    ''' </summary>
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TTong As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TBaoLuu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TXoaTen As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TXetHocTiep As DevExpress.XtraReports.UI.XRTableCell
End Class
