<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class STU_ThongKe_SiSo_New
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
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
        Dim XrSummary16 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary17 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Nu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.Tieu_de_bao_cao = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.Tieu_de_ct = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.Tieu_de_ten_truong = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ten_bo = New DevExpress.XtraReports.UI.XRLabel()
        Me.nguoi_ky2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.STT = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ten_lop = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Si_so = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Nam = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Dang_vien = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Doan_vien = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Cham = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Kho_me = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Hoa = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Khac = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Phat = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Thien_chua = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tinh_lanh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Cao_dai = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Hoa_hao = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Khac_TG = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Nghe = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.XrChart1 = New DevExpress.XtraReports.UI.XRChart()
        Me.USERNAME = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TSi_so = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TNam = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TNu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_dang = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_doan = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TCham = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TKho_me = New DevExpress.XtraReports.UI.XRTableCell()
        Me.THoa = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TKhac = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_phat = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_thien_chua = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_tinh_lanh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_cao_dai = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_hoa_hao = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_khac = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell26 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ngay_thang = New DevExpress.XtraReports.UI.XRTable()
        Me.tableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.tableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tieu_de_chuc_danh4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_chuc_danh2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.FormattingRule1 = New DevExpress.XtraReports.UI.FormattingRule()
        Me.grpHeaderBelow = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.BelowCaption = New DevExpress.XtraReports.UI.XRTableCell()
        Me.grpBelow = New DevExpress.XtraReports.UI.XRTableCell()
        Me.grpHeaderTop = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrTable5 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.TopCaption = New DevExpress.XtraReports.UI.XRTableCell()
        Me.grpTop = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrtableCellTenLop = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell23 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell24 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell25 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell27 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell28 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell29 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell30 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell31 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell32 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell33 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell34 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.MvvmContext1 = New DevExpress.Utils.MVVM.MVVMContext(Me.components)
        Me.MvvmContext2 = New DevExpress.Utils.MVVM.MVVMContext(Me.components)
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrChart1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ngay_thang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MvvmContext1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MvvmContext2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Nu
        '
        Me.Nu.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Nu.Font = New System.Drawing.Font("Times New Roman", 9.0!)
        Me.Nu.Multiline = True
        Me.Nu.Name = "Nu"
        Me.Nu.StylePriority.UseBorders = False
        Me.Nu.StylePriority.UseFont = False
        Me.Nu.StylePriority.UseTextAlignment = False
        Me.Nu.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Nu.Weight = 0.21254985648930658R
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 63.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Tieu_de_bao_cao
        '
        Me.Tieu_de_bao_cao.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_bao_cao.LocationFloat = New DevExpress.Utils.PointFloat(2.999933!, 71.25006!)
        Me.Tieu_de_bao_cao.Name = "Tieu_de_bao_cao"
        Me.Tieu_de_bao_cao.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_bao_cao.SizeF = New System.Drawing.SizeF(1121.0!, 24.99998!)
        Me.Tieu_de_bao_cao.StylePriority.UseFont = False
        Me.Tieu_de_bao_cao.StylePriority.UseTextAlignment = False
        Me.Tieu_de_bao_cao.Text = "THỐNG KÊ SỐ LIỆU HỌC SINH SINH VIÊN"
        Me.Tieu_de_bao_cao.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Tieu_de_ct, Me.Tieu_de1, Me.Tieu_de_bao_cao, Me.XrLine2, Me.XrLine1, Me.Tieu_de_ten_truong, Me.XrLabel1, Me.XrLabel2, Me.Tieu_de_ten_bo})
        Me.ReportHeader.HeightF = 174.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Tieu_de_ct
        '
        Me.Tieu_de_ct.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.Tieu_de_ct.LocationFloat = New DevExpress.Utils.PointFloat(2.999933!, 96.25006!)
        Me.Tieu_de_ct.Name = "Tieu_de_ct"
        Me.Tieu_de_ct.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ct.SizeF = New System.Drawing.SizeF(1121.0!, 24.99998!)
        Me.Tieu_de_ct.StylePriority.UseFont = False
        Me.Tieu_de_ct.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ct.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Tieu_de1
        '
        Me.Tieu_de1.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.Tieu_de1.LocationFloat = New DevExpress.Utils.PointFloat(2.999933!, 121.25!)
        Me.Tieu_de1.Name = "Tieu_de1"
        Me.Tieu_de1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de1.SizeF = New System.Drawing.SizeF(1121.0!, 24.99998!)
        Me.Tieu_de1.StylePriority.UseFont = False
        Me.Tieu_de1.StylePriority.UseTextAlignment = False
        Me.Tieu_de1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLine2
        '
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(863.6624!, 45.12504!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(131.4766!, 2.0!)
        '
        'XrLine1
        '
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(152.3934!, 46.0!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(232.2917!, 2.0!)
        '
        'Tieu_de_ten_truong
        '
        Me.Tieu_de_ten_truong.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_ten_truong.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 23.00002!)
        Me.Tieu_de_ten_truong.Name = "Tieu_de_ten_truong"
        Me.Tieu_de_ten_truong.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ten_truong.SizeF = New System.Drawing.SizeF(534.4203!, 23.0!)
        Me.Tieu_de_ten_truong.StylePriority.UseFont = False
        Me.Tieu_de_ten_truong.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_truong.Text = "CAO ĐẲNG NGHỀ MẪU"
        Me.Tieu_de_ten_truong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel1
        '
        Me.XrLabel1.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(732.7083!, 0.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(395.2917!, 23.0!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "CỘNG HÒA XÃ HỘI CHỦ NGHĨA VIỆT NAM"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel2
        '
        Me.XrLabel2.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(732.7081!, 23.00002!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(395.2919!, 22.12501!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "Độc lập - Tự do - Hạnh phúc"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_ten_bo
        '
        Me.Tieu_de_ten_bo.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.Tieu_de_ten_bo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.Tieu_de_ten_bo.Name = "Tieu_de_ten_bo"
        Me.Tieu_de_ten_bo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ten_bo.SizeF = New System.Drawing.SizeF(534.4203!, 23.0!)
        Me.Tieu_de_ten_bo.StylePriority.UseFont = False
        Me.Tieu_de_ten_bo.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_bo.Text = "CƠ QUAN CHỦ QUẢN MẪU"
        Me.Tieu_de_ten_bo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'nguoi_ky2
        '
        Me.nguoi_ky2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.nguoi_ky2.LocationFloat = New DevExpress.Utils.PointFloat(821.9495!, 215.2918!)
        Me.nguoi_ky2.Name = "nguoi_ky2"
        Me.nguoi_ky2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.nguoi_ky2.SizeF = New System.Drawing.SizeF(245.7502!, 23.00002!)
        Me.nguoi_ky2.StylePriority.UseFont = False
        Me.nguoi_ky2.StylePriority.UseTextAlignment = False
        Me.nguoi_ky2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.Detail.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Detail.HeightF = 25.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.StylePriority.UseFont = False
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable1
        '
        Me.XrTable1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(1128.0!, 25.0!)
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UsePadding = False
        Me.XrTable1.StylePriority.UseTextAlignment = False
        Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.STT, Me.Ten_lop, Me.Si_so, Me.Nam, Me.Nu, Me.Dang_vien, Me.Doan_vien, Me.Cham, Me.Kho_me, Me.Hoa, Me.Khac, Me.Phat, Me.Thien_chua, Me.Tinh_lanh, Me.Cao_dai, Me.Hoa_hao, Me.Khac_TG, Me.Nghe})
        Me.XrTableRow1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.StylePriority.UseFont = False
        Me.XrTableRow1.StylePriority.UseTextAlignment = False
        Me.XrTableRow1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableRow1.Weight = 1.0R
        '
        'STT
        '
        Me.STT.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.STT.Font = New System.Drawing.Font("Times New Roman", 9.0!)
        Me.STT.Name = "STT"
        Me.STT.StylePriority.UseBorders = False
        Me.STT.StylePriority.UseFont = False
        Me.STT.StylePriority.UseTextAlignment = False
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.STT.Summary = XrSummary1
        Me.STT.Text = "1"
        Me.STT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.STT.Weight = 0.2056300734763834R
        '
        'Ten_lop
        '
        Me.Ten_lop.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Ten_lop.Font = New System.Drawing.Font("Times New Roman", 9.0!)
        Me.Ten_lop.Name = "Ten_lop"
        Me.Ten_lop.StylePriority.UseBorders = False
        Me.Ten_lop.StylePriority.UseFont = False
        Me.Ten_lop.StylePriority.UseTextAlignment = False
        Me.Ten_lop.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Ten_lop.Weight = 0.570676458998993R
        '
        'Si_so
        '
        Me.Si_so.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Si_so.Font = New System.Drawing.Font("Times New Roman", 9.0!)
        Me.Si_so.Name = "Si_so"
        Me.Si_so.StylePriority.UseBorders = False
        Me.Si_so.StylePriority.UseFont = False
        Me.Si_so.StylePriority.UseTextAlignment = False
        Me.Si_so.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Si_so.Weight = 0.2586767138852235R
        '
        'Nam
        '
        Me.Nam.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Nam.Font = New System.Drawing.Font("Times New Roman", 9.0!)
        Me.Nam.Name = "Nam"
        Me.Nam.StylePriority.UseBorders = False
        Me.Nam.StylePriority.UseFont = False
        Me.Nam.StylePriority.UseTextAlignment = False
        Me.Nam.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Nam.Weight = 0.18303154217959833R
        '
        'Dang_vien
        '
        Me.Dang_vien.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Dang_vien.Font = New System.Drawing.Font("Times New Roman", 9.0!)
        Me.Dang_vien.Name = "Dang_vien"
        Me.Dang_vien.StylePriority.UseBorders = False
        Me.Dang_vien.StylePriority.UseFont = False
        Me.Dang_vien.Weight = 0.20183859993409442R
        '
        'Doan_vien
        '
        Me.Doan_vien.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Doan_vien.Font = New System.Drawing.Font("Times New Roman", 9.0!)
        Me.Doan_vien.Name = "Doan_vien"
        Me.Doan_vien.StylePriority.UseBorders = False
        Me.Doan_vien.StylePriority.UseFont = False
        Me.Doan_vien.Weight = 0.20183859993409442R
        '
        'Cham
        '
        Me.Cham.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Cham.Font = New System.Drawing.Font("Times New Roman", 9.0!)
        Me.Cham.Name = "Cham"
        Me.Cham.StylePriority.UseBorders = False
        Me.Cham.StylePriority.UseFont = False
        Me.Cham.StylePriority.UseTextAlignment = False
        Me.Cham.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Cham.Weight = 0.2085711806215156R
        '
        'Kho_me
        '
        Me.Kho_me.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Kho_me.Font = New System.Drawing.Font("Times New Roman", 9.0!)
        Me.Kho_me.Name = "Kho_me"
        Me.Kho_me.StylePriority.UseBorders = False
        Me.Kho_me.StylePriority.UseFont = False
        Me.Kho_me.StylePriority.UseTextAlignment = False
        Me.Kho_me.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Kho_me.Weight = 0.19142705194812262R
        '
        'Hoa
        '
        Me.Hoa.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Hoa.Font = New System.Drawing.Font("Times New Roman", 9.0!)
        Me.Hoa.Name = "Hoa"
        Me.Hoa.StylePriority.UseBorders = False
        Me.Hoa.StylePriority.UseFont = False
        Me.Hoa.StylePriority.UseTextAlignment = False
        Me.Hoa.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Hoa.Weight = 0.24943507870782922R
        '
        'Khac
        '
        Me.Khac.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Khac.Font = New System.Drawing.Font("Times New Roman", 9.0!)
        Me.Khac.Name = "Khac"
        Me.Khac.StylePriority.UseBorders = False
        Me.Khac.StylePriority.UseFont = False
        Me.Khac.StylePriority.UseTextAlignment = False
        Me.Khac.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Khac.Weight = 0.2522510795193569R
        '
        'Phat
        '
        Me.Phat.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Phat.Font = New System.Drawing.Font("Times New Roman", 9.0!)
        Me.Phat.Name = "Phat"
        Me.Phat.StylePriority.UseBorders = False
        Me.Phat.StylePriority.UseFont = False
        Me.Phat.StylePriority.UseTextAlignment = False
        Me.Phat.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Phat.Weight = 0.1855904332902924R
        '
        'Thien_chua
        '
        Me.Thien_chua.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Thien_chua.Font = New System.Drawing.Font("Times New Roman", 9.0!)
        Me.Thien_chua.Name = "Thien_chua"
        Me.Thien_chua.StylePriority.UseBorders = False
        Me.Thien_chua.StylePriority.UseFont = False
        Me.Thien_chua.StylePriority.UseTextAlignment = False
        Me.Thien_chua.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Thien_chua.Weight = 0.1975361634107975R
        '
        'Tinh_lanh
        '
        Me.Tinh_lanh.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Tinh_lanh.Font = New System.Drawing.Font("Times New Roman", 9.0!)
        Me.Tinh_lanh.Name = "Tinh_lanh"
        Me.Tinh_lanh.StylePriority.UseBorders = False
        Me.Tinh_lanh.StylePriority.UseFont = False
        Me.Tinh_lanh.StylePriority.UseTextAlignment = False
        Me.Tinh_lanh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Tinh_lanh.Weight = 0.2318197992174881R
        '
        'Cao_dai
        '
        Me.Cao_dai.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Cao_dai.Font = New System.Drawing.Font("Times New Roman", 9.0!)
        Me.Cao_dai.Name = "Cao_dai"
        Me.Cao_dai.StylePriority.UseBorders = False
        Me.Cao_dai.StylePriority.UseFont = False
        Me.Cao_dai.StylePriority.UseTextAlignment = False
        Me.Cao_dai.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Cao_dai.Weight = 0.19753568221732118R
        '
        'Hoa_hao
        '
        Me.Hoa_hao.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Hoa_hao.Font = New System.Drawing.Font("Times New Roman", 9.0!)
        Me.Hoa_hao.Name = "Hoa_hao"
        Me.Hoa_hao.StylePriority.UseBorders = False
        Me.Hoa_hao.StylePriority.UseFont = False
        Me.Hoa_hao.StylePriority.UseTextAlignment = False
        Me.Hoa_hao.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Hoa_hao.Weight = 0.22540790275282951R
        '
        'Khac_TG
        '
        Me.Khac_TG.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Khac_TG.Font = New System.Drawing.Font("Times New Roman", 9.0!)
        Me.Khac_TG.Name = "Khac_TG"
        Me.Khac_TG.StylePriority.UseBorders = False
        Me.Khac_TG.StylePriority.UseFont = False
        Me.Khac_TG.StylePriority.UseTextAlignment = False
        Me.Khac_TG.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Khac_TG.Weight = 0.1920023725881275R
        '
        'Nghe
        '
        Me.Nghe.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Nghe.Font = New System.Drawing.Font("Times New Roman", 9.0!)
        Me.Nghe.Name = "Nghe"
        Me.Nghe.StylePriority.UseBorders = False
        Me.Nghe.StylePriority.UseFont = False
        Me.Nghe.StylePriority.UseTextAlignment = False
        Me.Nghe.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Nghe.Weight = 0.3459437269106694R
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrChart1, Me.USERNAME, Me.XrLabel3, Me.XrTable4, Me.ngay_thang, Me.nguoi_ky2, Me.Tieu_de_chuc_danh4, Me.Tieu_de_chuc_danh2})
        Me.ReportFooter.HeightF = 308.3333!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrChart1
        '
        Me.XrChart1.BorderColor = System.Drawing.Color.Black
        Me.XrChart1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrChart1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 72.20834!)
        Me.XrChart1.Name = "XrChart1"
        Me.XrChart1.SeriesSerializable = New DevExpress.XtraCharts.Series(-1) {}
        Me.XrChart1.SizeF = New System.Drawing.SizeF(819.8504!, 200.0!)
        '
        'USERNAME
        '
        Me.USERNAME.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.USERNAME.LocationFloat = New DevExpress.Utils.PointFloat(72.89458!, 215.2918!)
        Me.USERNAME.Name = "USERNAME"
        Me.USERNAME.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.USERNAME.SizeF = New System.Drawing.SizeF(245.7502!, 23.00002!)
        Me.USERNAME.StylePriority.UseFont = False
        Me.USERNAME.StylePriority.UseTextAlignment = False
        Me.USERNAME.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel3
        '
        Me.XrLabel3.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(72.89458!, 95.20836!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(245.7502!, 23.00002!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "NGƯỜI THỐNG KÊ"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTable4
        '
        Me.XrTable4.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable4.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.XrTable4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow5})
        Me.XrTable4.SizeF = New System.Drawing.SizeF(1128.0!, 25.0!)
        Me.XrTable4.StylePriority.UseBorders = False
        Me.XrTable4.StylePriority.UseFont = False
        Me.XrTable4.StylePriority.UsePadding = False
        Me.XrTable4.StylePriority.UseTextAlignment = False
        Me.XrTable4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell5, Me.XrTableCell8, Me.TSi_so, Me.TNam, Me.TNu, Me.Tong_dang, Me.Tong_doan, Me.TCham, Me.TKho_me, Me.THoa, Me.TKhac, Me.Tong_phat, Me.Tong_thien_chua, Me.Tong_tinh_lanh, Me.Tong_cao_dai, Me.Tong_hoa_hao, Me.Tong_khac, Me.XrTableCell26})
        Me.XrTableRow5.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.StylePriority.UseFont = False
        Me.XrTableRow5.StylePriority.UseTextAlignment = False
        Me.XrTableRow5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableRow5.Weight = 1.0R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.StylePriority.UseFont = False
        Me.XrTableCell5.StylePriority.UseTextAlignment = False
        XrSummary2.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell5.Summary = XrSummary2
        Me.XrTableCell5.Text = "1"
        Me.XrTableCell5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell5.Weight = 0.2056300734763834R
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.StylePriority.UseFont = False
        Me.XrTableCell8.StylePriority.UseTextAlignment = False
        Me.XrTableCell8.Text = "TỔNG SỐ: "
        Me.XrTableCell8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell8.Weight = 0.570676458998993R
        '
        'TSi_so
        '
        Me.TSi_so.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.TSi_so.Name = "TSi_so"
        Me.TSi_so.StylePriority.UseFont = False
        Me.TSi_so.StylePriority.UseTextAlignment = False
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.TSi_so.Summary = XrSummary3
        Me.TSi_so.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TSi_so.Weight = 0.2586767138852235R
        '
        'TNam
        '
        Me.TNam.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.TNam.Name = "TNam"
        Me.TNam.StylePriority.UseFont = False
        Me.TNam.StylePriority.UseTextAlignment = False
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.TNam.Summary = XrSummary4
        Me.TNam.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TNam.Weight = 0.18303154217959833R
        '
        'TNu
        '
        Me.TNu.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.TNu.Multiline = True
        Me.TNu.Name = "TNu"
        Me.TNu.StylePriority.UseFont = False
        Me.TNu.StylePriority.UseTextAlignment = False
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.TNu.Summary = XrSummary5
        Me.TNu.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TNu.Weight = 0.21254985648930658R
        '
        'Tong_dang
        '
        Me.Tong_dang.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Tong_dang.Name = "Tong_dang"
        Me.Tong_dang.StylePriority.UseFont = False
        Me.Tong_dang.StylePriority.UseTextAlignment = False
        XrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.Tong_dang.Summary = XrSummary6
        Me.Tong_dang.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Tong_dang.Weight = 0.20183873116867884R
        '
        'Tong_doan
        '
        Me.Tong_doan.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Tong_doan.Name = "Tong_doan"
        Me.Tong_doan.StylePriority.UseFont = False
        Me.Tong_doan.StylePriority.UseTextAlignment = False
        XrSummary7.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.Tong_doan.Summary = XrSummary7
        Me.Tong_doan.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Tong_doan.Weight = 0.20183873116867884R
        '
        'TCham
        '
        Me.TCham.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.TCham.Name = "TCham"
        Me.TCham.StylePriority.UseFont = False
        Me.TCham.StylePriority.UseTextAlignment = False
        XrSummary8.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.TCham.Summary = XrSummary8
        Me.TCham.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TCham.Weight = 0.20857118062151558R
        '
        'TKho_me
        '
        Me.TKho_me.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.TKho_me.Name = "TKho_me"
        Me.TKho_me.StylePriority.UseFont = False
        Me.TKho_me.StylePriority.UseTextAlignment = False
        XrSummary9.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.TKho_me.Summary = XrSummary9
        Me.TKho_me.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TKho_me.Weight = 0.19142728525405053R
        '
        'THoa
        '
        Me.THoa.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.THoa.Name = "THoa"
        Me.THoa.StylePriority.UseFont = False
        Me.THoa.StylePriority.UseTextAlignment = False
        XrSummary10.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.THoa.Summary = XrSummary10
        Me.THoa.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.THoa.Weight = 0.24943458293273246R
        '
        'TKhac
        '
        Me.TKhac.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.TKhac.Name = "TKhac"
        Me.TKhac.StylePriority.UseFont = False
        Me.TKhac.StylePriority.UseTextAlignment = False
        XrSummary11.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.TKhac.Summary = XrSummary11
        Me.TKhac.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TKhac.Weight = 0.2522510795193569R
        '
        'Tong_phat
        '
        Me.Tong_phat.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Tong_phat.Name = "Tong_phat"
        Me.Tong_phat.StylePriority.UseFont = False
        Me.Tong_phat.StylePriority.UseTextAlignment = False
        XrSummary12.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.Tong_phat.Summary = XrSummary12
        Me.Tong_phat.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Tong_phat.Weight = 0.18559043465781977R
        '
        'Tong_thien_chua
        '
        Me.Tong_thien_chua.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Tong_thien_chua.Name = "Tong_thien_chua"
        Me.Tong_thien_chua.StylePriority.UseFont = False
        Me.Tong_thien_chua.StylePriority.UseTextAlignment = False
        XrSummary13.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.Tong_thien_chua.Summary = XrSummary13
        Me.Tong_thien_chua.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Tong_thien_chua.Weight = 0.19753615589206602R
        '
        'Tong_tinh_lanh
        '
        Me.Tong_tinh_lanh.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Tong_tinh_lanh.Name = "Tong_tinh_lanh"
        Me.Tong_tinh_lanh.StylePriority.UseFont = False
        Me.Tong_tinh_lanh.StylePriority.UseTextAlignment = False
        XrSummary14.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.Tong_tinh_lanh.Summary = XrSummary14
        Me.Tong_tinh_lanh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Tong_tinh_lanh.Weight = 0.23181982040615512R
        '
        'Tong_cao_dai
        '
        Me.Tong_cao_dai.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Tong_cao_dai.Name = "Tong_cao_dai"
        Me.Tong_cao_dai.StylePriority.UseFont = False
        Me.Tong_cao_dai.StylePriority.UseTextAlignment = False
        XrSummary15.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.Tong_cao_dai.Summary = XrSummary15
        Me.Tong_cao_dai.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Tong_cao_dai.Weight = 0.19753572197489572R
        '
        'Tong_hoa_hao
        '
        Me.Tong_hoa_hao.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Tong_hoa_hao.Name = "Tong_hoa_hao"
        Me.Tong_hoa_hao.StylePriority.UseFont = False
        Me.Tong_hoa_hao.StylePriority.UseTextAlignment = False
        XrSummary16.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.Tong_hoa_hao.Summary = XrSummary16
        Me.Tong_hoa_hao.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Tong_hoa_hao.Weight = 0.22540758548862322R
        '
        'Tong_khac
        '
        Me.Tong_khac.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Tong_khac.Name = "Tong_khac"
        Me.Tong_khac.StylePriority.UseFont = False
        Me.Tong_khac.StylePriority.UseTextAlignment = False
        XrSummary17.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.Tong_khac.Summary = XrSummary17
        Me.Tong_khac.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Tong_khac.Weight = 0.19200283919998332R
        '
        'XrTableCell26
        '
        Me.XrTableCell26.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.XrTableCell26.Name = "XrTableCell26"
        Me.XrTableCell26.StylePriority.UseFont = False
        Me.XrTableCell26.StylePriority.UseTextAlignment = False
        Me.XrTableCell26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell26.Weight = 0.34594352276798246R
        '
        'ngay_thang
        '
        Me.ngay_thang.LocationFloat = New DevExpress.Utils.PointFloat(795.9166!, 47.20834!)
        Me.ngay_thang.Name = "ngay_thang"
        Me.ngay_thang.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.tableRow2})
        Me.ngay_thang.SizeF = New System.Drawing.SizeF(323.8334!, 25.0!)
        '
        'tableRow2
        '
        Me.tableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.tableCell2})
        Me.tableRow2.Name = "tableRow2"
        Me.tableRow2.Weight = 1.0R
        '
        'tableCell2
        '
        Me.tableCell2.Font = New System.Drawing.Font("Times New Roman", 10.5!, System.Drawing.FontStyle.Italic)
        Me.tableCell2.Name = "tableCell2"
        Me.tableCell2.StylePriority.UseFont = False
        Me.tableCell2.StylePriority.UseTextAlignment = False
        Me.tableCell2.Text = "Địa danh mẫu,"
        Me.tableCell2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.tableCell2.Weight = 3.0R
        '
        'Tieu_de_chuc_danh4
        '
        Me.Tieu_de_chuc_danh4.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_chuc_danh4.LocationFloat = New DevExpress.Utils.PointFloat(832.2917!, 95.20836!)
        Me.Tieu_de_chuc_danh4.Name = "Tieu_de_chuc_danh4"
        Me.Tieu_de_chuc_danh4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_chuc_danh4.SizeF = New System.Drawing.SizeF(245.7502!, 23.00002!)
        Me.Tieu_de_chuc_danh4.StylePriority.UseFont = False
        Me.Tieu_de_chuc_danh4.StylePriority.UseTextAlignment = False
        Me.Tieu_de_chuc_danh4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_chuc_danh2
        '
        Me.Tieu_de_chuc_danh2.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_chuc_danh2.LocationFloat = New DevExpress.Utils.PointFloat(832.2917!, 72.20834!)
        Me.Tieu_de_chuc_danh2.Name = "Tieu_de_chuc_danh2"
        Me.Tieu_de_chuc_danh2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_chuc_danh2.SizeF = New System.Drawing.SizeF(245.7502!, 23.00002!)
        Me.Tieu_de_chuc_danh2.StylePriority.UseFont = False
        Me.Tieu_de_chuc_danh2.StylePriority.UseTextAlignment = False
        Me.Tieu_de_chuc_danh2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 44.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'FormattingRule1
        '
        Me.FormattingRule1.Name = "FormattingRule1"
        '
        'grpHeaderBelow
        '
        Me.grpHeaderBelow.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3})
        Me.grpHeaderBelow.HeightF = 25.0!
        Me.grpHeaderBelow.Name = "grpHeaderBelow"
        '
        'XrTable3
        '
        Me.XrTable3.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable3.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.XrTable3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4})
        Me.XrTable3.SizeF = New System.Drawing.SizeF(1128.0!, 25.0!)
        Me.XrTable3.StylePriority.UseBorders = False
        Me.XrTable3.StylePriority.UseFont = False
        Me.XrTable3.StylePriority.UsePadding = False
        Me.XrTable3.StylePriority.UseTextAlignment = False
        Me.XrTable3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.BelowCaption, Me.grpBelow})
        Me.XrTableRow4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.StylePriority.UseFont = False
        Me.XrTableRow4.StylePriority.UseTextAlignment = False
        Me.XrTableRow4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableRow4.Weight = 1.0R
        '
        'BelowCaption
        '
        Me.BelowCaption.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.BelowCaption.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.BelowCaption.Name = "BelowCaption"
        Me.BelowCaption.StylePriority.UseBorders = False
        Me.BelowCaption.StylePriority.UseFont = False
        Me.BelowCaption.StylePriority.UseTextAlignment = False
        Me.BelowCaption.Text = "TRÌNH ĐỘ: "
        Me.BelowCaption.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.BelowCaption.Weight = 1.1680584932620817R
        '
        'grpBelow
        '
        Me.grpBelow.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.grpBelow.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.grpBelow.Name = "grpBelow"
        Me.grpBelow.StylePriority.UseBorders = False
        Me.grpBelow.StylePriority.UseFont = False
        Me.grpBelow.StylePriority.UseTextAlignment = False
        Me.grpBelow.Text = "TRÌNH ĐỘ : CAO ĐẲNG NGHỀ"
        Me.grpBelow.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.grpBelow.Weight = 3.143703822819962R
        '
        'grpHeaderTop
        '
        Me.grpHeaderTop.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable5})
        Me.grpHeaderTop.HeightF = 123.0!
        Me.grpHeaderTop.Level = 1
        Me.grpHeaderTop.Name = "grpHeaderTop"
        '
        'XrTable5
        '
        Me.XrTable5.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable5.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable5.Name = "XrTable5"
        Me.XrTable5.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow8, Me.XrTableRow6, Me.XrTableRow7})
        Me.XrTable5.SizeF = New System.Drawing.SizeF(1128.0!, 123.0!)
        Me.XrTable5.StylePriority.UseBorders = False
        Me.XrTable5.StylePriority.UseFont = False
        Me.XrTable5.StylePriority.UseTextAlignment = False
        Me.XrTable5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow8
        '
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.TopCaption, Me.grpTop})
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTableRow8.Weight = 1.0R
        '
        'TopCaption
        '
        Me.TopCaption.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.TopCaption.Name = "TopCaption"
        Me.TopCaption.StylePriority.UseBorders = False
        Me.TopCaption.StylePriority.UseTextAlignment = False
        Me.TopCaption.Text = "KHÓA: "
        Me.TopCaption.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.TopCaption.Weight = 0.5747769984906679R
        '
        'grpTop
        '
        Me.grpTop.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.grpTop.Name = "grpTop"
        Me.grpTop.StylePriority.UseBorders = False
        Me.grpTop.StylePriority.UseTextAlignment = False
        Me.grpTop.Text = "grpTop"
        Me.grpTop.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.grpTop.Weight = 3.7369851606430062R
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell15, Me.xrtableCellTenLop, Me.XrTableCell20, Me.XrTableCell21, Me.XrTableCell4, Me.XrTableCell22, Me.XrTableCell2, Me.XrTableCell23})
        Me.XrTableRow6.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.StylePriority.UseFont = False
        Me.XrTableRow6.StylePriority.UseTextAlignment = False
        Me.XrTableRow6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableRow6.Weight = 1.0R
        '
        'XrTableCell15
        '
        Me.XrTableCell15.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell15.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.StylePriority.UseBorders = False
        Me.XrTableCell15.StylePriority.UseFont = False
        Me.XrTableCell15.StylePriority.UseTextAlignment = False
        Me.XrTableCell15.Text = "STT"
        Me.XrTableCell15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        Me.XrTableCell15.Weight = 0.20563005252343394R
        '
        'xrtableCellTenLop
        '
        Me.xrtableCellTenLop.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.xrtableCellTenLop.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.xrtableCellTenLop.Name = "xrtableCellTenLop"
        Me.xrtableCellTenLop.StylePriority.UseBorders = False
        Me.xrtableCellTenLop.StylePriority.UseFont = False
        Me.xrtableCellTenLop.StylePriority.UseTextAlignment = False
        Me.xrtableCellTenLop.Text = "TÊN LỚP"
        Me.xrtableCellTenLop.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        Me.xrtableCellTenLop.Weight = 0.5706764415838759R
        '
        'XrTableCell20
        '
        Me.XrTableCell20.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell20.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.StylePriority.UseBorders = False
        Me.XrTableCell20.StylePriority.UseFont = False
        Me.XrTableCell20.StylePriority.UseTextAlignment = False
        Me.XrTableCell20.Text = "SĨ SỐ"
        Me.XrTableCell20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        Me.XrTableCell20.Weight = 0.2586766057829687R
        '
        'XrTableCell21
        '
        Me.XrTableCell21.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.StylePriority.UseFont = False
        Me.XrTableCell21.StylePriority.UseTextAlignment = False
        Me.XrTableCell21.Text = "GIỚI TÍNH"
        Me.XrTableCell21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell21.Weight = 0.3955813876546527R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.StylePriority.UseFont = False
        Me.XrTableCell4.StylePriority.UseTextAlignment = False
        Me.XrTableCell4.Text = "CHÍNH TRỊ"
        Me.XrTableCell4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell4.Weight = 0.4036775787681293R
        '
        'XrTableCell22
        '
        Me.XrTableCell22.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.StylePriority.UseFont = False
        Me.XrTableCell22.StylePriority.UseTextAlignment = False
        Me.XrTableCell22.Text = "DÂN TỘC"
        Me.XrTableCell22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell22.Weight = 0.9016841119826223R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.StylePriority.UseFont = False
        Me.XrTableCell2.StylePriority.UseTextAlignment = False
        Me.XrTableCell2.Text = "TÔN GIÁO"
        Me.XrTableCell2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell2.Weight = 1.2298922575392774R
        '
        'XrTableCell23
        '
        Me.XrTableCell23.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell23.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell23.Name = "XrTableCell23"
        Me.XrTableCell23.StylePriority.UseBorders = False
        Me.XrTableCell23.StylePriority.UseFont = False
        Me.XrTableCell23.StylePriority.UseTextAlignment = False
        Me.XrTableCell23.Text = "GHI CHÚ"
        Me.XrTableCell23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        Me.XrTableCell23.Weight = 0.34594372329871537R
        '
        'XrTableRow7
        '
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell24, Me.XrTableCell25, Me.XrTableCell27, Me.XrTableCell28, Me.XrTableCell29, Me.XrTableCell7, Me.XrTableCell6, Me.XrTableCell30, Me.XrTableCell31, Me.XrTableCell32, Me.XrTableCell33, Me.XrTableCell11, Me.XrTableCell10, Me.XrTableCell9, Me.XrTableCell13, Me.XrTableCell12, Me.XrTableCell3, Me.XrTableCell34})
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Weight = 1.0R
        '
        'XrTableCell24
        '
        Me.XrTableCell24.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell24.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell24.Name = "XrTableCell24"
        Me.XrTableCell24.StylePriority.UseBorders = False
        Me.XrTableCell24.StylePriority.UseFont = False
        Me.XrTableCell24.Weight = 0.20563005252343394R
        '
        'XrTableCell25
        '
        Me.XrTableCell25.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell25.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell25.Name = "XrTableCell25"
        Me.XrTableCell25.StylePriority.UseBorders = False
        Me.XrTableCell25.StylePriority.UseFont = False
        Me.XrTableCell25.Weight = 0.570676441583876R
        '
        'XrTableCell27
        '
        Me.XrTableCell27.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell27.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell27.Name = "XrTableCell27"
        Me.XrTableCell27.StylePriority.UseBorders = False
        Me.XrTableCell27.StylePriority.UseFont = False
        Me.XrTableCell27.StylePriority.UseTextAlignment = False
        Me.XrTableCell27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrTableCell27.Weight = 0.2586766057829687R
        '
        'XrTableCell28
        '
        Me.XrTableCell28.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell28.Name = "XrTableCell28"
        Me.XrTableCell28.StylePriority.UseFont = False
        Me.XrTableCell28.Text = "NAM"
        Me.XrTableCell28.Weight = 0.1830315299188951R
        '
        'XrTableCell29
        '
        Me.XrTableCell29.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell29.Name = "XrTableCell29"
        Me.XrTableCell29.StylePriority.UseFont = False
        Me.XrTableCell29.Text = "NỮ"
        Me.XrTableCell29.Weight = 0.21254997438871553R
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.StylePriority.UseFont = False
        Me.XrTableCell7.Text = "ĐẢNG VIÊN"
        Me.XrTableCell7.Weight = 0.201838607784517R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.StylePriority.UseFont = False
        Me.XrTableCell6.Text = "ĐOÀN VIÊN"
        Me.XrTableCell6.Weight = 0.201838607784517R
        '
        'XrTableCell30
        '
        Me.XrTableCell30.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell30.Name = "XrTableCell30"
        Me.XrTableCell30.StylePriority.UseFont = False
        Me.XrTableCell30.Text = "CHĂM"
        Me.XrTableCell30.Weight = 0.20857140756690942R
        '
        'XrTableCell31
        '
        Me.XrTableCell31.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell31.Name = "XrTableCell31"
        Me.XrTableCell31.StylePriority.UseFont = False
        Me.XrTableCell31.Text = "KHƠ ME"
        Me.XrTableCell31.Weight = 0.1914270555731729R
        '
        'XrTableCell32
        '
        Me.XrTableCell32.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell32.Name = "XrTableCell32"
        Me.XrTableCell32.StylePriority.UseFont = False
        Me.XrTableCell32.Text = "HOA"
        Me.XrTableCell32.Weight = 0.24943484471118554R
        '
        'XrTableCell33
        '
        Me.XrTableCell33.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell33.Name = "XrTableCell33"
        Me.XrTableCell33.StylePriority.UseFont = False
        Me.XrTableCell33.Text = "KINH"
        Me.XrTableCell33.Weight = 0.2522512766275601R
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.StylePriority.UseFont = False
        Me.XrTableCell11.Text = "PHẬT"
        Me.XrTableCell11.Weight = 0.1855904314206068R
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.StylePriority.UseFont = False
        Me.XrTableCell10.Text = "THIÊN CHÚA"
        Me.XrTableCell10.Weight = 0.19753597154522715R
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.StylePriority.UseFont = False
        Me.XrTableCell9.Text = "TINH LÀNH"
        Me.XrTableCell9.Weight = 0.23181966931628722R
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.StylePriority.UseFont = False
        Me.XrTableCell13.Text = "CAO ĐÀI"
        Me.XrTableCell13.Weight = 0.19753569449444786R
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.StylePriority.UseFont = False
        Me.XrTableCell12.Text = "HÒA HẢO"
        Me.XrTableCell12.Weight = 0.22540799444223703R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.StylePriority.UseFont = False
        Me.XrTableCell3.Text = "KHÁC"
        Me.XrTableCell3.Weight = 0.1920023833454363R
        '
        'XrTableCell34
        '
        Me.XrTableCell34.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell34.Name = "XrTableCell34"
        Me.XrTableCell34.StylePriority.UseBorders = False
        Me.XrTableCell34.Weight = 0.3459436103236806R
        '
        'STU_ThongKe_SiSo_New
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.ReportFooter, Me.grpHeaderBelow, Me.grpHeaderTop})
        Me.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.FormattingRuleSheet.AddRange(New DevExpress.XtraReports.UI.FormattingRule() {Me.FormattingRule1})
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(22, 19, 44, 63)
        Me.PageHeight = 827
        Me.PageWidth = 1169
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Version = "16.1"
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrChart1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ngay_thang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MvvmContext1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MvvmContext2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Nu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents Tieu_de_bao_cao As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Tieu_de_ten_truong As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ten_bo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents nguoi_ky2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents STT As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ten_lop As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Nghe As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents ngay_thang As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents tableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents tableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tieu_de_chuc_danh4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_chuc_danh2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents FormattingRule1 As DevExpress.XtraReports.UI.FormattingRule
    Friend WithEvents Tieu_de1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Si_so As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Khac As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Nam As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Cham As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Kho_me As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Hoa As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents grpHeaderBelow As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents grpBelow As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable4 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow5 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TSi_so As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TNam As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TNu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TCham As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TKho_me As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents THoa As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TKhac As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell26 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents grpHeaderTop As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrTable5 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow8 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents TopCaption As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents grpTop As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow6 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrtableCellTenLop As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell21 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell22 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell23 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow7 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell24 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell25 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell27 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell28 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell29 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell30 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell31 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell32 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell33 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell34 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents BelowCaption As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Dang_vien As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Doan_vien As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_dang As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_doan As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Phat As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Thien_chua As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tinh_lanh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Cao_dai As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Khac_TG As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Hoa_hao As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_phat As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_thien_chua As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_tinh_lanh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_cao_dai As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_hoa_hao As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_khac As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents USERNAME As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ct As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents MvvmContext1 As DevExpress.Utils.MVVM.MVVMContext
    Friend WithEvents MvvmContext2 As DevExpress.Utils.MVVM.MVVMContext
    Friend WithEvents XrChart1 As DevExpress.XtraReports.UI.XRChart
End Class
