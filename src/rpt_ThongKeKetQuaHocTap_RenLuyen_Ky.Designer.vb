<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpt_ThongKeKetQuaHocTap_RenLuyen_Ky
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
    'It can be modified using the Designer.  Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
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
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell26 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ten_lop = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Si_so = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xs = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Gioi = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Kha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TBK = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TB = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Yeu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Kem = New DevExpress.XtraReports.UI.XRTableCell()
        Me.HK_XS = New DevExpress.XtraReports.UI.XRTableCell()
        Me.HK_Gioi = New DevExpress.XtraReports.UI.XRTableCell()
        Me.HK_Kha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.HK_TBK = New DevExpress.XtraReports.UI.XRTableCell()
        Me.HK_TB = New DevExpress.XtraReports.UI.XRTableCell()
        Me.HK_Yeu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.HK_Kem = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell28 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.Tieu_de_bao_cao_2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_bao_cao1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ten_truong = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ten_bo = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell25 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ten_khoa = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ffff = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell24 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.Tieu_de_noi_ky = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_nguoi_ky4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_chuc_danh4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_nguoi_ky3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_chuc_danh3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_nguoi_ky2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_chuc_danh2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_nguoi_ky1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_chuc_danh1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable5 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell61 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_si_so = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_XS = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_Gioi = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_Kha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_TBK = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_TB = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_Yeu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_Kem = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_HK_XS = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_HK_Gioi = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_HK_Kha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_HK_TBK = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_HK_TB = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_HK_Yeu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tong_HK_Kem = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell77 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell23 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell27 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PT_xs = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PT_Gioi = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PT_Kha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PT_TBKha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PT_TB = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PT_Yeu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PT_Kem = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PT_XS_HK = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PT_Gioi_HK = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PT_Kha_HK = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PT_TBKha_HK = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PT_TB_HK = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PT_Yeu_HK = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PT_Kem_HK = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell43 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3})
        Me.Detail.HeightF = 25.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable3
        '
        Me.XrTable3.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable3.LocationFloat = New DevExpress.Utils.PointFloat(9.999998!, 0.0!)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4})
        Me.XrTable3.SizeF = New System.Drawing.SizeF(1079.0!, 25.0!)
        Me.XrTable3.StylePriority.UseBorders = False
        Me.XrTable3.StylePriority.UseTextAlignment = False
        Me.XrTable3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell26, Me.Ten_lop, Me.Si_so, Me.xs, Me.Gioi, Me.Kha, Me.TBK, Me.TB, Me.Yeu, Me.Kem, Me.HK_XS, Me.HK_Gioi, Me.HK_Kha, Me.HK_TBK, Me.HK_TB, Me.HK_Yeu, Me.HK_Kem, Me.XrTableCell28})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Weight = 1.0R
        '
        'XrTableCell26
        '
        Me.XrTableCell26.Name = "XrTableCell26"
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.RunningSum
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell26.Summary = XrSummary1
        Me.XrTableCell26.Weight = 0.10435995409793886R
        '
        'Ten_lop
        '
        Me.Ten_lop.Name = "Ten_lop"
        Me.Ten_lop.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 100.0!)
        Me.Ten_lop.StylePriority.UsePadding = False
        Me.Ten_lop.StylePriority.UseTextAlignment = False
        Me.Ten_lop.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Ten_lop.Weight = 0.5802411307651612R
        '
        'Si_so
        '
        Me.Si_so.Name = "Si_so"
        Me.Si_so.Weight = 0.17775959871253177R
        '
        'xs
        '
        Me.xs.Name = "xs"
        Me.xs.Weight = 0.13121545823474098R
        '
        'Gioi
        '
        Me.Gioi.Name = "Gioi"
        Me.Gioi.Weight = 0.13121511852144085R
        '
        'Kha
        '
        Me.Kha.Name = "Kha"
        Me.Kha.Weight = 0.1312150406704763R
        '
        'TBK
        '
        Me.TBK.Name = "TBK"
        Me.TBK.Weight = 0.13121528837809096R
        '
        'TB
        '
        Me.TB.Name = "TB"
        Me.TB.Weight = 0.13121511852144097R
        '
        'Yeu
        '
        Me.Yeu.Name = "Yeu"
        Me.Yeu.Weight = 0.13121563516875157R
        '
        'Kem
        '
        Me.Kem.Name = "Kem"
        Me.Kem.Weight = 0.13107584314576326R
        '
        'HK_XS
        '
        Me.HK_XS.Name = "HK_XS"
        Me.HK_XS.Weight = 0.13135456552310865R
        '
        'HK_Gioi
        '
        Me.HK_Gioi.Name = "HK_Gioi"
        Me.HK_Gioi.Weight = 0.13121528307007063R
        '
        'HK_Kha
        '
        Me.HK_Kha.Name = "HK_Kha"
        Me.HK_Kha.Weight = 0.13121545469606077R
        '
        'HK_TBK
        '
        Me.HK_TBK.Name = "HK_TBK"
        Me.HK_TBK.Weight = 0.13121511498276073R
        '
        'HK_TB
        '
        Me.HK_TB.Name = "HK_TB"
        Me.HK_TB.Weight = 0.13121528307007063R
        '
        'HK_Yeu
        '
        Me.HK_Yeu.Name = "HK_Yeu"
        Me.HK_Yeu.Weight = 0.13121511232875055R
        '
        'HK_Kem
        '
        Me.HK_Kem.Name = "HK_Kem"
        Me.HK_Kem.Weight = 0.13121562145636567R
        '
        'XrTableCell28
        '
        Me.XrTableCell28.Name = "XrTableCell28"
        Me.XrTableCell28.Weight = 0.30340932915073604R
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 29.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 32.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Tieu_de_bao_cao_2, Me.Tieu_de_bao_cao1, Me.XrLabel4, Me.XrLabel3, Me.Tieu_de_ten_truong, Me.Tieu_de_ten_bo})
        Me.ReportHeader.HeightF = 128.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Tieu_de_bao_cao_2
        '
        Me.Tieu_de_bao_cao_2.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_bao_cao_2.LocationFloat = New DevExpress.Utils.PointFloat(8.99996!, 94.87502!)
        Me.Tieu_de_bao_cao_2.Name = "Tieu_de_bao_cao_2"
        Me.Tieu_de_bao_cao_2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_bao_cao_2.SizeF = New System.Drawing.SizeF(1079.0!, 23.0!)
        Me.Tieu_de_bao_cao_2.StylePriority.UseFont = False
        Me.Tieu_de_bao_cao_2.StylePriority.UseTextAlignment = False
        Me.Tieu_de_bao_cao_2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_bao_cao1
        '
        Me.Tieu_de_bao_cao1.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_bao_cao1.LocationFloat = New DevExpress.Utils.PointFloat(8.99996!, 71.875!)
        Me.Tieu_de_bao_cao1.Name = "Tieu_de_bao_cao1"
        Me.Tieu_de_bao_cao1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_bao_cao1.SizeF = New System.Drawing.SizeF(1079.0!, 23.0!)
        Me.Tieu_de_bao_cao1.StylePriority.UseFont = False
        Me.Tieu_de_bao_cao1.StylePriority.UseTextAlignment = False
        Me.Tieu_de_bao_cao1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel4
        '
        Me.XrLabel4.Font = New System.Drawing.Font("Times New Roman", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(750.4584!, 22.99999!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(338.5416!, 23.0!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "Độc lập - Tự do - Hạnh phúc"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel3
        '
        Me.XrLabel3.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(750.4584!, 0.0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(338.5416!, 23.0!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "CỘNG HÒA XÃ HỘI CHỦ NGHĨA VIỆT NAM"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_ten_truong
        '
        Me.Tieu_de_ten_truong.Font = New System.Drawing.Font("Times New Roman", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Tieu_de_ten_truong.LocationFloat = New DevExpress.Utils.PointFloat(9.999998!, 22.99999!)
        Me.Tieu_de_ten_truong.Name = "Tieu_de_ten_truong"
        Me.Tieu_de_ten_truong.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ten_truong.SizeF = New System.Drawing.SizeF(288.5417!, 23.0!)
        Me.Tieu_de_ten_truong.StylePriority.UseFont = False
        Me.Tieu_de_ten_truong.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_truong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_ten_bo
        '
        Me.Tieu_de_ten_bo.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_ten_bo.LocationFloat = New DevExpress.Utils.PointFloat(9.999998!, 0.0!)
        Me.Tieu_de_ten_bo.Name = "Tieu_de_ten_bo"
        Me.Tieu_de_ten_bo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ten_bo.SizeF = New System.Drawing.SizeF(288.5417!, 23.0!)
        Me.Tieu_de_ten_bo.StylePriority.UseFont = False
        Me.Tieu_de_ten_bo.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_bo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        Me.GroupHeader1.HeightF = 25.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'XrTable2
        '
        Me.XrTable2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable2.Font = New System.Drawing.Font("Times New Roman", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(10.00022!, 0.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(1079.0!, 25.0!)
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseFont = False
        Me.XrTable2.StylePriority.UseTextAlignment = False
        Me.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell25, Me.Ten_khoa})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Weight = 1.0R
        '
        'XrTableCell25
        '
        Me.XrTableCell25.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell25.Name = "XrTableCell25"
        Me.XrTableCell25.StylePriority.UseBorders = False
        Me.XrTableCell25.Text = "Khoa:"
        Me.XrTableCell25.Weight = 0.28475368084538627R
        '
        'Ten_khoa
        '
        Me.Ten_khoa.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Ten_khoa.Name = "Ten_khoa"
        Me.Ten_khoa.StylePriority.UseBorders = False
        Me.Ten_khoa.StylePriority.UseTextAlignment = False
        Me.Ten_khoa.Text = "Ten_khoa"
        Me.Ten_khoa.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Ten_khoa.Weight = 2.715246446271866R
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.PageHeader.HeightF = 52.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'XrTable1
        '
        Me.XrTable1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(9.999998!, 0.0!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1, Me.XrTableRow2})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(1079.0!, 52.0!)
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UseTextAlignment = False
        Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell2, Me.XrTableCell7, Me.XrTableCell4, Me.XrTableCell5, Me.XrTableCell3})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.StylePriority.UseBorders = False
        Me.XrTableCell1.StylePriority.UseTextAlignment = False
        Me.XrTableCell1.Text = "STT"
        Me.XrTableCell1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        Me.XrTableCell1.Weight = 0.3750000000000001R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.StylePriority.UseBorders = False
        Me.XrTableCell2.StylePriority.UseTextAlignment = False
        Me.XrTableCell2.Text = "Ngành nghề (lớp)"
        Me.XrTableCell2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        Me.XrTableCell2.Weight = 2.0849999999999986R
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Text = "Sĩ số"
        Me.XrTableCell7.Weight = 0.6387499999999995R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Text = "Học tập"
        Me.XrTableCell4.Weight = 3.3R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Text = "Hạnh kiểm"
        Me.XrTableCell5.Weight = 3.2999999999999994R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.StylePriority.UseBorders = False
        Me.XrTableCell3.StylePriority.UseTextAlignment = False
        Me.XrTableCell3.Text = "Ghi chú"
        Me.XrTableCell3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        Me.XrTableCell3.Weight = 1.09125R
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell8, Me.XrTableCell9, Me.XrTableCell10, Me.XrTableCell17, Me.XrTableCell15, Me.XrTableCell6, Me.XrTableCell16, Me.XrTableCell11, Me.XrTableCell18, Me.XrTableCell12, Me.ffff, Me.XrTableCell20, Me.XrTableCell24, Me.XrTableCell19, Me.XrTableCell21, Me.XrTableCell22, Me.XrTableCell13, Me.XrTableCell14})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.StylePriority.UseBorders = False
        Me.XrTableCell8.Weight = 0.3750000000000001R
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.StylePriority.UseBorders = False
        Me.XrTableCell9.Weight = 2.084999694824219R
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Weight = 0.6387503051757812R
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.Text = "XS"
        Me.XrTableCell17.Weight = 0.47150001525878904R
        '
        'XrTableCell15
        '
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.Text = "G"
        Me.XrTableCell15.Weight = 0.47150001525878904R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Text = "K"
        Me.XrTableCell6.Weight = 0.47150001525878893R
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.Text = "TBK"
        Me.XrTableCell16.Weight = 0.47150001525878904R
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Text = "TB"
        Me.XrTableCell11.Weight = 0.47150001525878904R
        '
        'XrTableCell18
        '
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.Text = "Y"
        Me.XrTableCell18.Weight = 0.47150001525878904R
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Text = "K"
        Me.XrTableCell12.Weight = 0.471500015258789R
        '
        'ffff
        '
        Me.ffff.Name = "ffff"
        Me.ffff.Text = "XS"
        Me.ffff.Weight = 0.47150002479553216R
        '
        'XrTableCell20
        '
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.Text = "T"
        Me.XrTableCell20.Weight = 0.4715000247955322R
        '
        'XrTableCell24
        '
        Me.XrTableCell24.Name = "XrTableCell24"
        Me.XrTableCell24.Text = "K"
        Me.XrTableCell24.Weight = 0.4715000247955322R
        '
        'XrTableCell19
        '
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.Text = "TBK"
        Me.XrTableCell19.Weight = 0.4715000247955322R
        '
        'XrTableCell21
        '
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.Text = "TB"
        Me.XrTableCell21.Weight = 0.4715000343322753R
        '
        'XrTableCell22
        '
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.Text = "Y"
        Me.XrTableCell22.Weight = 0.47150002479553216R
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Text = "K"
        Me.XrTableCell13.Weight = 0.47150002479553216R
        '
        'XrTableCell14
        '
        Me.XrTableCell14.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.StylePriority.UseBorders = False
        Me.XrTableCell14.Weight = 1.090249710083008R
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Tieu_de_noi_ky, Me.Tieu_de_nguoi_ky4, Me.Tieu_de_chuc_danh4, Me.Tieu_de_nguoi_ky3, Me.Tieu_de_chuc_danh3, Me.Tieu_de_nguoi_ky2, Me.Tieu_de_chuc_danh2, Me.Tieu_de_nguoi_ky1, Me.Tieu_de_chuc_danh1, Me.XrTable5})
        Me.ReportFooter.HeightF = 266.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Tieu_de_noi_ky
        '
        Me.Tieu_de_noi_ky.Font = New System.Drawing.Font("Times New Roman", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.Tieu_de_noi_ky.LocationFloat = New DevExpress.Utils.PointFloat(764.5671!, 85.5!)
        Me.Tieu_de_noi_ky.Name = "Tieu_de_noi_ky"
        Me.Tieu_de_noi_ky.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_noi_ky.SizeF = New System.Drawing.SizeF(323.4329!, 23.00002!)
        Me.Tieu_de_noi_ky.StylePriority.UseFont = False
        Me.Tieu_de_noi_ky.StylePriority.UseTextAlignment = False
        Me.Tieu_de_noi_ky.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_nguoi_ky4
        '
        Me.Tieu_de_nguoi_ky4.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_nguoi_ky4.LocationFloat = New DevExpress.Utils.PointFloat(843.3746!, 233.2083!)
        Me.Tieu_de_nguoi_ky4.Name = "Tieu_de_nguoi_ky4"
        Me.Tieu_de_nguoi_ky4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_nguoi_ky4.SizeF = New System.Drawing.SizeF(233.3333!, 23.0!)
        Me.Tieu_de_nguoi_ky4.StylePriority.UseFont = False
        Me.Tieu_de_nguoi_ky4.StylePriority.UseTextAlignment = False
        Me.Tieu_de_nguoi_ky4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_chuc_danh4
        '
        Me.Tieu_de_chuc_danh4.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_chuc_danh4.LocationFloat = New DevExpress.Utils.PointFloat(854.6666!, 117.7917!)
        Me.Tieu_de_chuc_danh4.Name = "Tieu_de_chuc_danh4"
        Me.Tieu_de_chuc_danh4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_chuc_danh4.SizeF = New System.Drawing.SizeF(233.3333!, 23.0!)
        Me.Tieu_de_chuc_danh4.StylePriority.UseFont = False
        Me.Tieu_de_chuc_danh4.StylePriority.UseTextAlignment = False
        Me.Tieu_de_chuc_danh4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_nguoi_ky3
        '
        Me.Tieu_de_nguoi_ky3.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_nguoi_ky3.LocationFloat = New DevExpress.Utils.PointFloat(554.6248!, 233.2083!)
        Me.Tieu_de_nguoi_ky3.Name = "Tieu_de_nguoi_ky3"
        Me.Tieu_de_nguoi_ky3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_nguoi_ky3.SizeF = New System.Drawing.SizeF(233.3333!, 23.0!)
        Me.Tieu_de_nguoi_ky3.StylePriority.UseFont = False
        Me.Tieu_de_nguoi_ky3.StylePriority.UseTextAlignment = False
        Me.Tieu_de_nguoi_ky3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_chuc_danh3
        '
        Me.Tieu_de_chuc_danh3.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_chuc_danh3.LocationFloat = New DevExpress.Utils.PointFloat(554.6248!, 117.7917!)
        Me.Tieu_de_chuc_danh3.Name = "Tieu_de_chuc_danh3"
        Me.Tieu_de_chuc_danh3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_chuc_danh3.SizeF = New System.Drawing.SizeF(233.3333!, 23.0!)
        Me.Tieu_de_chuc_danh3.StylePriority.UseFont = False
        Me.Tieu_de_chuc_danh3.StylePriority.UseTextAlignment = False
        Me.Tieu_de_chuc_danh3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_nguoi_ky2
        '
        Me.Tieu_de_nguoi_ky2.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_nguoi_ky2.LocationFloat = New DevExpress.Utils.PointFloat(297.7499!, 233.2083!)
        Me.Tieu_de_nguoi_ky2.Name = "Tieu_de_nguoi_ky2"
        Me.Tieu_de_nguoi_ky2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_nguoi_ky2.SizeF = New System.Drawing.SizeF(233.3333!, 23.0!)
        Me.Tieu_de_nguoi_ky2.StylePriority.UseFont = False
        Me.Tieu_de_nguoi_ky2.StylePriority.UseTextAlignment = False
        Me.Tieu_de_nguoi_ky2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_chuc_danh2
        '
        Me.Tieu_de_chuc_danh2.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_chuc_danh2.LocationFloat = New DevExpress.Utils.PointFloat(297.7499!, 117.7917!)
        Me.Tieu_de_chuc_danh2.Name = "Tieu_de_chuc_danh2"
        Me.Tieu_de_chuc_danh2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_chuc_danh2.SizeF = New System.Drawing.SizeF(233.3333!, 23.0!)
        Me.Tieu_de_chuc_danh2.StylePriority.UseFont = False
        Me.Tieu_de_chuc_danh2.StylePriority.UseTextAlignment = False
        Me.Tieu_de_chuc_danh2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_nguoi_ky1
        '
        Me.Tieu_de_nguoi_ky1.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_nguoi_ky1.LocationFloat = New DevExpress.Utils.PointFloat(8.99996!, 233.2083!)
        Me.Tieu_de_nguoi_ky1.Name = "Tieu_de_nguoi_ky1"
        Me.Tieu_de_nguoi_ky1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_nguoi_ky1.SizeF = New System.Drawing.SizeF(233.3333!, 23.0!)
        Me.Tieu_de_nguoi_ky1.StylePriority.UseFont = False
        Me.Tieu_de_nguoi_ky1.StylePriority.UseTextAlignment = False
        Me.Tieu_de_nguoi_ky1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_chuc_danh1
        '
        Me.Tieu_de_chuc_danh1.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_chuc_danh1.LocationFloat = New DevExpress.Utils.PointFloat(10.00022!, 117.7917!)
        Me.Tieu_de_chuc_danh1.Name = "Tieu_de_chuc_danh1"
        Me.Tieu_de_chuc_danh1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_chuc_danh1.SizeF = New System.Drawing.SizeF(233.3333!, 23.0!)
        Me.Tieu_de_chuc_danh1.StylePriority.UseFont = False
        Me.Tieu_de_chuc_danh1.StylePriority.UseTextAlignment = False
        Me.Tieu_de_chuc_danh1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTable5
        '
        Me.XrTable5.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable5.Font = New System.Drawing.Font("Times New Roman", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.XrTable5.LocationFloat = New DevExpress.Utils.PointFloat(10.00021!, 0.0!)
        Me.XrTable5.Name = "XrTable5"
        Me.XrTable5.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow6, Me.XrTableRow5})
        Me.XrTable5.SizeF = New System.Drawing.SizeF(1079.0!, 50.0!)
        Me.XrTable5.StylePriority.UseBorders = False
        Me.XrTable5.StylePriority.UseFont = False
        Me.XrTable5.StylePriority.UseTextAlignment = False
        Me.XrTable5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell61, Me.Tong_si_so, Me.Tong_XS, Me.Tong_Gioi, Me.Tong_Kha, Me.Tong_TBK, Me.Tong_TB, Me.Tong_Yeu, Me.Tong_Kem, Me.Tong_HK_XS, Me.Tong_HK_Gioi, Me.Tong_HK_Kha, Me.Tong_HK_TBK, Me.Tong_HK_TB, Me.Tong_HK_Yeu, Me.Tong_HK_Kem, Me.XrTableCell77})
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Weight = 1.0R
        '
        'XrTableCell61
        '
        Me.XrTableCell61.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell61.Name = "XrTableCell61"
        Me.XrTableCell61.StylePriority.UseBorders = False
        Me.XrTableCell61.StylePriority.UseTextAlignment = False
        Me.XrTableCell61.Text = "Tổng"
        Me.XrTableCell61.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        Me.XrTableCell61.Weight = 0.684600950721534R
        '
        'Tong_si_so
        '
        Me.Tong_si_so.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.Tong_si_so.Name = "Tong_si_so"
        Me.Tong_si_so.StylePriority.UseBorders = False
        Me.Tong_si_so.StylePriority.UseTextAlignment = False
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.Tong_si_so.Summary = XrSummary2
        Me.Tong_si_so.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        Me.Tong_si_so.Weight = 0.17775985813913908R
        '
        'Tong_XS
        '
        Me.Tong_XS.Name = "Tong_XS"
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.Tong_XS.Summary = XrSummary3
        Me.Tong_XS.Weight = 0.1312151072016154R
        '
        'Tong_Gioi
        '
        Me.Tong_Gioi.Name = "Tong_Gioi"
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.Tong_Gioi.Summary = XrSummary4
        Me.Tong_Gioi.Weight = 0.13121518682191113R
        '
        'Tong_Kha
        '
        Me.Tong_Kha.Name = "Tong_Kha"
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.Tong_Kha.Summary = XrSummary5
        Me.Tong_Kha.Weight = 0.13121493203696488R
        '
        'Tong_TBK
        '
        Me.Tong_TBK.Name = "Tong_TBK"
        XrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.Tong_TBK.Summary = XrSummary6
        Me.Tong_TBK.Weight = 0.1312152717502265R
        '
        'Tong_TB
        '
        Me.Tong_TB.Name = "Tong_TB"
        XrSummary7.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.Tong_TB.Summary = XrSummary7
        Me.Tong_TB.Weight = 0.13121527175022651R
        '
        'Tong_Yeu
        '
        Me.Tong_Yeu.Name = "Tong_Yeu"
        XrSummary8.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.Tong_Yeu.Summary = XrSummary8
        Me.Tong_Yeu.Weight = 0.13121561146348812R
        '
        'Tong_Kem
        '
        Me.Tong_Kem.Name = "Tong_Kem"
        XrSummary9.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.Tong_Kem.Summary = XrSummary9
        Me.Tong_Kem.Weight = 0.13121527175022646R
        '
        'Tong_HK_XS
        '
        Me.Tong_HK_XS.Name = "Tong_HK_XS"
        XrSummary10.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.Tong_HK_XS.Summary = XrSummary10
        Me.Tong_HK_XS.Weight = 0.13121510189359564R
        '
        'Tong_HK_Gioi
        '
        Me.Tong_HK_Gioi.Name = "Tong_HK_Gioi"
        XrSummary11.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.Tong_HK_Gioi.Summary = XrSummary11
        Me.Tong_HK_Gioi.Weight = 0.13121510189359564R
        '
        'Tong_HK_Kha
        '
        Me.Tong_HK_Kha.Name = "Tong_HK_Kha"
        XrSummary12.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.Tong_HK_Kha.Summary = XrSummary12
        Me.Tong_HK_Kha.Weight = 0.1312157866281387R
        '
        'Tong_HK_TBK
        '
        Me.Tong_HK_TBK.Name = "Tong_HK_TBK"
        XrSummary13.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.Tong_HK_TBK.Summary = XrSummary13
        Me.Tong_HK_TBK.Weight = 0.13121508066151688R
        '
        'Tong_HK_TB
        '
        Me.Tong_HK_TB.Name = "Tong_HK_TB"
        XrSummary14.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.Tong_HK_TB.Summary = XrSummary14
        Me.Tong_HK_TB.Weight = 0.1312150926045612R
        '
        'Tong_HK_Yeu
        '
        Me.Tong_HK_Yeu.Name = "Tong_HK_Yeu"
        XrSummary15.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.Tong_HK_Yeu.Summary = XrSummary15
        Me.Tong_HK_Yeu.Weight = 0.1312150926045612R
        '
        'Tong_HK_Kem
        '
        Me.Tong_HK_Kem.Name = "Tong_HK_Kem"
        XrSummary16.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.Tong_HK_Kem.Summary = XrSummary16
        Me.Tong_HK_Kem.Weight = 0.13093635787339836R
        '
        'XrTableCell77
        '
        Me.XrTableCell77.Name = "XrTableCell77"
        Me.XrTableCell77.Weight = 0.3036878552445273R
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell23, Me.XrTableCell27, Me.PT_xs, Me.PT_Gioi, Me.PT_Kha, Me.PT_TBKha, Me.PT_TB, Me.PT_Yeu, Me.PT_Kem, Me.PT_XS_HK, Me.PT_Gioi_HK, Me.PT_Kha_HK, Me.PT_TBKha_HK, Me.PT_TB_HK, Me.PT_Yeu_HK, Me.PT_Kem_HK, Me.XrTableCell43})
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Weight = 1.0R
        '
        'XrTableCell23
        '
        Me.XrTableCell23.Name = "XrTableCell23"
        Me.XrTableCell23.StylePriority.UseTextAlignment = False
        Me.XrTableCell23.Text = "tất cả :"
        Me.XrTableCell23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell23.Weight = 0.684600950721534R
        '
        'XrTableCell27
        '
        Me.XrTableCell27.Name = "XrTableCell27"
        Me.XrTableCell27.Weight = 0.17775985813913908R
        '
        'PT_xs
        '
        Me.PT_xs.Name = "PT_xs"
        Me.PT_xs.Weight = 0.1312151072016154R
        '
        'PT_Gioi
        '
        Me.PT_Gioi.Name = "PT_Gioi"
        Me.PT_Gioi.Weight = 0.13121518682191113R
        '
        'PT_Kha
        '
        Me.PT_Kha.Name = "PT_Kha"
        Me.PT_Kha.Weight = 0.13121493203696488R
        '
        'PT_TBKha
        '
        Me.PT_TBKha.Name = "PT_TBKha"
        Me.PT_TBKha.Weight = 0.1312152717502265R
        '
        'PT_TB
        '
        Me.PT_TB.Name = "PT_TB"
        Me.PT_TB.Weight = 0.13121527175022651R
        '
        'PT_Yeu
        '
        Me.PT_Yeu.Name = "PT_Yeu"
        Me.PT_Yeu.Weight = 0.13121561146348812R
        '
        'PT_Kem
        '
        Me.PT_Kem.Name = "PT_Kem"
        Me.PT_Kem.Weight = 0.13121527175022646R
        '
        'PT_XS_HK
        '
        Me.PT_XS_HK.Name = "PT_XS_HK"
        Me.PT_XS_HK.Weight = 0.13121510189359564R
        '
        'PT_Gioi_HK
        '
        Me.PT_Gioi_HK.Name = "PT_Gioi_HK"
        Me.PT_Gioi_HK.Weight = 0.13121510189359564R
        '
        'PT_Kha_HK
        '
        Me.PT_Kha_HK.Name = "PT_Kha_HK"
        Me.PT_Kha_HK.Weight = 0.1312157866281387R
        '
        'PT_TBKha_HK
        '
        Me.PT_TBKha_HK.Name = "PT_TBKha_HK"
        Me.PT_TBKha_HK.Weight = 0.13121508066151688R
        '
        'PT_TB_HK
        '
        Me.PT_TB_HK.Name = "PT_TB_HK"
        Me.PT_TB_HK.Weight = 0.1312150926045612R
        '
        'PT_Yeu_HK
        '
        Me.PT_Yeu_HK.Name = "PT_Yeu_HK"
        Me.PT_Yeu_HK.Weight = 0.1312150926045612R
        '
        'PT_Kem_HK
        '
        Me.PT_Kem_HK.Name = "PT_Kem_HK"
        Me.PT_Kem_HK.Weight = 0.13093635787339836R
        '
        'XrTableCell43
        '
        Me.XrTableCell43.Name = "XrTableCell43"
        Me.XrTableCell43.Weight = 0.3036878552445273R
        '
        'PageFooter
        '
        Me.PageFooter.Name = "PageFooter"
        '
        'rpt_ThongKeKetQuaHocTap_RenLuyen_Ky
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.GroupHeader1, Me.PageHeader, Me.ReportFooter, Me.PageFooter})
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(46, 25, 29, 32)
        Me.PageHeight = 827
        Me.PageWidth = 1169
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Version = "10.1"
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents Tieu_de_bao_cao1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ten_truong As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ten_bo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents Tieu_de_bao_cao_2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ffff As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell24 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell21 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell22 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell25 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ten_khoa As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell26 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ten_lop As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Si_so As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Kha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Yeu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell28 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xs As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Gioi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TBK As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TB As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Kem As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents HK_XS As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents HK_Gioi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents HK_Kha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents HK_TBK As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents HK_TB As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents HK_Yeu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents HK_Kem As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrTable5 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow6 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell61 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_si_so As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_XS As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_Gioi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_Kha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_TBK As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_TB As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_Yeu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_Kem As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_HK_XS As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_HK_Gioi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_HK_Kha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_HK_TBK As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_HK_TB As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_HK_Yeu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_HK_Kem As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell77 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tieu_de_nguoi_ky1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_chuc_danh1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_nguoi_ky4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_chuc_danh4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_nguoi_ky3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_chuc_danh3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_nguoi_ky2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_chuc_danh2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_noi_ky As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableRow5 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell23 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell27 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents PT_xs As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents PT_Gioi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents PT_Kha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents PT_TBKha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents PT_TB As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents PT_Yeu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents PT_Kem As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents PT_XS_HK As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents PT_Gioi_HK As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents PT_Kha_HK As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents PT_TBKha_HK As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents PT_TB_HK As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents PT_Yeu_HK As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents PT_Kem_HK As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell43 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
End Class
