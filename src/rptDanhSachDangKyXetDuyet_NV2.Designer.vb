<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptDanhSachDangKyXetDuyet_NV2
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the XtraReport designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the XtraReport Designer
    'It can be modified using the XtraReport Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.Tieu_de_ten_truong = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_bao_cao = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_phu = New DevExpress.XtraReports.UI.XRLabel()
        Me.tblHeader = New DevExpress.XtraReports.UI.XRTable()
        Me.rowHeader = New DevExpress.XtraReports.UI.XRTableRow()
        Me.hdrSTT = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdrMa_ho_so = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdrHo_ten = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdrNgay_sinh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdrGioi_tinh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdrDia_chi_tt = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdrChuyen_nganh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdrTen_nganh2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdrTong_diem = New DevExpress.XtraReports.UI.XRTableCell()
        Me.tblDetail = New DevExpress.XtraReports.UI.XRTable()
        Me.rowDetail = New DevExpress.XtraReports.UI.XRTableRow()
        Me.STT = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ma_ho_so = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ho_ten = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ngay_sinh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Gioi_tinh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Dia_chi_tt = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Chuyen_nganh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ten_nganh2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_diem = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_so = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_noi_ky = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.tblHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 26.0!
        Me.TopMargin.Name = "TopMargin"
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 31.0!
        Me.BottomMargin.Name = "BottomMargin"
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Tieu_de_ten_truong, Me.Tieu_de_bao_cao, Me.Tieu_de_phu, Me.tblHeader})
        Me.ReportHeader.HeightF = 140.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Tieu_de_ten_truong
        '
        Me.Tieu_de_ten_truong.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_ten_truong.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.Tieu_de_ten_truong.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ten_truong.SizeF = New System.Drawing.SizeF(559.0!, 23.0!)
        Me.Tieu_de_ten_truong.StylePriority.UseFont = False
        Me.Tieu_de_ten_truong.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_truong.Text = ""
        Me.Tieu_de_ten_truong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.Tieu_de_ten_truong.Name = "Tieu_de_ten_truong"
        '
        'Tieu_de_bao_cao
        '
        Me.Tieu_de_bao_cao.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_bao_cao.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 40.0!)
        Me.Tieu_de_bao_cao.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_bao_cao.SizeF = New System.Drawing.SizeF(1118.0!, 25.0!)
        Me.Tieu_de_bao_cao.StylePriority.UseFont = False
        Me.Tieu_de_bao_cao.StylePriority.UseTextAlignment = False
        Me.Tieu_de_bao_cao.Text = ""
        Me.Tieu_de_bao_cao.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.Tieu_de_bao_cao.Name = "Tieu_de_bao_cao"
        '
        'Tieu_de_phu
        '
        Me.Tieu_de_phu.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Italic)
        Me.Tieu_de_phu.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 67.0!)
        Me.Tieu_de_phu.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_phu.SizeF = New System.Drawing.SizeF(1118.0!, 23.0!)
        Me.Tieu_de_phu.StylePriority.UseFont = False
        Me.Tieu_de_phu.StylePriority.UseTextAlignment = False
        Me.Tieu_de_phu.Text = ""
        Me.Tieu_de_phu.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.Tieu_de_phu.Name = "Tieu_de_phu"
        '
        'tblHeader
        '
        Me.tblHeader.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) Or DevExpress.XtraPrinting.BorderSide.Right) Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.tblHeader.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.tblHeader.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 100.0!)
        Me.tblHeader.Name = "tblHeader"
        Me.tblHeader.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.rowHeader})
        Me.tblHeader.SizeF = New System.Drawing.SizeF(1118.0!, 40.0!)
        Me.tblHeader.StylePriority.UseBorders = False
        Me.tblHeader.StylePriority.UseFont = False
        Me.tblHeader.StylePriority.UseTextAlignment = False
        Me.tblHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'rowHeader
        '
        Me.rowHeader.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.hdrSTT, Me.hdrMa_ho_so, Me.hdrHo_ten, Me.hdrNgay_sinh, Me.hdrGioi_tinh, Me.hdrDia_chi_tt, Me.hdrChuyen_nganh, Me.hdrTen_nganh2, Me.hdrTong_diem})
        Me.rowHeader.Name = "rowHeader"
        Me.rowHeader.Weight = 1.0R
        '
        'hdrSTT
        '
        Me.hdrSTT.Multiline = True
        Me.hdrSTT.Name = "hdrSTT"
        Me.hdrSTT.Text = "STT"
        Me.hdrSTT.Weight = 0.35R
        '
        'hdrMa_ho_so
        '
        Me.hdrMa_ho_so.Multiline = True
        Me.hdrMa_ho_so.Name = "hdrMa_ho_so"
        Me.hdrMa_ho_so.Text = "Mã hồ sơ"
        Me.hdrMa_ho_so.Weight = 0.75R
        '
        'hdrHo_ten
        '
        Me.hdrHo_ten.Multiline = True
        Me.hdrHo_ten.Name = "hdrHo_ten"
        Me.hdrHo_ten.Text = "Họ và tên"
        Me.hdrHo_ten.Weight = 1.5R
        '
        'hdrNgay_sinh
        '
        Me.hdrNgay_sinh.Multiline = True
        Me.hdrNgay_sinh.Name = "hdrNgay_sinh"
        Me.hdrNgay_sinh.Text = "Ngày sinh"
        Me.hdrNgay_sinh.Weight = 0.75R
        '
        'hdrGioi_tinh
        '
        Me.hdrGioi_tinh.Multiline = True
        Me.hdrGioi_tinh.Name = "hdrGioi_tinh"
        Me.hdrGioi_tinh.Text = "Giới tính"
        Me.hdrGioi_tinh.Weight = 0.45R
        '
        'hdrDia_chi_tt
        '
        Me.hdrDia_chi_tt.Multiline = True
        Me.hdrDia_chi_tt.Name = "hdrDia_chi_tt"
        Me.hdrDia_chi_tt.Text = "Địa chỉ"
        Me.hdrDia_chi_tt.Weight = 1.9R
        '
        'hdrChuyen_nganh
        '
        Me.hdrChuyen_nganh.Multiline = True
        Me.hdrChuyen_nganh.Name = "hdrChuyen_nganh"
        Me.hdrChuyen_nganh.Text = "Nghề NV1"
        Me.hdrChuyen_nganh.Weight = 1.3R
        '
        'hdrTen_nganh2
        '
        Me.hdrTen_nganh2.Multiline = True
        Me.hdrTen_nganh2.Name = "hdrTen_nganh2"
        Me.hdrTen_nganh2.Text = "Nghề NV2"
        Me.hdrTen_nganh2.Weight = 1.3R
        '
        'hdrTong_diem
        '
        Me.hdrTong_diem.Multiline = True
        Me.hdrTong_diem.Name = "hdrTong_diem"
        Me.hdrTong_diem.Text = "Tổng điểm"
        Me.hdrTong_diem.Weight = 0.55R
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.tblDetail})
        Me.Detail.HeightF = 25.0!
        Me.Detail.Name = "Detail"
        '
        'tblDetail
        '
        Me.tblDetail.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) Or DevExpress.XtraPrinting.BorderSide.Right) Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.tblDetail.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.tblDetail.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.tblDetail.Name = "tblDetail"
        Me.tblDetail.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.rowDetail})
        Me.tblDetail.SizeF = New System.Drawing.SizeF(1118.0!, 25.0!)
        Me.tblDetail.StylePriority.UseBorders = False
        Me.tblDetail.StylePriority.UseFont = False
        Me.tblDetail.StylePriority.UseTextAlignment = False
        Me.tblDetail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'rowDetail
        '
        Me.rowDetail.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.STT, Me.Ma_ho_so, Me.Ho_ten, Me.Ngay_sinh, Me.Gioi_tinh, Me.Dia_chi_tt, Me.Chuyen_nganh, Me.Ten_nganh2, Me.Tong_diem})
        Me.rowDetail.Name = "rowDetail"
        Me.rowDetail.Weight = 1.0R
        '
        'STT
        '
        Me.STT.Name = "STT"
        Me.STT.Weight = 0.35R
        '
        'Ma_ho_so
        '
        Me.Ma_ho_so.Name = "Ma_ho_so"
        Me.Ma_ho_so.Weight = 0.75R
        '
        'Ho_ten
        '
        Me.Ho_ten.Name = "Ho_ten"
        Me.Ho_ten.Weight = 1.5R
        Me.Ho_ten.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.Ho_ten.StylePriority.UsePadding = False
        Me.Ho_ten.StylePriority.UseTextAlignment = False
        Me.Ho_ten.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Ngay_sinh
        '
        Me.Ngay_sinh.Name = "Ngay_sinh"
        Me.Ngay_sinh.Weight = 0.75R
        '
        'Gioi_tinh
        '
        Me.Gioi_tinh.Name = "Gioi_tinh"
        Me.Gioi_tinh.Weight = 0.45R
        '
        'Dia_chi_tt
        '
        Me.Dia_chi_tt.Name = "Dia_chi_tt"
        Me.Dia_chi_tt.Weight = 1.9R
        Me.Dia_chi_tt.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.Dia_chi_tt.StylePriority.UsePadding = False
        Me.Dia_chi_tt.StylePriority.UseTextAlignment = False
        Me.Dia_chi_tt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Chuyen_nganh
        '
        Me.Chuyen_nganh.Name = "Chuyen_nganh"
        Me.Chuyen_nganh.Weight = 1.3R
        Me.Chuyen_nganh.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.Chuyen_nganh.StylePriority.UsePadding = False
        Me.Chuyen_nganh.StylePriority.UseTextAlignment = False
        Me.Chuyen_nganh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Ten_nganh2
        '
        Me.Ten_nganh2.Name = "Ten_nganh2"
        Me.Ten_nganh2.Weight = 1.3R
        Me.Ten_nganh2.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.Ten_nganh2.StylePriority.UsePadding = False
        Me.Ten_nganh2.StylePriority.UseTextAlignment = False
        Me.Ten_nganh2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Tong_diem
        '
        Me.Tong_diem.Name = "Tong_diem"
        Me.Tong_diem.Weight = 0.55R
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Tong_so, Me.Tieu_de_noi_ky})
        Me.ReportFooter.HeightF = 60.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Tong_so
        '
        Me.Tong_so.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Tong_so.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 5.0!)
        Me.Tong_so.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tong_so.SizeF = New System.Drawing.SizeF(559.0!, 23.0!)
        Me.Tong_so.StylePriority.UseFont = False
        Me.Tong_so.StylePriority.UseTextAlignment = False
        Me.Tong_so.Text = ""
        Me.Tong_so.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.Tong_so.Name = "Tong_so"
        '
        'Tieu_de_noi_ky
        '
        Me.Tieu_de_noi_ky.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Italic)
        Me.Tieu_de_noi_ky.LocationFloat = New DevExpress.Utils.PointFloat(559.0!, 30.0!)
        Me.Tieu_de_noi_ky.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_noi_ky.SizeF = New System.Drawing.SizeF(559.0!, 23.0!)
        Me.Tieu_de_noi_ky.StylePriority.UseFont = False
        Me.Tieu_de_noi_ky.StylePriority.UseTextAlignment = False
        Me.Tieu_de_noi_ky.Text = ""
        Me.Tieu_de_noi_ky.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.Tieu_de_noi_ky.Name = "Tieu_de_noi_ky"
        '
        'rptDanhSachDangKyXetDuyet_NV2
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.TopMargin, Me.ReportHeader, Me.Detail, Me.ReportFooter, Me.BottomMargin})
        Me.Margins = New System.Drawing.Printing.Margins(30, 21, 26, 31)
        Me.Landscape = True
        Me.PageHeight = 827
        Me.PageWidth = 1169
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Version = "10.1"
        CType(Me.tblHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents Tieu_de_ten_truong As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_bao_cao As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_phu As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents tblHeader As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents rowHeader As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents hdrSTT As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdrMa_ho_so As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdrHo_ten As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdrNgay_sinh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdrGioi_tinh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdrDia_chi_tt As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdrChuyen_nganh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdrTen_nganh2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdrTong_diem As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents tblDetail As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents rowDetail As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents STT As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ma_ho_so As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ho_ten As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ngay_sinh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Gioi_tinh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Dia_chi_tt As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Chuyen_nganh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ten_nganh2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_diem As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_so As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_noi_ky As DevExpress.XtraReports.UI.XRLabel
End Class
