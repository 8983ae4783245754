<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptHocBongKhenThuong
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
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
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.Ten_khoa = New DevExpress.XtraReports.UI.XRTableCell()
        Me.HK1_HBKha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.HK1_HBGioi = New DevExpress.XtraReports.UI.XRTableCell()
        Me.HK1_HBXS = New DevExpress.XtraReports.UI.XRTableCell()
        Me.HK2_HBKha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.HK2_HBGioi = New DevExpress.XtraReports.UI.XRTableCell()
        Me.HK2_HBXS = New DevExpress.XtraReports.UI.XRTableCell()
        Me.KT_Kha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.KT_Gioi = New DevExpress.XtraReports.UI.XRTableCell()
        Me.KT_XS = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ghi_chu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Nam_hoc = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tong_KhenThuong = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tong_HB = New DevExpress.XtraReports.UI.XRLabel()
        Me.SL_Kha = New DevExpress.XtraReports.UI.XRLabel()
        Me.Sl_Gioi = New DevExpress.XtraReports.UI.XRLabel()
        Me.SL_XS = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel30 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel29 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel28 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel27 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel26 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.SHK1_Kha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.SHK1_Gioi = New DevExpress.XtraReports.UI.XRTableCell()
        Me.SHK1_XS = New DevExpress.XtraReports.UI.XRTableCell()
        Me.SHK2_Kha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.SHK2_Gioi = New DevExpress.XtraReports.UI.XRTableCell()
        Me.SHK2_XS = New DevExpress.XtraReports.UI.XRTableCell()
        Me.SKT_Kha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.SKT_Gioi = New DevExpress.XtraReports.UI.XRTableCell()
        Me.SKT_XuatSac = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_noi_ky = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ten_truong = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ten_bo = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.Tieu_de_nguoi_ki_1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_chuc_danh_1 = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        Me.Detail.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Detail.HeightF = 25.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.StylePriority.UseBorderColor = False
        Me.Detail.StylePriority.UseBorders = False
        Me.Detail.StylePriority.UseFont = False
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable2
        '
        Me.XrTable2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(1102.0!, 25.0!)
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseTextAlignment = False
        Me.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.Ten_khoa, Me.HK1_HBKha, Me.HK1_HBGioi, Me.HK1_HBXS, Me.HK2_HBKha, Me.HK2_HBGioi, Me.HK2_HBXS, Me.KT_Kha, Me.KT_Gioi, Me.KT_XS, Me.Ghi_chu})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Weight = 1.0R
        '
        'Ten_khoa
        '
        Me.Ten_khoa.Name = "Ten_khoa"
        Me.Ten_khoa.Weight = 0.61947597017040425R
        '
        'HK1_HBKha
        '
        Me.HK1_HBKha.Name = "HK1_HBKha"
        Me.HK1_HBKha.Weight = 0.19211627297532669R
        '
        'HK1_HBGioi
        '
        Me.HK1_HBGioi.Name = "HK1_HBGioi"
        Me.HK1_HBGioi.Weight = 0.2029265552649937R
        '
        'HK1_HBXS
        '
        Me.HK1_HBXS.Name = "HK1_HBXS"
        Me.HK1_HBXS.Weight = 0.27630055890556937R
        '
        'HK2_HBKha
        '
        Me.HK2_HBKha.Name = "HK2_HBKha"
        Me.HK2_HBKha.Weight = 0.211572471674089R
        '
        'HK2_HBGioi
        '
        Me.HK2_HBGioi.Name = "HK2_HBGioi"
        Me.HK2_HBGioi.Weight = 0.20524411229572304R
        '
        'HK2_HBXS
        '
        Me.HK2_HBXS.Name = "HK2_HBXS"
        Me.HK2_HBXS.Weight = 0.28189533476642353R
        '
        'KT_Kha
        '
        Me.KT_Kha.Name = "KT_Kha"
        Me.KT_Kha.Weight = 0.1728669161388863R
        '
        'KT_Gioi
        '
        Me.KT_Gioi.Name = "KT_Gioi"
        Me.KT_Gioi.Weight = 0.23755651556811409R
        '
        'KT_XS
        '
        Me.KT_XS.Name = "KT_XS"
        Me.KT_XS.Weight = 0.21813870106636993R
        '
        'Ghi_chu
        '
        Me.Ghi_chu.Name = "Ghi_chu"
        Me.Ghi_chu.Weight = 0.38190659117409937R
        '
        'Nam_hoc
        '
        Me.Nam_hoc.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Nam_hoc.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Nam_hoc.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 158.5!)
        Me.Nam_hoc.Name = "Nam_hoc"
        Me.Nam_hoc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Nam_hoc.SizeF = New System.Drawing.SizeF(1102.0!, 23.0!)
        Me.Nam_hoc.StylePriority.UseBorders = False
        Me.Nam_hoc.StylePriority.UseFont = False
        Me.Nam_hoc.StylePriority.UseTextAlignment = False
        Me.Nam_hoc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tong_KhenThuong
        '
        Me.Tong_KhenThuong.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Tong_KhenThuong.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.Tong_KhenThuong.LocationFloat = New DevExpress.Utils.PointFloat(335.855!, 129.1669!)
        Me.Tong_KhenThuong.Name = "Tong_KhenThuong"
        Me.Tong_KhenThuong.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tong_KhenThuong.SizeF = New System.Drawing.SizeF(72.34549!, 23.00002!)
        Me.Tong_KhenThuong.StylePriority.UseBorders = False
        Me.Tong_KhenThuong.StylePriority.UseFont = False
        Me.Tong_KhenThuong.StylePriority.UseTextAlignment = False
        Me.Tong_KhenThuong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Tong_HB
        '
        Me.Tong_HB.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Tong_HB.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.Tong_HB.LocationFloat = New DevExpress.Utils.PointFloat(335.8549!, 37.16685!)
        Me.Tong_HB.Name = "Tong_HB"
        Me.Tong_HB.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tong_HB.SizeF = New System.Drawing.SizeF(72.34555!, 23.00002!)
        Me.Tong_HB.StylePriority.UseBorders = False
        Me.Tong_HB.StylePriority.UseFont = False
        Me.Tong_HB.StylePriority.UseTextAlignment = False
        Me.Tong_HB.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'SL_Kha
        '
        Me.SL_Kha.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.SL_Kha.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.SL_Kha.LocationFloat = New DevExpress.Utils.PointFloat(335.8549!, 106.1669!)
        Me.SL_Kha.Name = "SL_Kha"
        Me.SL_Kha.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.SL_Kha.SizeF = New System.Drawing.SizeF(72.34561!, 23.0!)
        Me.SL_Kha.StylePriority.UseBorders = False
        Me.SL_Kha.StylePriority.UseFont = False
        Me.SL_Kha.StylePriority.UseTextAlignment = False
        Me.SL_Kha.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Sl_Gioi
        '
        Me.Sl_Gioi.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Sl_Gioi.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.Sl_Gioi.LocationFloat = New DevExpress.Utils.PointFloat(335.8549!, 83.16695!)
        Me.Sl_Gioi.Name = "Sl_Gioi"
        Me.Sl_Gioi.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Sl_Gioi.SizeF = New System.Drawing.SizeF(72.34558!, 23.00006!)
        Me.Sl_Gioi.StylePriority.UseBorders = False
        Me.Sl_Gioi.StylePriority.UseFont = False
        Me.Sl_Gioi.StylePriority.UseTextAlignment = False
        Me.Sl_Gioi.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'SL_XS
        '
        Me.SL_XS.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.SL_XS.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.SL_XS.LocationFloat = New DevExpress.Utils.PointFloat(335.8549!, 60.16687!)
        Me.SL_XS.Name = "SL_XS"
        Me.SL_XS.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.SL_XS.SizeF = New System.Drawing.SizeF(72.34561!, 23.0!)
        Me.SL_XS.StylePriority.UseBorders = False
        Me.SL_XS.StylePriority.UseFont = False
        Me.SL_XS.StylePriority.UseTextAlignment = False
        Me.SL_XS.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel30
        '
        Me.XrLabel30.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel30.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel30.LocationFloat = New DevExpress.Utils.PointFloat(26.04189!, 129.1668!)
        Me.XrLabel30.Name = "XrLabel30"
        Me.XrLabel30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel30.SizeF = New System.Drawing.SizeF(309.813!, 23.00002!)
        Me.XrLabel30.StylePriority.UseBorders = False
        Me.XrLabel30.StylePriority.UseFont = False
        Me.XrLabel30.StylePriority.UseTextAlignment = False
        Me.XrLabel30.Text = "- Số sinh viên được khen thưởng"
        Me.XrLabel30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel29
        '
        Me.XrLabel29.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel29.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel29.LocationFloat = New DevExpress.Utils.PointFloat(26.04183!, 37.16685!)
        Me.XrLabel29.Name = "XrLabel29"
        Me.XrLabel29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel29.SizeF = New System.Drawing.SizeF(309.813!, 23.00002!)
        Me.XrLabel29.StylePriority.UseBorders = False
        Me.XrLabel29.StylePriority.UseFont = False
        Me.XrLabel29.StylePriority.UseTextAlignment = False
        Me.XrLabel29.Text = "- Số sinh viên đạt học bổng: "
        Me.XrLabel29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel28
        '
        Me.XrLabel28.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel28.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.XrLabel28.LocationFloat = New DevExpress.Utils.PointFloat(26.04183!, 106.1669!)
        Me.XrLabel28.Name = "XrLabel28"
        Me.XrLabel28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel28.SizeF = New System.Drawing.SizeF(309.813!, 23.00002!)
        Me.XrLabel28.StylePriority.UseBorders = False
        Me.XrLabel28.StylePriority.UseFont = False
        Me.XrLabel28.StylePriority.UseTextAlignment = False
        Me.XrLabel28.Text = " Số sinh viên đạt học bổng loại Khá: "
        Me.XrLabel28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel27
        '
        Me.XrLabel27.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel27.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.XrLabel27.LocationFloat = New DevExpress.Utils.PointFloat(26.04189!, 83.16695!)
        Me.XrLabel27.Name = "XrLabel27"
        Me.XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel27.SizeF = New System.Drawing.SizeF(309.813!, 23.00002!)
        Me.XrLabel27.StylePriority.UseBorders = False
        Me.XrLabel27.StylePriority.UseFont = False
        Me.XrLabel27.StylePriority.UseTextAlignment = False
        Me.XrLabel27.Text = " Số sinh viên đạt học bổng loại Giỏi: "
        Me.XrLabel27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel26
        '
        Me.XrLabel26.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel26.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.XrLabel26.LocationFloat = New DevExpress.Utils.PointFloat(26.04189!, 60.16687!)
        Me.XrLabel26.Name = "XrLabel26"
        Me.XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel26.SizeF = New System.Drawing.SizeF(309.813!, 23.00002!)
        Me.XrLabel26.StylePriority.UseBorders = False
        Me.XrLabel26.StylePriority.UseFont = False
        Me.XrLabel26.StylePriority.UseTextAlignment = False
        Me.XrLabel26.Text = " Số sinh viên đạt học bổng loại Xuất sắc: "
        Me.XrLabel26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTable3
        '
        Me.XrTable3.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable3.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4})
        Me.XrTable3.SizeF = New System.Drawing.SizeF(1102.0!, 25.0!)
        Me.XrTable3.StylePriority.UseBorders = False
        Me.XrTable3.StylePriority.UseFont = False
        Me.XrTable3.StylePriority.UseTextAlignment = False
        Me.XrTable3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell14, Me.SHK1_Kha, Me.SHK1_Gioi, Me.SHK1_XS, Me.SHK2_Kha, Me.SHK2_Gioi, Me.SHK2_XS, Me.SKT_Kha, Me.SKT_Gioi, Me.SKT_XuatSac, Me.XrTableCell21})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Weight = 1.0R
        '
        'XrTableCell14
        '
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.StylePriority.UseTextAlignment = False
        Me.XrTableCell14.Text = "Toàn trường"
        Me.XrTableCell14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell14.Weight = 0.61947597017040425R
        '
        'SHK1_Kha
        '
        Me.SHK1_Kha.Name = "SHK1_Kha"
        Me.SHK1_Kha.StylePriority.UseTextAlignment = False
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.SHK1_Kha.Summary = XrSummary1
        Me.SHK1_Kha.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.SHK1_Kha.Weight = 0.19211661449749173R
        '
        'SHK1_Gioi
        '
        Me.SHK1_Gioi.Name = "SHK1_Gioi"
        Me.SHK1_Gioi.StylePriority.UseTextAlignment = False
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.SHK1_Gioi.Summary = XrSummary2
        Me.SHK1_Gioi.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.SHK1_Gioi.Weight = 0.20292630471146111R
        '
        'SHK1_XS
        '
        Me.SHK1_XS.Name = "SHK1_XS"
        Me.SHK1_XS.StylePriority.UseTextAlignment = False
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.SHK1_XS.Summary = XrSummary3
        Me.SHK1_XS.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.SHK1_XS.Weight = 0.2763003381184059R
        '
        'SHK2_Kha
        '
        Me.SHK2_Kha.Name = "SHK2_Kha"
        Me.SHK2_Kha.StylePriority.UseTextAlignment = False
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.SHK2_Kha.Summary = XrSummary4
        Me.SHK2_Kha.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.SHK2_Kha.Weight = 0.21157251894511353R
        '
        'SHK2_Gioi
        '
        Me.SHK2_Gioi.Name = "SHK2_Gioi"
        Me.SHK2_Gioi.StylePriority.UseTextAlignment = False
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.SHK2_Gioi.Summary = XrSummary5
        Me.SHK2_Gioi.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.SHK2_Gioi.Weight = 0.20524445542335623R
        '
        'SHK2_XS
        '
        Me.SHK2_XS.Name = "SHK2_XS"
        Me.SHK2_XS.StylePriority.UseTextAlignment = False
        XrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.SHK2_XS.Summary = XrSummary6
        Me.SHK2_XS.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.SHK2_XS.Weight = 0.2818951857018006R
        '
        'SKT_Kha
        '
        Me.SKT_Kha.Name = "SKT_Kha"
        Me.SKT_Kha.StylePriority.UseTextAlignment = False
        XrSummary7.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.SKT_Kha.Summary = XrSummary7
        Me.SKT_Kha.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.SKT_Kha.Weight = 0.17286719853491297R
        '
        'SKT_Gioi
        '
        Me.SKT_Gioi.Name = "SKT_Gioi"
        Me.SKT_Gioi.StylePriority.UseTextAlignment = False
        XrSummary8.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.SKT_Gioi.Summary = XrSummary8
        Me.SKT_Gioi.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.SKT_Gioi.Weight = 0.2375565889908755R
        '
        'SKT_XuatSac
        '
        Me.SKT_XuatSac.Name = "SKT_XuatSac"
        Me.SKT_XuatSac.StylePriority.UseTextAlignment = False
        XrSummary9.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.SKT_XuatSac.Summary = XrSummary9
        Me.SKT_XuatSac.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.SKT_XuatSac.Weight = 0.21813827064567926R
        '
        'XrTableCell21
        '
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.Weight = 0.38190655426049847R
        '
        'XrTable1
        '
        Me.XrTable1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 207.9583!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1, Me.XrTableRow2})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(1102.0!, 50.0!)
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell4, Me.XrTableCell1, Me.XrTableCell5, Me.XrTableCell2, Me.XrTableCell3})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.StylePriority.UseBorders = False
        Me.XrTableCell4.StylePriority.UseTextAlignment = False
        Me.XrTableCell4.Text = "Tên khoa"
        Me.XrTableCell4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        Me.XrTableCell4.Weight = 0.61947587202665642R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.StylePriority.UseFont = False
        Me.XrTableCell1.StylePriority.UseTextAlignment = False
        Me.XrTableCell1.Text = "Học kỳ I"
        Me.XrTableCell1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell1.Weight = 0.67134384329671359R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.StylePriority.UseFont = False
        Me.XrTableCell5.StylePriority.UseTextAlignment = False
        Me.XrTableCell5.Text = "Học kỳ II"
        Me.XrTableCell5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell5.Weight = 0.69871123933972818R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.StylePriority.UseFont = False
        Me.XrTableCell2.StylePriority.UseTextAlignment = False
        Me.XrTableCell2.Text = "Khen thưởng"
        Me.XrTableCell2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell2.Weight = 0.6285623045615749R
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
        Me.XrTableCell3.Weight = 0.38190674077532679R
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell6, Me.XrTableCell11, Me.XrTableCell17, Me.XrTableCell7, Me.XrTableCell12, Me.XrTableCell16, Me.XrTableCell8, Me.XrTableCell13, Me.XrTableCell15, Me.XrTableCell9, Me.XrTableCell10})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Weight = 0.61947594368203821R
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.StylePriority.UseTextAlignment = False
        Me.XrTableCell11.Text = "HB Khá"
        Me.XrTableCell11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell11.Weight = 0.19211652192096019R
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.StylePriority.UseTextAlignment = False
        Me.XrTableCell17.Text = "HB Giỏi"
        Me.XrTableCell17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell17.Weight = 0.20292638373600774R
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.StylePriority.UseTextAlignment = False
        Me.XrTableCell7.Text = "HB Xuất sắc"
        Me.XrTableCell7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell7.Weight = 0.27630088400692493R
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.StylePriority.UseTextAlignment = False
        Me.XrTableCell12.Text = "HB Khá"
        Me.XrTableCell12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell12.Weight = 0.21157184570915888R
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.StylePriority.UseTextAlignment = False
        Me.XrTableCell16.Text = "HB Giỏi"
        Me.XrTableCell16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell16.Weight = 0.20524428608080553R
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.StylePriority.UseTextAlignment = False
        Me.XrTableCell8.Text = "HB Xuất sắc"
        Me.XrTableCell8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell8.Weight = 0.28189540058838836R
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.StylePriority.UseTextAlignment = False
        Me.XrTableCell13.Text = "Khá"
        Me.XrTableCell13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell13.Weight = 0.17286705097074881R
        '
        'XrTableCell15
        '
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.StylePriority.UseTextAlignment = False
        Me.XrTableCell15.Text = "Giỏi"
        Me.XrTableCell15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell15.Weight = 0.23755669901974709R
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.StylePriority.UseTextAlignment = False
        Me.XrTableCell9.Text = "Xuất sắc"
        Me.XrTableCell9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell9.Weight = 0.21813799544153978R
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.StylePriority.UseTextAlignment = False
        Me.XrTableCell10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell10.Weight = 0.38190698884368062R
        '
        'XrLabel7
        '
        Me.XrLabel7.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel7.Font = New System.Drawing.Font("Times New Roman", 16.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 124.0417!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(1102.0!, 34.45833!)
        Me.XrLabel7.StylePriority.UseBorders = False
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "BẢNG TỔNG HỢP DỮ LIỆU HỌC BỔNG KHUYẾN KHÍCH HỌC TẬP, KHEN THƯỞNG  CỦA HSSV "
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_noi_ky
        '
        Me.Tieu_de_noi_ky.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Tieu_de_noi_ky.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Italic)
        Me.Tieu_de_noi_ky.LocationFloat = New DevExpress.Utils.PointFloat(728.875!, 74.04169!)
        Me.Tieu_de_noi_ky.Name = "Tieu_de_noi_ky"
        Me.Tieu_de_noi_ky.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_noi_ky.SizeF = New System.Drawing.SizeF(373.125!, 23.0!)
        Me.Tieu_de_noi_ky.StylePriority.UseBorders = False
        Me.Tieu_de_noi_ky.StylePriority.UseFont = False
        Me.Tieu_de_noi_ky.StylePriority.UseTextAlignment = False
        Me.Tieu_de_noi_ky.Text = "Tp.Hồ Chí Minh, ngày 30 tháng 11 năm 1993"
        Me.Tieu_de_noi_ky.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLine2
        '
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(71.875!, 56.99997!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(226.25!, 23.00002!)
        '
        'XrLine1
        '
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(810.125!, 34.00002!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(208.5417!, 23.00002!)
        '
        'XrLabel1
        '
        Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel1.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 46.00003!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(372.6667!, 23.0!)
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "BỘ LAO ĐỘNG THƯƠNG BINH VÀ XÃ HỘI"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_ten_truong
        '
        Me.Tieu_de_ten_truong.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Tieu_de_ten_truong.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_ten_truong.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 22.99995!)
        Me.Tieu_de_ten_truong.Name = "Tieu_de_ten_truong"
        Me.Tieu_de_ten_truong.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ten_truong.SizeF = New System.Drawing.SizeF(372.6666!, 23.0!)
        Me.Tieu_de_ten_truong.StylePriority.UseBorders = False
        Me.Tieu_de_ten_truong.StylePriority.UseFont = False
        Me.Tieu_de_ten_truong.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_truong.Text = "TRƯỜNG CAO ĐẲNG NGHỀ"
        Me.Tieu_de_ten_truong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel4
        '
        Me.XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(728.8748!, 0.0!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(373.1252!, 23.0!)
        Me.XrLabel4.StylePriority.UseBorders = False
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "CỘNG HOÀ XÃ HỘI CHỦ NGHĨA VIỆT NAM"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel5
        '
        Me.XrLabel5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel5.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(728.875!, 22.99995!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(373.125!, 23.0!)
        Me.XrLabel5.StylePriority.UseBorders = False
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "Độc lập - Tự do - Hạnh phúc"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_ten_bo
        '
        Me.Tieu_de_ten_bo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Tieu_de_ten_bo.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_ten_bo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.Tieu_de_ten_bo.Name = "Tieu_de_ten_bo"
        Me.Tieu_de_ten_bo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ten_bo.SizeF = New System.Drawing.SizeF(372.6666!, 23.0!)
        Me.Tieu_de_ten_bo.StylePriority.UseBorders = False
        Me.Tieu_de_ten_bo.StylePriority.UseFont = False
        Me.Tieu_de_ten_bo.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_bo.Text = "BÌNH MINH"
        Me.Tieu_de_ten_bo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 20.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 25.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1, Me.XrLabel4, Me.XrLabel7, Me.Tieu_de_noi_ky, Me.XrLine2, Me.XrLine1, Me.XrLabel1, Me.Tieu_de_ten_truong, Me.Tieu_de_ten_bo, Me.XrLabel5, Me.Nam_hoc})
        Me.PageHeader.HeightF = 257.9583!
        Me.PageHeader.Name = "PageHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Tieu_de_nguoi_ki_1, Me.XrLabel29, Me.XrLabel30, Me.SL_XS, Me.Sl_Gioi, Me.SL_Kha, Me.Tong_HB, Me.Tong_KhenThuong, Me.XrLabel26, Me.XrLabel27, Me.XrLabel28, Me.XrTable3, Me.Tieu_de_chuc_danh_1})
        Me.ReportFooter.HeightF = 304.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Tieu_de_nguoi_ki_1
        '
        Me.Tieu_de_nguoi_ki_1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Tieu_de_nguoi_ki_1.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_nguoi_ki_1.LocationFloat = New DevExpress.Utils.PointFloat(794.321!, 239.4169!)
        Me.Tieu_de_nguoi_ki_1.Name = "Tieu_de_nguoi_ki_1"
        Me.Tieu_de_nguoi_ki_1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_nguoi_ki_1.SizeF = New System.Drawing.SizeF(281.1666!, 23.0!)
        Me.Tieu_de_nguoi_ki_1.StylePriority.UseBorders = False
        Me.Tieu_de_nguoi_ki_1.StylePriority.UseFont = False
        Me.Tieu_de_nguoi_ki_1.StylePriority.UseTextAlignment = False
        Me.Tieu_de_nguoi_ki_1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_chuc_danh_1
        '
        Me.Tieu_de_chuc_danh_1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Tieu_de_chuc_danh_1.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_chuc_danh_1.LocationFloat = New DevExpress.Utils.PointFloat(794.3209!, 83.16695!)
        Me.Tieu_de_chuc_danh_1.Multiline = True
        Me.Tieu_de_chuc_danh_1.Name = "Tieu_de_chuc_danh_1"
        Me.Tieu_de_chuc_danh_1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_chuc_danh_1.SizeF = New System.Drawing.SizeF(281.1666!, 23.0!)
        Me.Tieu_de_chuc_danh_1.StylePriority.UseBorders = False
        Me.Tieu_de_chuc_danh_1.StylePriority.UseFont = False
        Me.Tieu_de_chuc_danh_1.StylePriority.UseTextAlignment = False
        Me.Tieu_de_chuc_danh_1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'rptHocBongKhenThuong
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.PageHeader, Me.ReportFooter})
        Me.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(25, 42, 20, 25)
        Me.PageHeight = 827
        Me.PageWidth = 1169
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Version = "10.1"
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents Tieu_de_ten_bo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ten_truong As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Tieu_de_noi_ky As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents Ten_khoa As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents HK2_HBXS As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ghi_chu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents HK1_HBKha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents HK1_HBXS As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents HK2_HBKha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents KT_Kha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents KT_XS As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents SHK1_Kha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents SHK1_XS As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell21 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel30 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel29 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel28 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel27 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel26 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tong_KhenThuong As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tong_HB As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents SL_Kha As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Sl_Gioi As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents SL_XS As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Nam_hoc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents HK1_HBGioi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents HK2_HBGioi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents KT_Gioi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents SHK1_Gioi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents SHK2_Kha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents SHK2_Gioi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents SHK2_XS As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents SKT_Kha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents SKT_Gioi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents SKT_XuatSac As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tieu_de_nguoi_ki_1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_chuc_danh_1 As DevExpress.XtraReports.UI.XRLabel
End Class
