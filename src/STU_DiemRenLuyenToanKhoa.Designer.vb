<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class STU_DiemRenLuyenToanKhoa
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
        Me.hMa_sv = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ma_sv = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hHo_ten = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ho_ten = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hNgay_sinh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ngay_sinh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hTen_lop = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ten_lop = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hTong_diem_nam1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_diem_nam1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hTong_diem_nam2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_diem_nam2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hTong_diem_nam3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_diem_nam3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hTong_diem_nam4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_diem_nam4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hTong_diem_nam5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_diem_nam5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hTong_diem = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_diem = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hDiem_quy_doi = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Diem_quy_doi = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hXep_loai = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Xep_loai = New DevExpress.XtraReports.UI.XRTableCell()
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
        Me.lblTieu_de.Text = "BẢNG TỔNG HỢP ĐIỂM RÈN LUYỆN TOÀN KHÓA"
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
        Me.rowHeader.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.hSTT, Me.hMa_sv, Me.hHo_ten, Me.hNgay_sinh, Me.hTen_lop, Me.hTong_diem_nam1, Me.hTong_diem_nam2, Me.hTong_diem_nam3, Me.hTong_diem_nam4, Me.hTong_diem_nam5, Me.hTong_diem, Me.hDiem_quy_doi, Me.hXep_loai})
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
        Me.rowDetail.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.STT, Me.Ma_sv, Me.Ho_ten, Me.Ngay_sinh, Me.Ten_lop, Me.Tong_diem_nam1, Me.Tong_diem_nam2, Me.Tong_diem_nam3, Me.Tong_diem_nam4, Me.Tong_diem_nam5, Me.Tong_diem, Me.Diem_quy_doi, Me.Xep_loai})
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
        Me.hMa_sv.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.hMa_sv.Dpi = 100.0!
        Me.hMa_sv.Name = "hMa_sv"
        Me.hMa_sv.Text = "Mã SV"
        Me.hMa_sv.Weight = 1.0R
        Me.Ma_sv.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Ma_sv.Dpi = 100.0!
        Me.Ma_sv.Name = "Ma_sv"
        Me.Ma_sv.Text = ""
        Me.Ma_sv.Weight = 1.0R
        Me.hHo_ten.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.hHo_ten.Dpi = 100.0!
        Me.hHo_ten.Name = "hHo_ten"
        Me.hHo_ten.Text = "Họ tên"
        Me.hHo_ten.Weight = 2.2R
        Me.Ho_ten.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Ho_ten.Dpi = 100.0!
        Me.Ho_ten.Name = "Ho_ten"
        Me.Ho_ten.Text = ""
        Me.Ho_ten.Weight = 2.2R
        Me.Ho_ten.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.hNgay_sinh.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.hNgay_sinh.Dpi = 100.0!
        Me.hNgay_sinh.Name = "hNgay_sinh"
        Me.hNgay_sinh.Text = "Ngày sinh"
        Me.hNgay_sinh.Weight = 1.0R
        Me.Ngay_sinh.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Ngay_sinh.Dpi = 100.0!
        Me.Ngay_sinh.Name = "Ngay_sinh"
        Me.Ngay_sinh.Text = ""
        Me.Ngay_sinh.Weight = 1.0R
        Me.hTen_lop.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.hTen_lop.Dpi = 100.0!
        Me.hTen_lop.Name = "hTen_lop"
        Me.hTen_lop.Text = "Lớp"
        Me.hTen_lop.Weight = 1.0R
        Me.Ten_lop.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Ten_lop.Dpi = 100.0!
        Me.Ten_lop.Name = "Ten_lop"
        Me.Ten_lop.Text = ""
        Me.Ten_lop.Weight = 1.0R
        Me.hTong_diem_nam1.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.hTong_diem_nam1.Dpi = 100.0!
        Me.hTong_diem_nam1.Name = "hTong_diem_nam1"
        Me.hTong_diem_nam1.Text = "Năm 1"
        Me.hTong_diem_nam1.Weight = 0.6R
        Me.Tong_diem_nam1.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Tong_diem_nam1.Dpi = 100.0!
        Me.Tong_diem_nam1.Name = "Tong_diem_nam1"
        Me.Tong_diem_nam1.Text = ""
        Me.Tong_diem_nam1.Weight = 0.6R
        Me.hTong_diem_nam2.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.hTong_diem_nam2.Dpi = 100.0!
        Me.hTong_diem_nam2.Name = "hTong_diem_nam2"
        Me.hTong_diem_nam2.Text = "Năm 2"
        Me.hTong_diem_nam2.Weight = 0.6R
        Me.Tong_diem_nam2.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Tong_diem_nam2.Dpi = 100.0!
        Me.Tong_diem_nam2.Name = "Tong_diem_nam2"
        Me.Tong_diem_nam2.Text = ""
        Me.Tong_diem_nam2.Weight = 0.6R
        Me.hTong_diem_nam3.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.hTong_diem_nam3.Dpi = 100.0!
        Me.hTong_diem_nam3.Name = "hTong_diem_nam3"
        Me.hTong_diem_nam3.Text = "Năm 3"
        Me.hTong_diem_nam3.Weight = 0.6R
        Me.Tong_diem_nam3.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Tong_diem_nam3.Dpi = 100.0!
        Me.Tong_diem_nam3.Name = "Tong_diem_nam3"
        Me.Tong_diem_nam3.Text = ""
        Me.Tong_diem_nam3.Weight = 0.6R
        Me.hTong_diem_nam4.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.hTong_diem_nam4.Dpi = 100.0!
        Me.hTong_diem_nam4.Name = "hTong_diem_nam4"
        Me.hTong_diem_nam4.Text = "Năm 4"
        Me.hTong_diem_nam4.Weight = 0.6R
        Me.Tong_diem_nam4.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Tong_diem_nam4.Dpi = 100.0!
        Me.Tong_diem_nam4.Name = "Tong_diem_nam4"
        Me.Tong_diem_nam4.Text = ""
        Me.Tong_diem_nam4.Weight = 0.6R
        Me.hTong_diem_nam5.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.hTong_diem_nam5.Dpi = 100.0!
        Me.hTong_diem_nam5.Name = "hTong_diem_nam5"
        Me.hTong_diem_nam5.Text = "Năm 5"
        Me.hTong_diem_nam5.Weight = 0.6R
        Me.Tong_diem_nam5.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Tong_diem_nam5.Dpi = 100.0!
        Me.Tong_diem_nam5.Name = "Tong_diem_nam5"
        Me.Tong_diem_nam5.Text = ""
        Me.Tong_diem_nam5.Weight = 0.6R
        Me.hTong_diem.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.hTong_diem.Dpi = 100.0!
        Me.hTong_diem.Name = "hTong_diem"
        Me.hTong_diem.Text = "Tổng điểm"
        Me.hTong_diem.Weight = 0.8R
        Me.Tong_diem.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Tong_diem.Dpi = 100.0!
        Me.Tong_diem.Name = "Tong_diem"
        Me.Tong_diem.Text = ""
        Me.Tong_diem.Weight = 0.8R
        Me.hDiem_quy_doi.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.hDiem_quy_doi.Dpi = 100.0!
        Me.hDiem_quy_doi.Name = "hDiem_quy_doi"
        Me.hDiem_quy_doi.Text = "Điểm quy đổi"
        Me.hDiem_quy_doi.Weight = 0.8R
        Me.Diem_quy_doi.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Diem_quy_doi.Dpi = 100.0!
        Me.Diem_quy_doi.Name = "Diem_quy_doi"
        Me.Diem_quy_doi.Text = ""
        Me.Diem_quy_doi.Weight = 0.8R
        Me.hXep_loai.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.hXep_loai.Dpi = 100.0!
        Me.hXep_loai.Name = "hXep_loai"
        Me.hXep_loai.Text = "Xếp loại"
        Me.hXep_loai.Weight = 1.1R
        Me.Xep_loai.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Xep_loai.Dpi = 100.0!
        Me.Xep_loai.Name = "Xep_loai"
        Me.Xep_loai.Text = ""
        Me.Xep_loai.Weight = 1.1R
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
    Friend WithEvents hMa_sv As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ma_sv As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hHo_ten As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ho_ten As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hNgay_sinh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ngay_sinh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hTen_lop As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ten_lop As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hTong_diem_nam1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_diem_nam1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hTong_diem_nam2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_diem_nam2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hTong_diem_nam3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_diem_nam3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hTong_diem_nam4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_diem_nam4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hTong_diem_nam5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_diem_nam5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hTong_diem As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_diem As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hDiem_quy_doi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Diem_quy_doi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hXep_loai As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Xep_loai As DevExpress.XtraReports.UI.XRTableCell
End Class
