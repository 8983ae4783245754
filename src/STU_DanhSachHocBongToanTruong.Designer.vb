<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class STU_DanhSachHocBongToanTruong
    Inherits DevExpress.XtraReports.UI.XtraReport

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.Tieu_de_ten_bo = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ten_truong = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTieu_de = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_phu = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_noi_ky = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_chuc_danh1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_nguoi_ki1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.tblHeader = New DevExpress.XtraReports.UI.XRTable()
        Me.rowHeader = New DevExpress.XtraReports.UI.XRTableRow()
        Me.tblDetail = New DevExpress.XtraReports.UI.XRTable()
        Me.rowDetail = New DevExpress.XtraReports.UI.XRTableRow()
        Me.hSTT = New DevExpress.XtraReports.UI.XRTableCell()
        Me.STT = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hTen_khoa = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ten_khoa = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hKhoa_hoc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Khoa_hoc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hTen_lop = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ten_lop = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hMa_sv = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ma_sv = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hHo_ten = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ho_ten = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hNgay_sinh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ngay_sinh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hTen_kkht = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ten_kkht = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hSo_tien_hb = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_tien_hb = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hGhi_chu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ghi_chu = New DevExpress.XtraReports.UI.XRTableCell()
        CType(Me.tblHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Tieu_de_ten_bo, Me.Tieu_de_ten_truong, Me.lblTieu_de, Me.Tieu_de_phu})
        Me.ReportHeader.Dpi = 100.0!
        Me.ReportHeader.HeightF = 130.0!
        Me.ReportHeader.Name = "ReportHeader"
        Me.Tieu_de_ten_bo.Dpi = 100.0!
        Me.Tieu_de_ten_bo.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular)
        Me.Tieu_de_ten_bo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.Tieu_de_ten_bo.Name = "Tieu_de_ten_bo"
        Me.Tieu_de_ten_bo.SizeF = New System.Drawing.SizeF(350.0!, 22.0!)
        Me.Tieu_de_ten_bo.Text = "BỘ"
        Me.Tieu_de_ten_bo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Tieu_de_ten_truong.Dpi = 100.0!
        Me.Tieu_de_ten_truong.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_ten_truong.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 22.0!)
        Me.Tieu_de_ten_truong.Name = "Tieu_de_ten_truong"
        Me.Tieu_de_ten_truong.SizeF = New System.Drawing.SizeF(350.0!, 22.0!)
        Me.Tieu_de_ten_truong.Text = "TRƯỜNG"
        Me.Tieu_de_ten_truong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.lblTieu_de.Dpi = 100.0!
        Me.lblTieu_de.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold)
        Me.lblTieu_de.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 60.0!)
        Me.lblTieu_de.Name = "lblTieu_de"
        Me.lblTieu_de.SizeF = New System.Drawing.SizeF(1050.0!, 28.0!)
        Me.lblTieu_de.Text = "DANH SÁCH SINH VIÊN NHẬN HỌC BỔNG TOÀN TRƯỜNG"
        Me.lblTieu_de.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Tieu_de_phu.Dpi = 100.0!
        Me.Tieu_de_phu.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular)
        Me.Tieu_de_phu.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 90.0!)
        Me.Tieu_de_phu.Name = "Tieu_de_phu"
        Me.Tieu_de_phu.SizeF = New System.Drawing.SizeF(1050.0!, 24.0!)
        Me.Tieu_de_phu.Text = ""
        Me.Tieu_de_phu.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.tblHeader.Dpi = 100.0!
        Me.tblHeader.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.tblHeader.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.tblHeader.Name = "tblHeader"
        Me.tblHeader.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.rowHeader})
        Me.tblHeader.SizeF = New System.Drawing.SizeF(1050.0!, 34.0!)
        Me.tblHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.rowHeader.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.hSTT, Me.hTen_khoa, Me.hKhoa_hoc, Me.hTen_lop, Me.hMa_sv, Me.hHo_ten, Me.hNgay_sinh, Me.hTen_kkht, Me.hSo_tien_hb, Me.hGhi_chu})
        Me.rowHeader.Dpi = 100.0!
        Me.rowHeader.Name = "rowHeader"
        Me.rowHeader.Weight = 1.0R
        Me.tblDetail.Dpi = 100.0!
        Me.tblDetail.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular)
        Me.tblDetail.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.tblDetail.Name = "tblDetail"
        Me.tblDetail.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.rowDetail})
        Me.tblDetail.SizeF = New System.Drawing.SizeF(1050.0!, 25.0!)
        Me.tblDetail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.rowDetail.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.STT, Me.Ten_khoa, Me.Khoa_hoc, Me.Ten_lop, Me.Ma_sv, Me.Ho_ten, Me.Ngay_sinh, Me.Ten_kkht, Me.So_tien_hb, Me.Ghi_chu})
        Me.rowDetail.Dpi = 100.0!
        Me.rowDetail.Name = "rowDetail"
        Me.rowDetail.Weight = 1.0R
        Me.hSTT.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.hSTT.Dpi = 100.0!
        Me.hSTT.Name = "hSTT"
        Me.hSTT.Text = "STT"
        Me.hSTT.Weight = 0.4R
        Me.STT.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.STT.Dpi = 100.0!
        Me.STT.Name = "STT"
        Me.STT.Text = ""
        Me.STT.Weight = 0.4R
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.STT.Summary = XrSummary1
        Me.hTen_khoa.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.hTen_khoa.Dpi = 100.0!
        Me.hTen_khoa.Name = "hTen_khoa"
        Me.hTen_khoa.Text = "Khoa"
        Me.hTen_khoa.Weight = 1.6R
        Me.Ten_khoa.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Ten_khoa.Dpi = 100.0!
        Me.Ten_khoa.Name = "Ten_khoa"
        Me.Ten_khoa.Text = ""
        Me.Ten_khoa.Weight = 1.6R
        Me.Ten_khoa.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.hKhoa_hoc.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.hKhoa_hoc.Dpi = 100.0!
        Me.hKhoa_hoc.Name = "hKhoa_hoc"
        Me.hKhoa_hoc.Text = "Khóa"
        Me.hKhoa_hoc.Weight = 0.5R
        Me.Khoa_hoc.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Khoa_hoc.Dpi = 100.0!
        Me.Khoa_hoc.Name = "Khoa_hoc"
        Me.Khoa_hoc.Text = ""
        Me.Khoa_hoc.Weight = 0.5R
        Me.hTen_lop.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.hTen_lop.Dpi = 100.0!
        Me.hTen_lop.Name = "hTen_lop"
        Me.hTen_lop.Text = "Lớp"
        Me.hTen_lop.Weight = 0.9R
        Me.Ten_lop.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Ten_lop.Dpi = 100.0!
        Me.Ten_lop.Name = "Ten_lop"
        Me.Ten_lop.Text = ""
        Me.Ten_lop.Weight = 0.9R
        Me.hMa_sv.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.hMa_sv.Dpi = 100.0!
        Me.hMa_sv.Name = "hMa_sv"
        Me.hMa_sv.Text = "Mã SV"
        Me.hMa_sv.Weight = 0.9R
        Me.Ma_sv.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Ma_sv.Dpi = 100.0!
        Me.Ma_sv.Name = "Ma_sv"
        Me.Ma_sv.Text = ""
        Me.Ma_sv.Weight = 0.9R
        Me.hHo_ten.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.hHo_ten.Dpi = 100.0!
        Me.hHo_ten.Name = "hHo_ten"
        Me.hHo_ten.Text = "Họ tên"
        Me.hHo_ten.Weight = 1.8R
        Me.Ho_ten.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Ho_ten.Dpi = 100.0!
        Me.Ho_ten.Name = "Ho_ten"
        Me.Ho_ten.Text = ""
        Me.Ho_ten.Weight = 1.8R
        Me.Ho_ten.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.hNgay_sinh.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.hNgay_sinh.Dpi = 100.0!
        Me.hNgay_sinh.Name = "hNgay_sinh"
        Me.hNgay_sinh.Text = "Ngày sinh"
        Me.hNgay_sinh.Weight = 0.9R
        Me.Ngay_sinh.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Ngay_sinh.Dpi = 100.0!
        Me.Ngay_sinh.Name = "Ngay_sinh"
        Me.Ngay_sinh.Text = ""
        Me.Ngay_sinh.Weight = 0.9R
        Me.hTen_kkht.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.hTen_kkht.Dpi = 100.0!
        Me.hTen_kkht.Name = "hTen_kkht"
        Me.hTen_kkht.Text = "Loại học bổng"
        Me.hTen_kkht.Weight = 1.8R
        Me.Ten_kkht.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Ten_kkht.Dpi = 100.0!
        Me.Ten_kkht.Name = "Ten_kkht"
        Me.Ten_kkht.Text = ""
        Me.Ten_kkht.Weight = 1.8R
        Me.Ten_kkht.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.hSo_tien_hb.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.hSo_tien_hb.Dpi = 100.0!
        Me.hSo_tien_hb.Name = "hSo_tien_hb"
        Me.hSo_tien_hb.Text = "Số tiền"
        Me.hSo_tien_hb.Weight = 0.9R
        Me.So_tien_hb.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.So_tien_hb.Dpi = 100.0!
        Me.So_tien_hb.Name = "So_tien_hb"
        Me.So_tien_hb.Text = ""
        Me.So_tien_hb.Weight = 0.9R
        Me.hGhi_chu.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.hGhi_chu.Dpi = 100.0!
        Me.hGhi_chu.Name = "hGhi_chu"
        Me.hGhi_chu.Text = "Ghi chú"
        Me.hGhi_chu.Weight = 1.1R
        Me.Ghi_chu.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Ghi_chu.Dpi = 100.0!
        Me.Ghi_chu.Name = "Ghi_chu"
        Me.Ghi_chu.Text = ""
        Me.Ghi_chu.Weight = 1.1R
        Me.Ghi_chu.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.tblHeader})
        Me.PageHeader.Dpi = 100.0!
        Me.PageHeader.HeightF = 34.0!
        Me.PageHeader.Name = "PageHeader"
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.tblDetail})
        Me.Detail.Dpi = 100.0!
        Me.Detail.HeightF = 25.0!
        Me.Detail.Name = "Detail"
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Tieu_de_noi_ky, Me.Tieu_de_chuc_danh1, Me.Tieu_de_nguoi_ki1})
        Me.ReportFooter.Dpi = 100.0!
        Me.ReportFooter.HeightF = 150.0!
        Me.ReportFooter.Name = "ReportFooter"
        Me.Tieu_de_noi_ky.Dpi = 100.0!
        Me.Tieu_de_noi_ky.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular)
        Me.Tieu_de_noi_ky.LocationFloat = New DevExpress.Utils.PointFloat(670.0!, 15.0!)
        Me.Tieu_de_noi_ky.Name = "Tieu_de_noi_ky"
        Me.Tieu_de_noi_ky.SizeF = New System.Drawing.SizeF(380.0!, 22.0!)
        Me.Tieu_de_noi_ky.Text = ""
        Me.Tieu_de_noi_ky.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Tieu_de_chuc_danh1.Dpi = 100.0!
        Me.Tieu_de_chuc_danh1.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_chuc_danh1.LocationFloat = New DevExpress.Utils.PointFloat(670.0!, 40.0!)
        Me.Tieu_de_chuc_danh1.Name = "Tieu_de_chuc_danh1"
        Me.Tieu_de_chuc_danh1.SizeF = New System.Drawing.SizeF(380.0!, 22.0!)
        Me.Tieu_de_chuc_danh1.Text = ""
        Me.Tieu_de_chuc_danh1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Tieu_de_nguoi_ki1.Dpi = 100.0!
        Me.Tieu_de_nguoi_ki1.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_nguoi_ki1.LocationFloat = New DevExpress.Utils.PointFloat(670.0!, 120.0!)
        Me.Tieu_de_nguoi_ki1.Name = "Tieu_de_nguoi_ki1"
        Me.Tieu_de_nguoi_ki1.SizeF = New System.Drawing.SizeF(380.0!, 22.0!)
        Me.Tieu_de_nguoi_ki1.Text = ""
        Me.Tieu_de_nguoi_ki1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TopMargin.Dpi = 100.0!
        Me.TopMargin.HeightF = 40.0!
        Me.TopMargin.Name = "TopMargin"
        Me.BottomMargin.Dpi = 100.0!
        Me.BottomMargin.HeightF = 40.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.PageHeader, Me.ReportFooter})
        Me.Dpi = 100.0!
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(30, 30, 40, 40)
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        CType(Me.tblHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents Tieu_de_ten_bo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ten_truong As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTieu_de As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_phu As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_noi_ky As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_chuc_danh1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_nguoi_ki1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents tblHeader As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents rowHeader As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents tblDetail As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents rowDetail As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents hSTT As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents STT As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hTen_khoa As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ten_khoa As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hKhoa_hoc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Khoa_hoc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hTen_lop As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ten_lop As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hMa_sv As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ma_sv As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hHo_ten As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ho_ten As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hNgay_sinh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ngay_sinh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hTen_kkht As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ten_kkht As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hSo_tien_hb As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_tien_hb As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hGhi_chu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ghi_chu As DevExpress.XtraReports.UI.XRTableCell
End Class
