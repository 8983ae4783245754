<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpt_GiayToTra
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
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.Tieu_de_ten_bo = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ten_truong = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTieu_de = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTieu_de1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTieu_de2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.tblHeader = New DevExpress.XtraReports.UI.XRTable()
        Me.rowHeader = New DevExpress.XtraReports.UI.XRTableRow()
        Me.hdrcSTT = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdrcTen_giay_to = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdrcDa_tra1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdrcNgay_tra = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdrcGhi_chu_tra = New DevExpress.XtraReports.UI.XRTableCell()
        Me.tblDetail = New DevExpress.XtraReports.UI.XRTable()
        Me.rowDetail = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cSTT = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cTen_giay_to = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cDa_tra1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cNgay_tra = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cGhi_chu_tra = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ngay_thang = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_chuc_danh = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_nguoi_ky = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.tblHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Tieu_de_ten_bo
        '
        Me.Tieu_de_ten_bo.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.Tieu_de_ten_bo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.Tieu_de_ten_bo.Name = "Tieu_de_ten_bo"
        Me.Tieu_de_ten_bo.SizeF = New System.Drawing.SizeF(360.0!, 23.0!)
        Me.Tieu_de_ten_bo.StylePriority.UseFont = False
        Me.Tieu_de_ten_bo.Text = ""
        Me.Tieu_de_ten_bo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_ten_truong
        '
        Me.Tieu_de_ten_truong.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_ten_truong.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 23.0!)
        Me.Tieu_de_ten_truong.Name = "Tieu_de_ten_truong"
        Me.Tieu_de_ten_truong.SizeF = New System.Drawing.SizeF(360.0!, 23.0!)
        Me.Tieu_de_ten_truong.StylePriority.UseFont = False
        Me.Tieu_de_ten_truong.Text = ""
        Me.Tieu_de_ten_truong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblTieu_de
        '
        Me.lblTieu_de.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold)
        Me.lblTieu_de.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 60.0!)
        Me.lblTieu_de.Name = "lblTieu_de"
        Me.lblTieu_de.SizeF = New System.Drawing.SizeF(770.0!, 30.0!)
        Me.lblTieu_de.StylePriority.UseFont = False
        Me.lblTieu_de.Text = ""
        Me.lblTieu_de.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblTieu_de1
        '
        Me.lblTieu_de1.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.lblTieu_de1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 90.0!)
        Me.lblTieu_de1.Name = "lblTieu_de1"
        Me.lblTieu_de1.SizeF = New System.Drawing.SizeF(770.0!, 23.0!)
        Me.lblTieu_de1.StylePriority.UseFont = False
        Me.lblTieu_de1.Text = ""
        Me.lblTieu_de1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblTieu_de2
        '
        Me.lblTieu_de2.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.lblTieu_de2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 113.0!)
        Me.lblTieu_de2.Name = "lblTieu_de2"
        Me.lblTieu_de2.SizeF = New System.Drawing.SizeF(770.0!, 23.0!)
        Me.lblTieu_de2.StylePriority.UseFont = False
        Me.lblTieu_de2.Text = ""
        Me.lblTieu_de2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'hdrcSTT
        '
        Me.hdrcSTT.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.hdrcSTT.Text = "STT"
        Me.hdrcSTT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.hdrcSTT.Name = "hdrcSTT"
        Me.hdrcSTT.StylePriority.UseFont = False
        Me.hdrcSTT.StylePriority.UseTextAlignment = False
        Me.hdrcSTT.Weight = 0.155844R
        '
        'hdrcTen_giay_to
        '
        Me.hdrcTen_giay_to.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.hdrcTen_giay_to.Text = "Tên giấy tờ"
        Me.hdrcTen_giay_to.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.hdrcTen_giay_to.Name = "hdrcTen_giay_to"
        Me.hdrcTen_giay_to.StylePriority.UseFont = False
        Me.hdrcTen_giay_to.StylePriority.UseTextAlignment = False
        Me.hdrcTen_giay_to.Weight = 1.246753R
        '
        'hdrcDa_tra1
        '
        Me.hdrcDa_tra1.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.hdrcDa_tra1.Text = "Đã trả"
        Me.hdrcDa_tra1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.hdrcDa_tra1.Name = "hdrcDa_tra1"
        Me.hdrcDa_tra1.StylePriority.UseFont = False
        Me.hdrcDa_tra1.StylePriority.UseTextAlignment = False
        Me.hdrcDa_tra1.Weight = 0.272727R
        '
        'hdrcNgay_tra
        '
        Me.hdrcNgay_tra.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.hdrcNgay_tra.Text = "Ngày trả"
        Me.hdrcNgay_tra.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.hdrcNgay_tra.Name = "hdrcNgay_tra"
        Me.hdrcNgay_tra.StylePriority.UseFont = False
        Me.hdrcNgay_tra.StylePriority.UseTextAlignment = False
        Me.hdrcNgay_tra.Weight = 0.389610R
        '
        'hdrcGhi_chu_tra
        '
        Me.hdrcGhi_chu_tra.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.hdrcGhi_chu_tra.Text = "Ghi chú"
        Me.hdrcGhi_chu_tra.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.hdrcGhi_chu_tra.Name = "hdrcGhi_chu_tra"
        Me.hdrcGhi_chu_tra.StylePriority.UseFont = False
        Me.hdrcGhi_chu_tra.StylePriority.UseTextAlignment = False
        Me.hdrcGhi_chu_tra.Weight = 0.935065R
        '
        'rowHeader
        '
        Me.rowHeader.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.hdrcSTT, Me.hdrcTen_giay_to, Me.hdrcDa_tra1, Me.hdrcNgay_tra, Me.hdrcGhi_chu_tra})
        Me.rowHeader.Name = "rowHeader"
        Me.rowHeader.Weight = 1.0R
        '
        'tblHeader
        '
        Me.tblHeader.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) Or DevExpress.XtraPrinting.BorderSide.Right) Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.tblHeader.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.tblHeader.Name = "tblHeader"
        Me.tblHeader.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.rowHeader})
        Me.tblHeader.SizeF = New System.Drawing.SizeF(770.0!, 25.0!)
        Me.tblHeader.StylePriority.UseBorders = False
        '
        'cSTT
        '
        Me.cSTT.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.cSTT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.cSTT.Name = "cSTT"
        Me.cSTT.StylePriority.UseFont = False
        Me.cSTT.StylePriority.UseTextAlignment = False
        Me.cSTT.Weight = 0.155844R
        '
        'cTen_giay_to
        '
        Me.cTen_giay_to.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.cTen_giay_to.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.cTen_giay_to.Name = "cTen_giay_to"
        Me.cTen_giay_to.StylePriority.UseFont = False
        Me.cTen_giay_to.StylePriority.UseTextAlignment = False
        Me.cTen_giay_to.Weight = 1.246753R
        '
        'cDa_tra1
        '
        Me.cDa_tra1.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.cDa_tra1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.cDa_tra1.Name = "cDa_tra1"
        Me.cDa_tra1.StylePriority.UseFont = False
        Me.cDa_tra1.StylePriority.UseTextAlignment = False
        Me.cDa_tra1.Weight = 0.272727R
        '
        'cNgay_tra
        '
        Me.cNgay_tra.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.cNgay_tra.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.cNgay_tra.Name = "cNgay_tra"
        Me.cNgay_tra.StylePriority.UseFont = False
        Me.cNgay_tra.StylePriority.UseTextAlignment = False
        Me.cNgay_tra.Weight = 0.389610R
        '
        'cGhi_chu_tra
        '
        Me.cGhi_chu_tra.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.cGhi_chu_tra.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.cGhi_chu_tra.Name = "cGhi_chu_tra"
        Me.cGhi_chu_tra.StylePriority.UseFont = False
        Me.cGhi_chu_tra.StylePriority.UseTextAlignment = False
        Me.cGhi_chu_tra.Weight = 0.935065R
        '
        'rowDetail
        '
        Me.rowDetail.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cSTT, Me.cTen_giay_to, Me.cDa_tra1, Me.cNgay_tra, Me.cGhi_chu_tra})
        Me.rowDetail.Name = "rowDetail"
        Me.rowDetail.Weight = 1.0R
        '
        'tblDetail
        '
        Me.tblDetail.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) Or DevExpress.XtraPrinting.BorderSide.Right) Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.tblDetail.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.tblDetail.Name = "tblDetail"
        Me.tblDetail.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.rowDetail})
        Me.tblDetail.SizeF = New System.Drawing.SizeF(770.0!, 25.0!)
        Me.tblDetail.StylePriority.UseBorders = False
        '
        'ngay_thang
        '
        Me.ngay_thang.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.ngay_thang.LocationFloat = New DevExpress.Utils.PointFloat(410.0!, 10.0!)
        Me.ngay_thang.Name = "ngay_thang"
        Me.ngay_thang.SizeF = New System.Drawing.SizeF(360.0!, 23.0!)
        Me.ngay_thang.StylePriority.UseFont = False
        Me.ngay_thang.Text = ""
        Me.ngay_thang.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_chuc_danh
        '
        Me.Tieu_de_chuc_danh.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_chuc_danh.LocationFloat = New DevExpress.Utils.PointFloat(410.0!, 33.0!)
        Me.Tieu_de_chuc_danh.Name = "Tieu_de_chuc_danh"
        Me.Tieu_de_chuc_danh.SizeF = New System.Drawing.SizeF(360.0!, 23.0!)
        Me.Tieu_de_chuc_danh.StylePriority.UseFont = False
        Me.Tieu_de_chuc_danh.Text = ""
        Me.Tieu_de_chuc_danh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_nguoi_ky
        '
        Me.Tieu_de_nguoi_ky.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_nguoi_ky.LocationFloat = New DevExpress.Utils.PointFloat(410.0!, 110.0!)
        Me.Tieu_de_nguoi_ky.Name = "Tieu_de_nguoi_ky"
        Me.Tieu_de_nguoi_ky.SizeF = New System.Drawing.SizeF(360.0!, 23.0!)
        Me.Tieu_de_nguoi_ky.StylePriority.UseFont = False
        Me.Tieu_de_nguoi_ky.Text = ""
        Me.Tieu_de_nguoi_ky.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.tblDetail})
        Me.Detail.HeightF = 25.0!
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
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Tieu_de_ten_bo, Me.Tieu_de_ten_truong, Me.lblTieu_de, Me.lblTieu_de1, Me.lblTieu_de2})
        Me.ReportHeader.HeightF = 146.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.tblHeader})
        Me.PageHeader.HeightF = 25.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.ngay_thang, Me.Tieu_de_chuc_danh, Me.Tieu_de_nguoi_ky})
        Me.ReportFooter.HeightF = 140.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'rpt_GiayToTra
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.PageHeader, Me.ReportFooter})
        Me.Margins = New System.Drawing.Printing.Margins(30, 27, 40, 40)
        Me.PageHeight = 1169
        Me.PageWidth = 827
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
    Friend WithEvents lblTieu_de1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTieu_de2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents tblHeader As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents rowHeader As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents hdrcSTT As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdrcTen_giay_to As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdrcDa_tra1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdrcNgay_tra As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdrcGhi_chu_tra As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents tblDetail As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents rowDetail As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cSTT As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cTen_giay_to As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cDa_tra1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cNgay_tra As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cGhi_chu_tra As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ngay_thang As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_chuc_danh As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_nguoi_ky As DevExpress.XtraReports.UI.XRLabel
End Class
