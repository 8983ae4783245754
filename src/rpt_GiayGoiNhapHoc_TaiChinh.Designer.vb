<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpt_GiayGoiNhapHoc_TaiChinh
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.XrSubreport1 = New DevExpress.XtraReports.UI.XRSubreport()
        Me.Tieu_de_ten_bo = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ten_truong = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTieu_de = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblHo_ten = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNgay_sinh = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNghe = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMa_sv = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNgay_nhap_hoc = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblGiay_to = New DevExpress.XtraReports.UI.XRLabel()
        Me.ngay_thang = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_chuc_danh = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_nguoi_ky = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Tieu_de_ten_bo
        '
        Me.Tieu_de_ten_bo.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.Tieu_de_ten_bo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.Tieu_de_ten_bo.Name = "Tieu_de_ten_bo"
        Me.Tieu_de_ten_bo.SizeF = New System.Drawing.SizeF(360.0!, 23.0!)
        Me.Tieu_de_ten_bo.StylePriority.UseFont = False
        Me.Tieu_de_ten_bo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_ten_truong
        '
        Me.Tieu_de_ten_truong.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_ten_truong.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 23.0!)
        Me.Tieu_de_ten_truong.Name = "Tieu_de_ten_truong"
        Me.Tieu_de_ten_truong.SizeF = New System.Drawing.SizeF(360.0!, 23.0!)
        Me.Tieu_de_ten_truong.StylePriority.UseFont = False
        Me.Tieu_de_ten_truong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblTieu_de
        '
        Me.lblTieu_de.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold)
        Me.lblTieu_de.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 60.0!)
        Me.lblTieu_de.Name = "lblTieu_de"
        Me.lblTieu_de.SizeF = New System.Drawing.SizeF(755.0!, 30.0!)
        Me.lblTieu_de.StylePriority.UseFont = False
        Me.lblTieu_de.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblHo_ten
        '
        Me.lblHo_ten.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.lblHo_ten.LocationFloat = New DevExpress.Utils.PointFloat(20.0!, 100.0!)
        Me.lblHo_ten.Name = "lblHo_ten"
        Me.lblHo_ten.SizeF = New System.Drawing.SizeF(735.0!, 23.0!)
        Me.lblHo_ten.StylePriority.UseFont = False
        Me.lblHo_ten.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblNgay_sinh
        '
        Me.lblNgay_sinh.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.lblNgay_sinh.LocationFloat = New DevExpress.Utils.PointFloat(20.0!, 123.0!)
        Me.lblNgay_sinh.Name = "lblNgay_sinh"
        Me.lblNgay_sinh.SizeF = New System.Drawing.SizeF(735.0!, 23.0!)
        Me.lblNgay_sinh.StylePriority.UseFont = False
        Me.lblNgay_sinh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblNghe
        '
        Me.lblNghe.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.lblNghe.LocationFloat = New DevExpress.Utils.PointFloat(20.0!, 146.0!)
        Me.lblNghe.Name = "lblNghe"
        Me.lblNghe.SizeF = New System.Drawing.SizeF(735.0!, 23.0!)
        Me.lblNghe.StylePriority.UseFont = False
        Me.lblNghe.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblMa_sv
        '
        Me.lblMa_sv.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.lblMa_sv.LocationFloat = New DevExpress.Utils.PointFloat(20.0!, 169.0!)
        Me.lblMa_sv.Name = "lblMa_sv"
        Me.lblMa_sv.SizeF = New System.Drawing.SizeF(735.0!, 23.0!)
        Me.lblMa_sv.StylePriority.UseFont = False
        Me.lblMa_sv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblNgay_nhap_hoc
        '
        Me.lblNgay_nhap_hoc.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.lblNgay_nhap_hoc.LocationFloat = New DevExpress.Utils.PointFloat(20.0!, 192.0!)
        Me.lblNgay_nhap_hoc.Name = "lblNgay_nhap_hoc"
        Me.lblNgay_nhap_hoc.SizeF = New System.Drawing.SizeF(735.0!, 23.0!)
        Me.lblNgay_nhap_hoc.StylePriority.UseFont = False
        Me.lblNgay_nhap_hoc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblGiay_to
        '
        Me.lblGiay_to.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblGiay_to.LocationFloat = New DevExpress.Utils.PointFloat(20.0!, 10.0!)
        Me.lblGiay_to.Name = "lblGiay_to"
        Me.lblGiay_to.SizeF = New System.Drawing.SizeF(735.0!, 23.0!)
        Me.lblGiay_to.StylePriority.UseFont = False
        Me.lblGiay_to.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'ngay_thang
        '
        Me.ngay_thang.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.ngay_thang.LocationFloat = New DevExpress.Utils.PointFloat(395.0!, 40.0!)
        Me.ngay_thang.Name = "ngay_thang"
        Me.ngay_thang.SizeF = New System.Drawing.SizeF(360.0!, 23.0!)
        Me.ngay_thang.StylePriority.UseFont = False
        Me.ngay_thang.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_chuc_danh
        '
        Me.Tieu_de_chuc_danh.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_chuc_danh.LocationFloat = New DevExpress.Utils.PointFloat(395.0!, 63.0!)
        Me.Tieu_de_chuc_danh.Name = "Tieu_de_chuc_danh"
        Me.Tieu_de_chuc_danh.SizeF = New System.Drawing.SizeF(360.0!, 23.0!)
        Me.Tieu_de_chuc_danh.StylePriority.UseFont = False
        Me.Tieu_de_chuc_danh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_nguoi_ky
        '
        Me.Tieu_de_nguoi_ky.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_nguoi_ky.LocationFloat = New DevExpress.Utils.PointFloat(395.0!, 140.0!)
        Me.Tieu_de_nguoi_ky.Name = "Tieu_de_nguoi_ky"
        Me.Tieu_de_nguoi_ky.SizeF = New System.Drawing.SizeF(360.0!, 23.0!)
        Me.Tieu_de_nguoi_ky.StylePriority.UseFont = False
        Me.Tieu_de_nguoi_ky.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblGiay_to
        '
        Me.lblGiay_to.Text = "Giấy tờ cần nộp khi nhập học:"
        '
        'XrSubreport1
        '
        Me.XrSubreport1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrSubreport1.Name = "XrSubreport1"
        Me.XrSubreport1.SizeF = New System.Drawing.SizeF(755.0!, 25.0!)
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrSubreport1})
        Me.Detail.HeightF = 30.0!
        Me.Detail.Name = "Detail"
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 40.0!
        Me.TopMargin.Name = "TopMargin"
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 40.0!
        Me.BottomMargin.Name = "BottomMargin"
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Tieu_de_ten_bo, Me.Tieu_de_ten_truong, Me.lblTieu_de, Me.lblHo_ten, Me.lblNgay_sinh, Me.lblNghe, Me.lblMa_sv, Me.lblNgay_nhap_hoc})
        Me.ReportHeader.HeightF = 225.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblGiay_to, Me.ngay_thang, Me.Tieu_de_chuc_danh, Me.Tieu_de_nguoi_ky})
        Me.ReportFooter.HeightF = 170.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'rpt_GiayGoiNhapHoc_TaiChinh
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.ReportFooter})
        Me.Margins = New System.Drawing.Printing.Margins(36, 36, 40, 40)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrSubreport1 As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents Tieu_de_ten_bo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ten_truong As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTieu_de As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblHo_ten As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNgay_sinh As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNghe As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMa_sv As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNgay_nhap_hoc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblGiay_to As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ngay_thang As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_chuc_danh As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_nguoi_ky As DevExpress.XtraReports.UI.XRLabel
End Class
