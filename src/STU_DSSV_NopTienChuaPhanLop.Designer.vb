<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class STU_DSSV_NopTienChuaPhanLop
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
        Me.tblHeader = New DevExpress.XtraReports.UI.XRTable()
        Me.rowHeader = New DevExpress.XtraReports.UI.XRTableRow()
        Me.hdrcSTT = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdrcMa_sv = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdrcHo_ten = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdrcNgay_sinh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdrcGioi_tinh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdrcNganh_tuyen_sinh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.tblDetail = New DevExpress.XtraReports.UI.XRTable()
        Me.rowDetail = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cSTT = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cMa_sv = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cHo_ten = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cNgay_sinh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cGioi_tinh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cNganh_tuyen_sinh = New DevExpress.XtraReports.UI.XRTableCell()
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
        'hdrcMa_sv
        '
        Me.hdrcMa_sv.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.hdrcMa_sv.Text = "Mã SV"
        Me.hdrcMa_sv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.hdrcMa_sv.Name = "hdrcMa_sv"
        Me.hdrcMa_sv.StylePriority.UseFont = False
        Me.hdrcMa_sv.StylePriority.UseTextAlignment = False
        Me.hdrcMa_sv.Weight = 0.350649R
        '
        'hdrcHo_ten
        '
        Me.hdrcHo_ten.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.hdrcHo_ten.Text = "Họ và tên"
        Me.hdrcHo_ten.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.hdrcHo_ten.Name = "hdrcHo_ten"
        Me.hdrcHo_ten.StylePriority.UseFont = False
        Me.hdrcHo_ten.StylePriority.UseTextAlignment = False
        Me.hdrcHo_ten.Weight = 0.701299R
        '
        'hdrcNgay_sinh
        '
        Me.hdrcNgay_sinh.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.hdrcNgay_sinh.Text = "Ngày sinh"
        Me.hdrcNgay_sinh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.hdrcNgay_sinh.Name = "hdrcNgay_sinh"
        Me.hdrcNgay_sinh.StylePriority.UseFont = False
        Me.hdrcNgay_sinh.StylePriority.UseTextAlignment = False
        Me.hdrcNgay_sinh.Weight = 0.350649R
        '
        'hdrcGioi_tinh
        '
        Me.hdrcGioi_tinh.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.hdrcGioi_tinh.Text = "Giới tính"
        Me.hdrcGioi_tinh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.hdrcGioi_tinh.Name = "hdrcGioi_tinh"
        Me.hdrcGioi_tinh.StylePriority.UseFont = False
        Me.hdrcGioi_tinh.StylePriority.UseTextAlignment = False
        Me.hdrcGioi_tinh.Weight = 0.272727R
        '
        'hdrcNganh_tuyen_sinh
        '
        Me.hdrcNganh_tuyen_sinh.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.hdrcNganh_tuyen_sinh.Text = "Ngành tuyển sinh"
        Me.hdrcNganh_tuyen_sinh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.hdrcNganh_tuyen_sinh.Name = "hdrcNganh_tuyen_sinh"
        Me.hdrcNganh_tuyen_sinh.StylePriority.UseFont = False
        Me.hdrcNganh_tuyen_sinh.StylePriority.UseTextAlignment = False
        Me.hdrcNganh_tuyen_sinh.Weight = 1.168831R
        '
        'rowHeader
        '
        Me.rowHeader.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.hdrcSTT, Me.hdrcMa_sv, Me.hdrcHo_ten, Me.hdrcNgay_sinh, Me.hdrcGioi_tinh, Me.hdrcNganh_tuyen_sinh})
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
        'cMa_sv
        '
        Me.cMa_sv.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.cMa_sv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.cMa_sv.Name = "cMa_sv"
        Me.cMa_sv.StylePriority.UseFont = False
        Me.cMa_sv.StylePriority.UseTextAlignment = False
        Me.cMa_sv.Weight = 0.350649R
        '
        'cHo_ten
        '
        Me.cHo_ten.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.cHo_ten.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.cHo_ten.Name = "cHo_ten"
        Me.cHo_ten.StylePriority.UseFont = False
        Me.cHo_ten.StylePriority.UseTextAlignment = False
        Me.cHo_ten.Weight = 0.701299R
        '
        'cNgay_sinh
        '
        Me.cNgay_sinh.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.cNgay_sinh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.cNgay_sinh.Name = "cNgay_sinh"
        Me.cNgay_sinh.StylePriority.UseFont = False
        Me.cNgay_sinh.StylePriority.UseTextAlignment = False
        Me.cNgay_sinh.Weight = 0.350649R
        '
        'cGioi_tinh
        '
        Me.cGioi_tinh.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.cGioi_tinh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.cGioi_tinh.Name = "cGioi_tinh"
        Me.cGioi_tinh.StylePriority.UseFont = False
        Me.cGioi_tinh.StylePriority.UseTextAlignment = False
        Me.cGioi_tinh.Weight = 0.272727R
        '
        'cNganh_tuyen_sinh
        '
        Me.cNganh_tuyen_sinh.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.cNganh_tuyen_sinh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.cNganh_tuyen_sinh.Name = "cNganh_tuyen_sinh"
        Me.cNganh_tuyen_sinh.StylePriority.UseFont = False
        Me.cNganh_tuyen_sinh.StylePriority.UseTextAlignment = False
        Me.cNganh_tuyen_sinh.Weight = 1.168831R
        '
        'rowDetail
        '
        Me.rowDetail.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cSTT, Me.cMa_sv, Me.cHo_ten, Me.cNgay_sinh, Me.cGioi_tinh, Me.cNganh_tuyen_sinh})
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
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Tieu_de_ten_bo, Me.Tieu_de_ten_truong, Me.lblTieu_de, Me.lblTieu_de1})
        Me.ReportHeader.HeightF = 123.0!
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
        'STU_DSSV_NopTienChuaPhanLop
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
    Friend WithEvents tblHeader As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents rowHeader As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents hdrcSTT As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdrcMa_sv As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdrcHo_ten As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdrcNgay_sinh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdrcGioi_tinh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdrcNganh_tuyen_sinh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents tblDetail As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents rowDetail As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cSTT As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cMa_sv As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cHo_ten As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cNgay_sinh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cGioi_tinh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cNganh_tuyen_sinh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ngay_thang As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_chuc_danh As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_nguoi_ky As DevExpress.XtraReports.UI.XRLabel
End Class
