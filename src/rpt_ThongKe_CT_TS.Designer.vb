<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpt_ThongKe_CT_TS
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
        Me.hdrHo_ten_gv = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdrSo_ct_gv = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdrSo_dang_ky = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdrSo_trung_tuyen = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdrSo_nhap_hoc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdrCon_thieu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.tblDetail = New DevExpress.XtraReports.UI.XRTable()
        Me.rowDetail = New DevExpress.XtraReports.UI.XRTableRow()
        Me.STT = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ho_ten_gv = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_ct_gv = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_dang_ky = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_trung_tuyen = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_nhap_hoc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Con_thieu = New DevExpress.XtraReports.UI.XRTableCell()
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
        Me.Tieu_de_ten_truong.SizeF = New System.Drawing.SizeF(388.0!, 23.0!)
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
        Me.Tieu_de_bao_cao.SizeF = New System.Drawing.SizeF(776.0!, 25.0!)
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
        Me.Tieu_de_phu.SizeF = New System.Drawing.SizeF(776.0!, 23.0!)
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
        Me.tblHeader.SizeF = New System.Drawing.SizeF(776.0!, 40.0!)
        Me.tblHeader.StylePriority.UseBorders = False
        Me.tblHeader.StylePriority.UseFont = False
        Me.tblHeader.StylePriority.UseTextAlignment = False
        Me.tblHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'rowHeader
        '
        Me.rowHeader.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.hdrSTT, Me.hdrHo_ten_gv, Me.hdrSo_ct_gv, Me.hdrSo_dang_ky, Me.hdrSo_trung_tuyen, Me.hdrSo_nhap_hoc, Me.hdrCon_thieu})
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
        'hdrHo_ten_gv
        '
        Me.hdrHo_ten_gv.Multiline = True
        Me.hdrHo_ten_gv.Name = "hdrHo_ten_gv"
        Me.hdrHo_ten_gv.Text = "Giáo viên"
        Me.hdrHo_ten_gv.Weight = 1.8R
        '
        'hdrSo_ct_gv
        '
        Me.hdrSo_ct_gv.Multiline = True
        Me.hdrSo_ct_gv.Name = "hdrSo_ct_gv"
        Me.hdrSo_ct_gv.Text = "Chỉ tiêu"
        Me.hdrSo_ct_gv.Weight = 0.6R
        '
        'hdrSo_dang_ky
        '
        Me.hdrSo_dang_ky.Multiline = True
        Me.hdrSo_dang_ky.Name = "hdrSo_dang_ky"
        Me.hdrSo_dang_ky.Text = "Đăng ký"
        Me.hdrSo_dang_ky.Weight = 0.6R
        '
        'hdrSo_trung_tuyen
        '
        Me.hdrSo_trung_tuyen.Multiline = True
        Me.hdrSo_trung_tuyen.Name = "hdrSo_trung_tuyen"
        Me.hdrSo_trung_tuyen.Text = "Trúng tuyển"
        Me.hdrSo_trung_tuyen.Weight = 0.7R
        '
        'hdrSo_nhap_hoc
        '
        Me.hdrSo_nhap_hoc.Multiline = True
        Me.hdrSo_nhap_hoc.Name = "hdrSo_nhap_hoc"
        Me.hdrSo_nhap_hoc.Text = "Nhập học"
        Me.hdrSo_nhap_hoc.Weight = 0.6R
        '
        'hdrCon_thieu
        '
        Me.hdrCon_thieu.Multiline = True
        Me.hdrCon_thieu.Name = "hdrCon_thieu"
        Me.hdrCon_thieu.Text = "Còn thiếu"
        Me.hdrCon_thieu.Weight = 0.6R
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
        Me.tblDetail.SizeF = New System.Drawing.SizeF(776.0!, 25.0!)
        Me.tblDetail.StylePriority.UseBorders = False
        Me.tblDetail.StylePriority.UseFont = False
        Me.tblDetail.StylePriority.UseTextAlignment = False
        Me.tblDetail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'rowDetail
        '
        Me.rowDetail.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.STT, Me.Ho_ten_gv, Me.So_ct_gv, Me.So_dang_ky, Me.So_trung_tuyen, Me.So_nhap_hoc, Me.Con_thieu})
        Me.rowDetail.Name = "rowDetail"
        Me.rowDetail.Weight = 1.0R
        '
        'STT
        '
        Me.STT.Name = "STT"
        Me.STT.Weight = 0.35R
        '
        'Ho_ten_gv
        '
        Me.Ho_ten_gv.Name = "Ho_ten_gv"
        Me.Ho_ten_gv.Weight = 1.8R
        Me.Ho_ten_gv.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.Ho_ten_gv.StylePriority.UsePadding = False
        Me.Ho_ten_gv.StylePriority.UseTextAlignment = False
        Me.Ho_ten_gv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'So_ct_gv
        '
        Me.So_ct_gv.Name = "So_ct_gv"
        Me.So_ct_gv.Weight = 0.6R
        '
        'So_dang_ky
        '
        Me.So_dang_ky.Name = "So_dang_ky"
        Me.So_dang_ky.Weight = 0.6R
        '
        'So_trung_tuyen
        '
        Me.So_trung_tuyen.Name = "So_trung_tuyen"
        Me.So_trung_tuyen.Weight = 0.7R
        '
        'So_nhap_hoc
        '
        Me.So_nhap_hoc.Name = "So_nhap_hoc"
        Me.So_nhap_hoc.Weight = 0.6R
        '
        'Con_thieu
        '
        Me.Con_thieu.Name = "Con_thieu"
        Me.Con_thieu.Weight = 0.6R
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
        Me.Tong_so.SizeF = New System.Drawing.SizeF(388.0!, 23.0!)
        Me.Tong_so.StylePriority.UseFont = False
        Me.Tong_so.StylePriority.UseTextAlignment = False
        Me.Tong_so.Text = ""
        Me.Tong_so.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.Tong_so.Name = "Tong_so"
        '
        'Tieu_de_noi_ky
        '
        Me.Tieu_de_noi_ky.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Italic)
        Me.Tieu_de_noi_ky.LocationFloat = New DevExpress.Utils.PointFloat(388.0!, 30.0!)
        Me.Tieu_de_noi_ky.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_noi_ky.SizeF = New System.Drawing.SizeF(388.0!, 23.0!)
        Me.Tieu_de_noi_ky.StylePriority.UseFont = False
        Me.Tieu_de_noi_ky.StylePriority.UseTextAlignment = False
        Me.Tieu_de_noi_ky.Text = ""
        Me.Tieu_de_noi_ky.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.Tieu_de_noi_ky.Name = "Tieu_de_noi_ky"
        '
        'rpt_ThongKe_CT_TS
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.TopMargin, Me.ReportHeader, Me.Detail, Me.ReportFooter, Me.BottomMargin})
        Me.Margins = New System.Drawing.Printing.Margins(30, 21, 26, 31)
        Me.PageHeight = 1169
        Me.PageWidth = 827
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
    Friend WithEvents hdrHo_ten_gv As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdrSo_ct_gv As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdrSo_dang_ky As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdrSo_trung_tuyen As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdrSo_nhap_hoc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdrCon_thieu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents tblDetail As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents rowDetail As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents STT As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ho_ten_gv As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_ct_gv As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_dang_ky As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_trung_tuyen As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_nhap_hoc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Con_thieu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_so As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_noi_ky As DevExpress.XtraReports.UI.XRLabel
End Class
