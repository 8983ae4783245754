<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class STU_ThongKeDanhGiaRenLuyenTheoKhoa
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

    'NOTE: The following procedure is required by the XtraReport designer
    'It can be modified using the XtraReport designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary5 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary7 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary9 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary11 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary13 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary15 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary17 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary19 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary21 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary23 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary25 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary27 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary29 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary31 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary33 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary35 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary37 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary39 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary41 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary43 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary45 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary47 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary49 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary51 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary53 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary55 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary57 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary59 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary61 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.So_luong = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Lop = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Khoa = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow11 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.Tieu_de_bao_cao = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.HocKy_NamHoc = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.Tieu_de_ten_truong = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ten_bo = New DevExpress.XtraReports.UI.XRLabel()
        Me.ngay_thang = New DevExpress.XtraReports.UI.XRTable()
        Me.tableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.tableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.nguoi_ky2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.STT = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ten_lop = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XS = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tot = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Kha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TBK = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TB = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Yeu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Kem = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.nguoi_ky3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.nguoi_ky4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_chuc_danh4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_chuc_danh2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell23 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell25 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell26 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell44 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell49 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.STongTT = New DevExpress.XtraReports.UI.XRTableCell()
        Me.SXSTT = New DevExpress.XtraReports.UI.XRTableCell()
        Me.STotTT = New DevExpress.XtraReports.UI.XRTableCell()
        Me.SKhaTT = New DevExpress.XtraReports.UI.XRTableCell()
        Me.STBKTT = New DevExpress.XtraReports.UI.XRTableCell()
        Me.STBTT = New DevExpress.XtraReports.UI.XRTableCell()
        Me.SYeuTT = New DevExpress.XtraReports.UI.XRTableCell()
        Me.SKemTT = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell51 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PXSTT = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PTotTT = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PKhaTT = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PTBKTT = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PTBTT = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PYeuTT = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PKemTT = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.FormattingRule1 = New DevExpress.XtraReports.UI.FormattingRule()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.Ten_khoa = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrTable5 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow12 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell27 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.SSoluong = New DevExpress.XtraReports.UI.XRTableCell()
        Me.SXS = New DevExpress.XtraReports.UI.XRTableCell()
        Me.STot = New DevExpress.XtraReports.UI.XRTableCell()
        Me.SKha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.STBK = New DevExpress.XtraReports.UI.XRTableCell()
        Me.STB = New DevExpress.XtraReports.UI.XRTableCell()
        Me.SY = New DevExpress.XtraReports.UI.XRTableCell()
        Me.SK = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow13 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell36 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PXS = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PTot = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PKha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PTBK = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PTB = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PY = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PK = New DevExpress.XtraReports.UI.XRTableCell()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ngay_thang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'XrLabel3
        '
        Me.XrLabel3.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(2.999933!, 144.5001!)
        Me.XrLabel3.Multiline = True
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(782.0001!, 58.49992!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "− Căn cứ vào bảng tổng hợp rèn luyện từng Khoa." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Phòng cô" & _
            "ng tác HSSV tổng hợp kết quả rèn luyện HSSV theo từng khoa -  học kỳ II năm họ" & _
            "c 2014 - 2015 trình hội đồng xét rèn luyện như sau:"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'So_luong
        '
        Me.So_luong.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.So_luong.Multiline = True
        Me.So_luong.Name = "So_luong"
        Me.So_luong.StylePriority.UseFont = False
        Me.So_luong.StylePriority.UseTextAlignment = False
        Me.So_luong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.So_luong.Weight = 0.5270694465746172R
        '
        'XrTable2
        '
        Me.XrTable2.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTable2.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 36.16667!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2, Me.XrTableRow11})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(785.0001!, 72.83334!)
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseFont = False
        Me.XrTable2.StylePriority.UseTextAlignment = False
        Me.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell2, Me.XrTableCell1, Me.Lop, Me.Khoa})
        Me.XrTableRow2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.StylePriority.UseFont = False
        Me.XrTableRow2.StylePriority.UseTextAlignment = False
        Me.XrTableRow2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableRow2.Weight = 1.0R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.StylePriority.UseBorders = False
        Me.XrTableCell2.StylePriority.UseTextAlignment = False
        Me.XrTableCell2.Text = "STT"
        Me.XrTableCell2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        Me.XrTableCell2.Weight = 0.2015129323179118R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.StylePriority.UseBorders = False
        Me.XrTableCell1.StylePriority.UseTextAlignment = False
        Me.XrTableCell1.Text = "TÊN LỚP"
        Me.XrTableCell1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        Me.XrTableCell1.Weight = 0.7500954512557956R
        '
        'Lop
        '
        Me.Lop.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.Lop.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Lop.Name = "Lop"
        Me.Lop.StylePriority.UseBorders = False
        Me.Lop.StylePriority.UseFont = False
        Me.Lop.StylePriority.UseTextAlignment = False
        Me.Lop.Text = "SỐ LƯỢNG"
        Me.Lop.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        Me.Lop.Weight = 0.5270697098115755R
        '
        'Khoa
        '
        Me.Khoa.Name = "Khoa"
        Me.Khoa.StylePriority.UseTextAlignment = False
        Me.Khoa.Text = "XẾP LOẠI"
        Me.Khoa.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Khoa.Weight = 2.8330840657483884R
        '
        'XrTableRow11
        '
        Me.XrTableRow11.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell3, Me.XrTableCell6, Me.XrTableCell9, Me.XrTableCell22, Me.XrTableCell15, Me.XrTableCell16, Me.XrTableCell12, Me.XrTableCell21, Me.XrTableCell13, Me.XrTableCell10})
        Me.XrTableRow11.Name = "XrTableRow11"
        Me.XrTableRow11.Weight = 1.0R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.StylePriority.UseBorders = False
        Me.XrTableCell3.Weight = 0.2015129323179118R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.StylePriority.UseBorders = False
        Me.XrTableCell6.Weight = 0.7500954512557957R
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.StylePriority.UseBorders = False
        Me.XrTableCell9.Weight = 0.5270697517174731R
        '
        'XrTableCell22
        '
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.Text = "XUẤT SẮC"
        Me.XrTableCell22.Weight = 0.4718558791823177R
        '
        'XrTableCell15
        '
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.Text = "TỐT"
        Me.XrTableCell15.Weight = 0.3346534564802865R
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.Text = "KHÁ"
        Me.XrTableCell16.Weight = 0.36640792268378075R
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Text = "TB. KHÁ"
        Me.XrTableCell12.Weight = 0.442619831699655R
        '
        'XrTableCell21
        '
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.Text = "T.BÌNH"
        Me.XrTableCell21.Weight = 0.4196761852059889R
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Text = "YẾU"
        Me.XrTableCell13.Weight = 0.41246702985077976R
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Text = "KÉM"
        Me.XrTableCell10.Weight = 0.3854037187396859R
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 64.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Tieu_de_bao_cao
        '
        Me.Tieu_de_bao_cao.Font = New System.Drawing.Font("Times New Roman", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_bao_cao.LocationFloat = New DevExpress.Utils.PointFloat(2.999933!, 88.25006!)
        Me.Tieu_de_bao_cao.Name = "Tieu_de_bao_cao"
        Me.Tieu_de_bao_cao.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_bao_cao.SizeF = New System.Drawing.SizeF(782.0001!, 22.99998!)
        Me.Tieu_de_bao_cao.StylePriority.UseFont = False
        Me.Tieu_de_bao_cao.StylePriority.UseTextAlignment = False
        Me.Tieu_de_bao_cao.Text = "BẢNG TỔNG HỢP ĐÁNH GIÁ RÈN LUYỆN HỌC SINH – SINH VIÊN"
        Me.Tieu_de_bao_cao.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel6, Me.XrLabel3, Me.HocKy_NamHoc, Me.Tieu_de_bao_cao, Me.XrLine2, Me.XrLine1, Me.Tieu_de_ten_truong, Me.XrLabel1, Me.XrLabel2, Me.Tieu_de_ten_bo, Me.ngay_thang})
        Me.ReportHeader.HeightF = 208.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrLabel6
        '
        Me.XrLabel6.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(1.589457E-05!, 46.0!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(396.2499!, 23.0!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "PHÒNG CÔNG TÁC HSSV"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'HocKy_NamHoc
        '
        Me.HocKy_NamHoc.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.HocKy_NamHoc.LocationFloat = New DevExpress.Utils.PointFloat(3.999853!, 112.2084!)
        Me.HocKy_NamHoc.Name = "HocKy_NamHoc"
        Me.HocKy_NamHoc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.HocKy_NamHoc.SizeF = New System.Drawing.SizeF(782.0001!, 22.99998!)
        Me.HocKy_NamHoc.StylePriority.UseFont = False
        Me.HocKy_NamHoc.StylePriority.UseTextAlignment = False
        Me.HocKy_NamHoc.Text = "(Học kỳ 2  Năm học 2014 – 2015)"
        Me.HocKy_NamHoc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLine2
        '
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(552.8749!, 46.0!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(131.4766!, 2.0!)
        '
        'XrLine1
        '
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(106.4582!, 68.0!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(178.2917!, 2.0!)
        '
        'Tieu_de_ten_truong
        '
        Me.Tieu_de_ten_truong.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_ten_truong.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 23.0!)
        Me.Tieu_de_ten_truong.Name = "Tieu_de_ten_truong"
        Me.Tieu_de_ten_truong.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ten_truong.SizeF = New System.Drawing.SizeF(396.2499!, 23.0!)
        Me.Tieu_de_ten_truong.StylePriority.UseFont = False
        Me.Tieu_de_ten_truong.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_truong.Text = "CAO ĐẲNG KỸ THUẬT MẪU"
        Me.Tieu_de_ten_truong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel1
        '
        Me.XrLabel1.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(452.1666!, 0.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(333.8334!, 23.0!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "CỘNG HÒA XÃ HỘI CHỦ NGHĨA VIỆT NAM"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel2
        '
        Me.XrLabel2.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(452.1665!, 23.00002!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(333.8335!, 22.12501!)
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
        Me.Tieu_de_ten_bo.SizeF = New System.Drawing.SizeF(396.2499!, 23.0!)
        Me.Tieu_de_ten_bo.StylePriority.UseFont = False
        Me.Tieu_de_ten_bo.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_bo.Text = "CƠ QUAN CHỦ QUẢN MẪU"
        Me.Tieu_de_ten_bo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'ngay_thang
        '
        Me.ngay_thang.LocationFloat = New DevExpress.Utils.PointFloat(461.1667!, 60.25006!)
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
        Me.tableCell2.Text = "Thành phố Mẫu,"
        Me.tableCell2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.tableCell2.Weight = 3.0R
        '
        'nguoi_ky2
        '
        Me.nguoi_ky2.CanShrink = True
        Me.nguoi_ky2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.nguoi_ky2.LocationFloat = New DevExpress.Utils.PointFloat(2.99987!, 294.6667!)
        Me.nguoi_ky2.Name = "nguoi_ky2"
        Me.nguoi_ky2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.nguoi_ky2.SizeF = New System.Drawing.SizeF(213.5417!, 23.00002!)
        Me.nguoi_ky2.StylePriority.UseFont = False
        Me.nguoi_ky2.StylePriority.UseTextAlignment = False
        Me.nguoi_ky2.Text = "NGUYỄN HỮU AN"
        Me.nguoi_ky2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.Detail.HeightF = 25.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable1
        '
        Me.XrTable1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(785.0001!, 25.0!)
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UsePadding = False
        Me.XrTable1.StylePriority.UseTextAlignment = False
        Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.STT, Me.Ten_lop, Me.So_luong, Me.XS, Me.Tot, Me.Kha, Me.TBK, Me.TB, Me.Yeu, Me.Kem})
        Me.XrTableRow1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.StylePriority.UseFont = False
        Me.XrTableRow1.StylePriority.UseTextAlignment = False
        Me.XrTableRow1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableRow1.Weight = 1.0R
        '
        'STT
        '
        Me.STT.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.STT.Name = "STT"
        Me.STT.StylePriority.UseFont = False
        Me.STT.StylePriority.UseTextAlignment = False
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.STT.Summary = XrSummary1
        Me.STT.Text = "1"
        Me.STT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.STT.Weight = 0.2015129446168423R
        '
        'Ten_lop
        '
        Me.Ten_lop.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.Ten_lop.Name = "Ten_lop"
        Me.Ten_lop.StylePriority.UseFont = False
        Me.Ten_lop.StylePriority.UseTextAlignment = False
        Me.Ten_lop.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Ten_lop.Weight = 0.7500955789921392R
        '
        'XS
        '
        Me.XS.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XS.Name = "XS"
        Me.XS.StylePriority.UseFont = False
        Me.XS.StylePriority.UseTextAlignment = False
        Me.XS.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XS.Weight = 0.47185606802826885R
        '
        'Tot
        '
        Me.Tot.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.Tot.Name = "Tot"
        Me.Tot.StylePriority.UseFont = False
        Me.Tot.StylePriority.UseTextAlignment = False
        Me.Tot.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Tot.Weight = 0.3346533860251445R
        '
        'Kha
        '
        Me.Kha.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.Kha.Name = "Kha"
        Me.Kha.StylePriority.UseFont = False
        Me.Kha.StylePriority.UseTextAlignment = False
        Me.Kha.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Kha.Weight = 0.3664080834362221R
        '
        'TBK
        '
        Me.TBK.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.TBK.Name = "TBK"
        Me.TBK.StylePriority.UseFont = False
        Me.TBK.StylePriority.UseTextAlignment = False
        Me.TBK.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TBK.Weight = 0.4426198276026162R
        '
        'TB
        '
        Me.TB.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.TB.Name = "TB"
        Me.TB.StylePriority.UseFont = False
        Me.TB.Weight = 0.4196765154492056R
        '
        'Yeu
        '
        Me.Yeu.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.Yeu.Name = "Yeu"
        Me.Yeu.StylePriority.UseFont = False
        Me.Yeu.StylePriority.UseTextAlignment = False
        Me.Yeu.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Yeu.Weight = 0.4124666893371988R
        '
        'Kem
        '
        Me.Kem.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.Kem.Name = "Kem"
        Me.Kem.StylePriority.UseFont = False
        Me.Kem.StylePriority.UseTextAlignment = False
        Me.Kem.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Kem.Weight = 0.385403776019781R
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.nguoi_ky3, Me.XrLabel4, Me.nguoi_ky4, Me.nguoi_ky2, Me.Tieu_de_chuc_danh4, Me.Tieu_de_chuc_danh2, Me.XrTable3})
        Me.ReportFooter.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ReportFooter.HeightF = 345.0!
        Me.ReportFooter.Name = "ReportFooter"
        Me.ReportFooter.StylePriority.UseFont = False
        '
        'nguoi_ky3
        '
        Me.nguoi_ky3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.nguoi_ky3.LocationFloat = New DevExpress.Utils.PointFloat(269.2082!, 294.6667!)
        Me.nguoi_ky3.Name = "nguoi_ky3"
        Me.nguoi_ky3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.nguoi_ky3.SizeF = New System.Drawing.SizeF(213.5417!, 23.00002!)
        Me.nguoi_ky3.StylePriority.UseFont = False
        Me.nguoi_ky3.StylePriority.UseTextAlignment = False
        Me.nguoi_ky3.Text = "TRẦN MINH ĐỨC"
        Me.nguoi_ky3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel4
        '
        Me.XrLabel4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(269.2083!, 187.8334!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(213.5417!, 23.00002!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "TT. HỘI ĐỒNG"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'nguoi_ky4
        '
        Me.nguoi_ky4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.nguoi_ky4.LocationFloat = New DevExpress.Utils.PointFloat(539.2499!, 294.6667!)
        Me.nguoi_ky4.Name = "nguoi_ky4"
        Me.nguoi_ky4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.nguoi_ky4.SizeF = New System.Drawing.SizeF(246.7501!, 23.00002!)
        Me.nguoi_ky4.StylePriority.UseFont = False
        Me.nguoi_ky4.StylePriority.UseTextAlignment = False
        Me.nguoi_ky4.Text = "LÊ THỊ HOA "
        Me.nguoi_ky4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_chuc_danh4
        '
        Me.Tieu_de_chuc_danh4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_chuc_danh4.LocationFloat = New DevExpress.Utils.PointFloat(539.2499!, 187.8334!)
        Me.Tieu_de_chuc_danh4.Name = "Tieu_de_chuc_danh4"
        Me.Tieu_de_chuc_danh4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_chuc_danh4.SizeF = New System.Drawing.SizeF(245.7502!, 23.00002!)
        Me.Tieu_de_chuc_danh4.StylePriority.UseFont = False
        Me.Tieu_de_chuc_danh4.StylePriority.UseTextAlignment = False
        Me.Tieu_de_chuc_danh4.Text = "NGƯỜI TỔNG HỢP"
        Me.Tieu_de_chuc_danh4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_chuc_danh2
        '
        Me.Tieu_de_chuc_danh2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_chuc_danh2.LocationFloat = New DevExpress.Utils.PointFloat(2.999933!, 187.8334!)
        Me.Tieu_de_chuc_danh2.Name = "Tieu_de_chuc_danh2"
        Me.Tieu_de_chuc_danh2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_chuc_danh2.SizeF = New System.Drawing.SizeF(213.5417!, 23.00002!)
        Me.Tieu_de_chuc_danh2.StylePriority.UseFont = False
        Me.Tieu_de_chuc_danh2.StylePriority.UseTextAlignment = False
        Me.Tieu_de_chuc_danh2.Text = "CT. HỘI ĐỒNG "
        Me.Tieu_de_chuc_danh2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTable3
        '
        Me.XrTable3.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTable3.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable3.LocationFloat = New DevExpress.Utils.PointFloat(0.999856!, 0.0!)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3, Me.XrTableRow4, Me.XrTableRow5, Me.XrTableRow6})
        Me.XrTable3.SizeF = New System.Drawing.SizeF(785.0001!, 145.6667!)
        Me.XrTable3.StylePriority.UseBorders = False
        Me.XrTable3.StylePriority.UseFont = False
        Me.XrTable3.StylePriority.UseTextAlignment = False
        Me.XrTable3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell7, Me.XrTableCell8})
        Me.XrTableRow3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.StylePriority.UseFont = False
        Me.XrTableRow3.StylePriority.UseTextAlignment = False
        Me.XrTableRow3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableRow3.Weight = 1.0R
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell7.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.StylePriority.UseBorders = False
        Me.XrTableCell7.StylePriority.UseFont = False
        Me.XrTableCell7.StylePriority.UseTextAlignment = False
        Me.XrTableCell7.Text = "SỐ HSSV ĐƯỢC XÉT "
        Me.XrTableCell7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        Me.XrTableCell7.Weight = 1.4731862417087875R
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.StylePriority.UseTextAlignment = False
        Me.XrTableCell8.Text = "XẾP LOẠI"
        Me.XrTableCell8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell8.Weight = 2.838575917424884R
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell17, Me.XrTableCell18, Me.XrTableCell19, Me.XrTableCell20, Me.XrTableCell23, Me.XrTableCell25, Me.XrTableCell26, Me.XrTableCell44})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Weight = 1.0R
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.StylePriority.UseBorders = False
        Me.XrTableCell17.Text = "RÈN LUYỆN"
        Me.XrTableCell17.Weight = 1.4731862417087878R
        '
        'XrTableCell18
        '
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.Text = "XUẤT SẮC"
        Me.XrTableCell18.Weight = 0.47185587918231775R
        '
        'XrTableCell19
        '
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.Text = "TỐT"
        Me.XrTableCell19.Weight = 0.33465312123310664R
        '
        'XrTableCell20
        '
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.Text = "KHÁ"
        Me.XrTableCell20.Weight = 0.366408069354422R
        '
        'XrTableCell23
        '
        Me.XrTableCell23.Name = "XrTableCell23"
        Me.XrTableCell23.Text = "TB. KHÁ"
        Me.XrTableCell23.Weight = 0.4426201459938861R
        '
        'XrTableCell25
        '
        Me.XrTableCell25.Name = "XrTableCell25"
        Me.XrTableCell25.Text = "T.BÌNH"
        Me.XrTableCell25.Weight = 0.4196758290058603R
        '
        'XrTableCell26
        '
        Me.XrTableCell26.Name = "XrTableCell26"
        Me.XrTableCell26.Text = "YẾU"
        Me.XrTableCell26.Weight = 0.412466673650651R
        '
        'XrTableCell44
        '
        Me.XrTableCell44.Name = "XrTableCell44"
        Me.XrTableCell44.Text = "KÉM"
        Me.XrTableCell44.Weight = 0.3908961990046437R
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell49, Me.STongTT, Me.SXSTT, Me.STotTT, Me.SKhaTT, Me.STBKTT, Me.STBTT, Me.SYeuTT, Me.SKemTT})
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Weight = 1.0R
        '
        'XrTableCell49
        '
        Me.XrTableCell49.Name = "XrTableCell49"
        Me.XrTableCell49.Text = "TỔNG SỐ"
        Me.XrTableCell49.Weight = 0.9461165738031132R
        '
        'STongTT
        '
        Me.STongTT.Name = "STongTT"
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.STongTT.Summary = XrSummary3
        Me.STongTT.Weight = 0.5270695840938796R
        '
        'SXSTT
        '
        Me.SXSTT.Name = "SXSTT"
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.SXSTT.Summary = XrSummary5
        Me.SXSTT.Weight = 0.47185604680590776R
        '
        'STotTT
        '
        Me.STotTT.Name = "STotTT"
        XrSummary7.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.STotTT.Summary = XrSummary7
        Me.STotTT.Weight = 0.33465312123310664R
        '
        'SKhaTT
        '
        Me.SKhaTT.Name = "SKhaTT"
        XrSummary9.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.SKhaTT.Summary = XrSummary9
        Me.SKhaTT.Weight = 0.366408069354422R
        '
        'STBKTT
        '
        Me.STBKTT.Name = "STBKTT"
        XrSummary11.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.STBKTT.Summary = XrSummary11
        Me.STBKTT.Weight = 0.4426201459938861R
        '
        'STBTT
        '
        Me.STBTT.Name = "STBTT"
        XrSummary13.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.STBTT.Summary = XrSummary13
        Me.STBTT.Weight = 0.41967549375868046R
        '
        'SYeuTT
        '
        Me.SYeuTT.Name = "SYeuTT"
        XrSummary15.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.SYeuTT.Summary = XrSummary15
        Me.SYeuTT.Weight = 0.41246700889783083R
        '
        'SKemTT
        '
        Me.SKemTT.Name = "SKemTT"
        XrSummary17.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.SKemTT.Summary = XrSummary17
        Me.SKemTT.Weight = 0.3908961151928487R
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell51, Me.PXSTT, Me.PTotTT, Me.PKhaTT, Me.PTBKTT, Me.PTBTT, Me.PYeuTT, Me.PKemTT})
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Weight = 1.0R
        '
        'XrTableCell51
        '
        Me.XrTableCell51.Name = "XrTableCell51"
        Me.XrTableCell51.Text = "TỶ LỆ %"
        Me.XrTableCell51.Weight = 1.4731862417087878R
        '
        'PXSTT
        '
        Me.PXSTT.Name = "PXSTT"
        XrSummary19.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary19.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.PXSTT.Summary = XrSummary19
        Me.PXSTT.Weight = 0.47185587918231775R
        '
        'PTotTT
        '
        Me.PTotTT.Name = "PTotTT"
        XrSummary21.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary21.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.PTotTT.Summary = XrSummary21
        Me.PTotTT.Weight = 0.33465312123310664R
        '
        'PKhaTT
        '
        Me.PKhaTT.Name = "PKhaTT"
        XrSummary23.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary23.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.PKhaTT.Summary = XrSummary23
        Me.PKhaTT.Weight = 0.366408069354422R
        '
        'PTBKTT
        '
        Me.PTBKTT.Name = "PTBKTT"
        XrSummary25.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary25.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.PTBKTT.Summary = XrSummary25
        Me.PTBKTT.Weight = 0.4426201459938861R
        '
        'PTBTT
        '
        Me.PTBTT.Name = "PTBTT"
        XrSummary27.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary27.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.PTBTT.Summary = XrSummary27
        Me.PTBTT.Weight = 0.4196758290058603R
        '
        'PYeuTT
        '
        Me.PYeuTT.Name = "PYeuTT"
        XrSummary29.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary29.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.PYeuTT.Summary = XrSummary29
        Me.PYeuTT.Weight = 0.412466673650651R
        '
        'PKemTT
        '
        Me.PKemTT.Name = "PKemTT"
        XrSummary31.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary31.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.PKemTT.Summary = XrSummary31
        Me.PKemTT.Weight = 0.3908961990046437R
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
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2, Me.Ten_khoa})
        Me.GroupHeader1.HeightF = 109.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'Ten_khoa
        '
        Me.Ten_khoa.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.Ten_khoa.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Ten_khoa.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.Ten_khoa.Name = "Ten_khoa"
        Me.Ten_khoa.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ten_khoa.SizeF = New System.Drawing.SizeF(785.0001!, 34.16665!)
        Me.Ten_khoa.StylePriority.UseBorders = False
        Me.Ten_khoa.StylePriority.UseFont = False
        Me.Ten_khoa.StylePriority.UseTextAlignment = False
        Me.Ten_khoa.Text = "KHOA: CƠ KHÍ CHẾ TẠO"
        Me.Ten_khoa.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable5})
        Me.GroupFooter1.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.GroupFooter1.HeightF = 50.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.StylePriority.UseFont = False
        '
        'XrTable5
        '
        Me.XrTable5.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable5.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable5.Name = "XrTable5"
        Me.XrTable5.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.XrTable5.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow12, Me.XrTableRow13})
        Me.XrTable5.SizeF = New System.Drawing.SizeF(785.0001!, 50.0!)
        Me.XrTable5.StylePriority.UseBorders = False
        Me.XrTable5.StylePriority.UseFont = False
        Me.XrTable5.StylePriority.UsePadding = False
        Me.XrTable5.StylePriority.UseTextAlignment = False
        Me.XrTable5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow12
        '
        Me.XrTableRow12.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell27, Me.SSoluong, Me.SXS, Me.STot, Me.SKha, Me.STBK, Me.STB, Me.SY, Me.SK})
        Me.XrTableRow12.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableRow12.Name = "XrTableRow12"
        Me.XrTableRow12.StylePriority.UseFont = False
        Me.XrTableRow12.StylePriority.UseTextAlignment = False
        Me.XrTableRow12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableRow12.Weight = 1.0R
        '
        'XrTableCell27
        '
        Me.XrTableCell27.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell27.Name = "XrTableCell27"
        Me.XrTableCell27.StylePriority.UseFont = False
        Me.XrTableCell27.StylePriority.UseTextAlignment = False
        Me.XrTableCell27.Text = "TỔNG SỐ"
        Me.XrTableCell27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell27.Weight = 0.9516083978912845R
        '
        'SSoluong
        '
        Me.SSoluong.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.SSoluong.Multiline = True
        Me.SSoluong.Name = "SSoluong"
        Me.SSoluong.StylePriority.UseFont = False
        Me.SSoluong.StylePriority.UseTextAlignment = False
        XrSummary33.IgnoreNullValues = True
        XrSummary33.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.SSoluong.Summary = XrSummary33
        Me.SSoluong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.SSoluong.Weight = 0.5270696141982132R
        '
        'SXS
        '
        Me.SXS.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SXS.Name = "SXS"
        Me.SXS.StylePriority.UseFont = False
        Me.SXS.StylePriority.UseTextAlignment = False
        XrSummary35.IgnoreNullValues = True
        XrSummary35.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.SXS.Summary = XrSummary35
        Me.SXS.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.SXS.Weight = 0.4718560680282688R
        '
        'STot
        '
        Me.STot.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.STot.Name = "STot"
        Me.STot.StylePriority.UseFont = False
        Me.STot.StylePriority.UseTextAlignment = False
        XrSummary37.IgnoreNullValues = True
        XrSummary37.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.STot.Summary = XrSummary37
        Me.STot.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.STot.Weight = 0.3346531764956494R
        '
        'SKha
        '
        Me.SKha.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SKha.Name = "SKha"
        Me.SKha.StylePriority.UseFont = False
        Me.SKha.StylePriority.UseTextAlignment = False
        XrSummary39.IgnoreNullValues = True
        XrSummary39.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.SKha.Summary = XrSummary39
        Me.SKha.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.SKha.Weight = 0.3664080834362221R
        '
        'STBK
        '
        Me.STBK.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.STBK.Name = "STBK"
        Me.STBK.StylePriority.UseFont = False
        Me.STBK.StylePriority.UseTextAlignment = False
        XrSummary41.IgnoreNullValues = True
        XrSummary41.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.STBK.Summary = XrSummary41
        Me.STBK.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.STBK.Weight = 0.4426199952262122R
        '
        'STB
        '
        Me.STB.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.STB.Name = "STB"
        Me.STB.StylePriority.UseFont = False
        Me.STB.StylePriority.UseTextAlignment = False
        XrSummary43.IgnoreNullValues = True
        XrSummary43.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.STB.Summary = XrSummary43
        Me.STB.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.STB.Weight = 0.4196765154492056R
        '
        'SY
        '
        Me.SY.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SY.Name = "SY"
        Me.SY.StylePriority.UseFont = False
        Me.SY.StylePriority.UseTextAlignment = False
        XrSummary45.IgnoreNullValues = True
        XrSummary45.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.SY.Summary = XrSummary45
        Me.SY.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.SY.Weight = 0.4124666893371988R
        '
        'SK
        '
        Me.SK.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SK.Name = "SK"
        Me.SK.StylePriority.UseFont = False
        Me.SK.StylePriority.UseTextAlignment = False
        XrSummary47.IgnoreNullValues = True
        XrSummary47.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.SK.Summary = XrSummary47
        Me.SK.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.SK.Weight = 0.385403776019781R
        '
        'XrTableRow13
        '
        Me.XrTableRow13.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell36, Me.PXS, Me.PTot, Me.PKha, Me.PTBK, Me.PTB, Me.PY, Me.PK})
        Me.XrTableRow13.Name = "XrTableRow13"
        Me.XrTableRow13.Weight = 1.0R
        '
        'XrTableCell36
        '
        Me.XrTableCell36.Name = "XrTableCell36"
        Me.XrTableCell36.Text = "TỶ LỆ % THEO KHOA"
        Me.XrTableCell36.Weight = 1.4786781378071947R
        '
        'PXS
        '
        Me.PXS.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.PXS.Name = "PXS"
        Me.PXS.StylePriority.UseFont = False
        XrSummary49.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary49.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.PXS.Summary = XrSummary49
        Me.PXS.Weight = 0.47185590040467285R
        '
        'PTot
        '
        Me.PTot.Name = "PTot"
        XrSummary51.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary51.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.PTot.Summary = XrSummary51
        Me.PTot.Weight = 0.3346532184015484R
        '
        'PKha
        '
        Me.PKha.Name = "PKha"
        XrSummary53.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary53.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.PKha.Summary = XrSummary53
        Me.PKha.Weight = 0.3664080834362221R
        '
        'PTBK
        '
        Me.PTBK.Name = "PTBK"
        XrSummary55.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary55.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.PTBK.Summary = XrSummary55
        Me.PTBK.Weight = 0.4426196599790202R
        '
        'PTB
        '
        Me.PTB.Name = "PTB"
        XrSummary57.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary57.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.PTB.Summary = XrSummary57
        Me.PTB.Weight = 0.4196765154492056R
        '
        'PY
        '
        Me.PY.Name = "PY"
        XrSummary59.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary59.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.PY.Summary = XrSummary59
        Me.PY.Weight = 0.4124670245843909R
        '
        'PK
        '
        Me.PK.Name = "PK"
        XrSummary61.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary61.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.PK.Summary = XrSummary61
        Me.PK.Weight = 0.385403776019781R
        '
        'STU_ThongKeDanhGiaRenLuyenTheoKhoa
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.ReportFooter, Me.GroupHeader1, Me.GroupFooter1})
        Me.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.FormattingRuleSheet.AddRange(New DevExpress.XtraReports.UI.FormattingRule() {Me.FormattingRule1})
        Me.Margins = New System.Drawing.Printing.Margins(21, 19, 44, 64)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopJustify
        Me.Version = "10.2"
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ngay_thang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents So_luong As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents Lop As DevExpress.XtraReports.UI.XRTableCell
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
    Friend WithEvents XS As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tot As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents ngay_thang As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents tableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents tableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents nguoi_ky4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_chuc_danh4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_chuc_danh2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents FormattingRule1 As DevExpress.XtraReports.UI.FormattingRule
    Friend WithEvents HocKy_NamHoc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Khoa As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Kem As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Kha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TBK As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Yeu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents nguoi_ky3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents XrTableRow11 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell22 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell21 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TB As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable5 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow12 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell27 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents SSoluong As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents SXS As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents STot As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents SKha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents STBK As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents STB As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents SY As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents SK As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow13 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell36 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents PXS As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents PTot As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents PKha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents PTBK As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents PTB As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents PY As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents PK As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell23 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell25 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell26 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell44 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow5 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell49 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents STongTT As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents SXSTT As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents STotTT As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents SKhaTT As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents STBKTT As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents STBTT As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents SYeuTT As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents SKemTT As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow6 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell51 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents PXSTT As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents PTotTT As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents PKhaTT As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents PTBKTT As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents PTBTT As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents PYeuTT As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents PKemTT As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ten_khoa As DevExpress.XtraReports.UI.XRLabel
End Class
