<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptBangDiemRL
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
    Me.Tieu_de_nguoi_ki1 = New DevExpress.XtraReports.UI.XRLabel()
    Me.SL_Kem = New DevExpress.XtraReports.UI.XRLabel()
    Me.SL_Yeu = New DevExpress.XtraReports.UI.XRLabel()
    Me.SL_TB = New DevExpress.XtraReports.UI.XRLabel()
    Me.SL_TBK = New DevExpress.XtraReports.UI.XRLabel()
    Me.SL_Kha = New DevExpress.XtraReports.UI.XRLabel()
    Me.Sl_Tot = New DevExpress.XtraReports.UI.XRLabel()
    Me.SL_XS = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel32 = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel31 = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel30 = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel29 = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel28 = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel27 = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel26 = New DevExpress.XtraReports.UI.XRLabel()
    Me.Tieu_de_chuc_danh1 = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
    Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
    Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.Tong_diem = New DevExpress.XtraReports.UI.XRTableCell()
    Me.Tong_XL = New DevExpress.XtraReports.UI.XRTableCell()
    Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
    Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
    Me.Nam_hoc = New DevExpress.XtraReports.UI.XRTableCell()
    Me.Diem_HK1 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.XL_HK1 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.Diem_HK2 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.XL_HK2 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.Diem = New DevExpress.XtraReports.UI.XRTableCell()
    Me.XL = New DevExpress.XtraReports.UI.XRTableCell()
    Me.Ky_luat = New DevExpress.XtraReports.UI.XRTableCell()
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
    Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.Ten_he = New DevExpress.XtraReports.UI.XRLabel()
    Me.Khoa_hoc = New DevExpress.XtraReports.UI.XRLabel()
    Me.Ten_nganh = New DevExpress.XtraReports.UI.XRLabel()
    Me.Ten_lop = New DevExpress.XtraReports.UI.XRLabel()
    Me.Noi_sinh = New DevExpress.XtraReports.UI.XRLabel()
    Me.Ngay_sinh = New DevExpress.XtraReports.UI.XRLabel()
    Me.Ma_sv = New DevExpress.XtraReports.UI.XRLabel()
    Me.Ho_ten = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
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
    CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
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
    'Tieu_de_nguoi_ki1
    '
    Me.Tieu_de_nguoi_ki1.Borders = DevExpress.XtraPrinting.BorderSide.None
    Me.Tieu_de_nguoi_ki1.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
    Me.Tieu_de_nguoi_ki1.LocationFloat = New DevExpress.Utils.PointFloat(432.0416!, 334.0417!)
    Me.Tieu_de_nguoi_ki1.Name = "Tieu_de_nguoi_ki1"
    Me.Tieu_de_nguoi_ki1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.Tieu_de_nguoi_ki1.SizeF = New System.Drawing.SizeF(317.4583!, 23.0!)
    Me.Tieu_de_nguoi_ki1.StylePriority.UseBorders = False
    Me.Tieu_de_nguoi_ki1.StylePriority.UseFont = False
    Me.Tieu_de_nguoi_ki1.StylePriority.UseTextAlignment = False
    Me.Tieu_de_nguoi_ki1.Text = "TRƯỜNG CAO ĐẲNG NGHỀ"
    Me.Tieu_de_nguoi_ki1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
    '
    'SL_Kem
    '
    Me.SL_Kem.Borders = DevExpress.XtraPrinting.BorderSide.None
    Me.SL_Kem.Font = New System.Drawing.Font("Times New Roman", 13.0!)
    Me.SL_Kem.LocationFloat = New DevExpress.Utils.PointFloat(669.188!, 129.1668!)
    Me.SL_Kem.Name = "SL_Kem"
    Me.SL_Kem.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.SL_Kem.SizeF = New System.Drawing.SizeF(55.34222!, 23.0!)
    Me.SL_Kem.StylePriority.UseBorders = False
    Me.SL_Kem.StylePriority.UseFont = False
    Me.SL_Kem.StylePriority.UseTextAlignment = False
    Me.SL_Kem.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
    '
    'SL_Yeu
    '
    Me.SL_Yeu.Borders = DevExpress.XtraPrinting.BorderSide.None
    Me.SL_Yeu.Font = New System.Drawing.Font("Times New Roman", 13.0!)
    Me.SL_Yeu.LocationFloat = New DevExpress.Utils.PointFloat(669.188!, 106.1668!)
    Me.SL_Yeu.Name = "SL_Yeu"
    Me.SL_Yeu.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.SL_Yeu.SizeF = New System.Drawing.SizeF(55.34225!, 23.0!)
    Me.SL_Yeu.StylePriority.UseBorders = False
    Me.SL_Yeu.StylePriority.UseFont = False
    Me.SL_Yeu.StylePriority.UseTextAlignment = False
    Me.SL_Yeu.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
    '
    'SL_TB
    '
    Me.SL_TB.Borders = DevExpress.XtraPrinting.BorderSide.None
    Me.SL_TB.Font = New System.Drawing.Font("Times New Roman", 13.0!)
    Me.SL_TB.LocationFloat = New DevExpress.Utils.PointFloat(669.188!, 83.16689!)
    Me.SL_TB.Name = "SL_TB"
    Me.SL_TB.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.SL_TB.SizeF = New System.Drawing.SizeF(55.34225!, 23.0!)
    Me.SL_TB.StylePriority.UseBorders = False
    Me.SL_TB.StylePriority.UseFont = False
    Me.SL_TB.StylePriority.UseTextAlignment = False
    Me.SL_TB.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
    '
    'SL_TBK
    '
    Me.SL_TBK.Borders = DevExpress.XtraPrinting.BorderSide.None
    Me.SL_TBK.Font = New System.Drawing.Font("Times New Roman", 13.0!)
    Me.SL_TBK.LocationFloat = New DevExpress.Utils.PointFloat(669.188!, 60.16681!)
    Me.SL_TBK.Name = "SL_TBK"
    Me.SL_TBK.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.SL_TBK.SizeF = New System.Drawing.SizeF(55.34225!, 23.0!)
    Me.SL_TBK.StylePriority.UseBorders = False
    Me.SL_TBK.StylePriority.UseFont = False
    Me.SL_TBK.StylePriority.UseTextAlignment = False
    Me.SL_TBK.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
    '
    'SL_Kha
    '
    Me.SL_Kha.Borders = DevExpress.XtraPrinting.BorderSide.None
    Me.SL_Kha.Font = New System.Drawing.Font("Times New Roman", 13.0!)
    Me.SL_Kha.LocationFloat = New DevExpress.Utils.PointFloat(227.5541!, 106.1667!)
    Me.SL_Kha.Name = "SL_Kha"
    Me.SL_Kha.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.SL_Kha.SizeF = New System.Drawing.SizeF(66.0956!, 23.0!)
    Me.SL_Kha.StylePriority.UseBorders = False
    Me.SL_Kha.StylePriority.UseFont = False
    Me.SL_Kha.StylePriority.UseTextAlignment = False
    Me.SL_Kha.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
    '
    'Sl_Tot
    '
    Me.Sl_Tot.Borders = DevExpress.XtraPrinting.BorderSide.None
    Me.Sl_Tot.Font = New System.Drawing.Font("Times New Roman", 13.0!)
    Me.Sl_Tot.LocationFloat = New DevExpress.Utils.PointFloat(227.5542!, 83.16679!)
    Me.Sl_Tot.Name = "Sl_Tot"
    Me.Sl_Tot.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.Sl_Tot.SizeF = New System.Drawing.SizeF(66.09558!, 23.00006!)
    Me.Sl_Tot.StylePriority.UseBorders = False
    Me.Sl_Tot.StylePriority.UseFont = False
    Me.Sl_Tot.StylePriority.UseTextAlignment = False
    Me.Sl_Tot.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
    '
    'SL_XS
    '
    Me.SL_XS.Borders = DevExpress.XtraPrinting.BorderSide.None
    Me.SL_XS.Font = New System.Drawing.Font("Times New Roman", 13.0!)
    Me.SL_XS.LocationFloat = New DevExpress.Utils.PointFloat(227.5542!, 60.16671!)
    Me.SL_XS.Name = "SL_XS"
    Me.SL_XS.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.SL_XS.SizeF = New System.Drawing.SizeF(66.0956!, 23.0!)
    Me.SL_XS.StylePriority.UseBorders = False
    Me.SL_XS.StylePriority.UseFont = False
    Me.SL_XS.StylePriority.UseTextAlignment = False
    Me.SL_XS.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
    '
    'XrLabel32
    '
    Me.XrLabel32.Borders = DevExpress.XtraPrinting.BorderSide.None
    Me.XrLabel32.Font = New System.Drawing.Font("Times New Roman", 13.0!)
    Me.XrLabel32.LocationFloat = New DevExpress.Utils.PointFloat(417.7084!, 129.1668!)
    Me.XrLabel32.Name = "XrLabel32"
    Me.XrLabel32.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.XrLabel32.SizeF = New System.Drawing.SizeF(251.4797!, 23.00002!)
    Me.XrLabel32.StylePriority.UseBorders = False
    Me.XrLabel32.StylePriority.UseFont = False
    Me.XrLabel32.StylePriority.UseTextAlignment = False
    Me.XrLabel32.Text = "- Số kỳ đạt loại Kém: "
    Me.XrLabel32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
    '
    'XrLabel31
    '
    Me.XrLabel31.Borders = DevExpress.XtraPrinting.BorderSide.None
    Me.XrLabel31.Font = New System.Drawing.Font("Times New Roman", 13.0!)
    Me.XrLabel31.LocationFloat = New DevExpress.Utils.PointFloat(417.7084!, 106.1667!)
    Me.XrLabel31.Name = "XrLabel31"
    Me.XrLabel31.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.XrLabel31.SizeF = New System.Drawing.SizeF(251.4797!, 23.00002!)
    Me.XrLabel31.StylePriority.UseBorders = False
    Me.XrLabel31.StylePriority.UseFont = False
    Me.XrLabel31.StylePriority.UseTextAlignment = False
    Me.XrLabel31.Text = "- Số kỳ đạt loại Yếu: "
    Me.XrLabel31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
    '
    'XrLabel30
    '
    Me.XrLabel30.Borders = DevExpress.XtraPrinting.BorderSide.None
    Me.XrLabel30.Font = New System.Drawing.Font("Times New Roman", 13.0!)
    Me.XrLabel30.LocationFloat = New DevExpress.Utils.PointFloat(417.7084!, 83.16676!)
    Me.XrLabel30.Name = "XrLabel30"
    Me.XrLabel30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.XrLabel30.SizeF = New System.Drawing.SizeF(251.4797!, 23.00002!)
    Me.XrLabel30.StylePriority.UseBorders = False
    Me.XrLabel30.StylePriority.UseFont = False
    Me.XrLabel30.StylePriority.UseTextAlignment = False
    Me.XrLabel30.Text = "- Số kỳ đạt loại Trung bình: "
    Me.XrLabel30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
    '
    'XrLabel29
    '
    Me.XrLabel29.Borders = DevExpress.XtraPrinting.BorderSide.None
    Me.XrLabel29.Font = New System.Drawing.Font("Times New Roman", 13.0!)
    Me.XrLabel29.LocationFloat = New DevExpress.Utils.PointFloat(417.7084!, 60.16668!)
    Me.XrLabel29.Name = "XrLabel29"
    Me.XrLabel29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.XrLabel29.SizeF = New System.Drawing.SizeF(251.4797!, 23.00002!)
    Me.XrLabel29.StylePriority.UseBorders = False
    Me.XrLabel29.StylePriority.UseFont = False
    Me.XrLabel29.StylePriority.UseTextAlignment = False
    Me.XrLabel29.Text = "- Số kỳ đạt loại TB-Khá: "
    Me.XrLabel29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
    '
    'XrLabel28
    '
    Me.XrLabel28.Borders = DevExpress.XtraPrinting.BorderSide.None
    Me.XrLabel28.Font = New System.Drawing.Font("Times New Roman", 13.0!)
    Me.XrLabel28.LocationFloat = New DevExpress.Utils.PointFloat(26.04183!, 106.1669!)
    Me.XrLabel28.Name = "XrLabel28"
    Me.XrLabel28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.XrLabel28.SizeF = New System.Drawing.SizeF(201.5123!, 23.0!)
    Me.XrLabel28.StylePriority.UseBorders = False
    Me.XrLabel28.StylePriority.UseFont = False
    Me.XrLabel28.StylePriority.UseTextAlignment = False
    Me.XrLabel28.Text = "- Số kỳ đạt loại Khá: "
    Me.XrLabel28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
    '
    'XrLabel27
    '
    Me.XrLabel27.Borders = DevExpress.XtraPrinting.BorderSide.None
    Me.XrLabel27.Font = New System.Drawing.Font("Times New Roman", 13.0!)
    Me.XrLabel27.LocationFloat = New DevExpress.Utils.PointFloat(26.04189!, 83.16692!)
    Me.XrLabel27.Name = "XrLabel27"
    Me.XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.XrLabel27.SizeF = New System.Drawing.SizeF(201.5123!, 23.0!)
    Me.XrLabel27.StylePriority.UseBorders = False
    Me.XrLabel27.StylePriority.UseFont = False
    Me.XrLabel27.StylePriority.UseTextAlignment = False
    Me.XrLabel27.Text = "- Số kỳ đạt loại Tốt: "
    Me.XrLabel27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
    '
    'XrLabel26
    '
    Me.XrLabel26.Borders = DevExpress.XtraPrinting.BorderSide.None
    Me.XrLabel26.Font = New System.Drawing.Font("Times New Roman", 13.0!)
    Me.XrLabel26.LocationFloat = New DevExpress.Utils.PointFloat(26.04189!, 60.16684!)
    Me.XrLabel26.Name = "XrLabel26"
    Me.XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.XrLabel26.SizeF = New System.Drawing.SizeF(201.5123!, 23.0!)
    Me.XrLabel26.StylePriority.UseBorders = False
    Me.XrLabel26.StylePriority.UseFont = False
    Me.XrLabel26.StylePriority.UseTextAlignment = False
    Me.XrLabel26.Text = "- Số kỳ đạt loại Xuất sắc: "
    Me.XrLabel26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
    '
    'Tieu_de_chuc_danh1
    '
    Me.Tieu_de_chuc_danh1.Borders = DevExpress.XtraPrinting.BorderSide.None
    Me.Tieu_de_chuc_danh1.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
    Me.Tieu_de_chuc_danh1.LocationFloat = New DevExpress.Utils.PointFloat(432.0416!, 180.8333!)
    Me.Tieu_de_chuc_danh1.Multiline = True
    Me.Tieu_de_chuc_danh1.Name = "Tieu_de_chuc_danh1"
    Me.Tieu_de_chuc_danh1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.Tieu_de_chuc_danh1.SizeF = New System.Drawing.SizeF(317.4583!, 23.0!)
    Me.Tieu_de_chuc_danh1.StylePriority.UseBorders = False
    Me.Tieu_de_chuc_danh1.StylePriority.UseFont = False
    Me.Tieu_de_chuc_danh1.StylePriority.UseTextAlignment = False
    Me.Tieu_de_chuc_danh1.Text = "ĐỒNG XANH"
    Me.Tieu_de_chuc_danh1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
    '
    'XrTable3
    '
    Me.XrTable3.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
    Me.XrTable3.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
    Me.XrTable3.LocationFloat = New DevExpress.Utils.PointFloat(21.87486!, 0.0!)
    Me.XrTable3.Name = "XrTable3"
    Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4})
    Me.XrTable3.SizeF = New System.Drawing.SizeF(738.1251!, 25.0!)
    Me.XrTable3.StylePriority.UseBorders = False
    Me.XrTable3.StylePriority.UseFont = False
    Me.XrTable3.StylePriority.UseTextAlignment = False
    Me.XrTable3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
    '
    'XrTableRow4
    '
    Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell14, Me.Tong_diem, Me.Tong_XL, Me.XrTableCell21})
    Me.XrTableRow4.Name = "XrTableRow4"
    Me.XrTableRow4.Weight = 1.0R
    '
    'XrTableCell14
    '
    Me.XrTableCell14.Name = "XrTableCell14"
    Me.XrTableCell14.StylePriority.UseTextAlignment = False
    Me.XrTableCell14.Text = "Toàn khóa"
    Me.XrTableCell14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
    Me.XrTableCell14.Weight = 0.53526930424516892R
    '
    'Tong_diem
    '
    Me.Tong_diem.Name = "Tong_diem"
    Me.Tong_diem.Weight = 0.58750815834798382R
    '
    'Tong_XL
    '
    Me.Tong_XL.Name = "Tong_XL"
    Me.Tong_XL.Weight = 0.58750449158762992R
    '
    'XrTableCell21
    '
    Me.XrTableCell21.Name = "XrTableCell21"
    Me.XrTableCell21.Weight = 1.2897180458192169R
    '
    'XrTable2
    '
    Me.XrTable2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
    Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(21.875!, 0.0!)
    Me.XrTable2.Name = "XrTable2"
    Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
    Me.XrTable2.SizeF = New System.Drawing.SizeF(738.1251!, 25.0!)
    Me.XrTable2.StylePriority.UseBorders = False
    Me.XrTable2.StylePriority.UseTextAlignment = False
    Me.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
    '
    'XrTableRow3
    '
    Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.Nam_hoc, Me.Diem_HK1, Me.XL_HK1, Me.Diem_HK2, Me.XL_HK2, Me.Diem, Me.XL, Me.Ky_luat})
    Me.XrTableRow3.Name = "XrTableRow3"
    Me.XrTableRow3.Weight = 1.0R
    '
    'Nam_hoc
    '
    Me.Nam_hoc.Name = "Nam_hoc"
    Me.Nam_hoc.Weight = 0.53526930424516892R
    '
    'Diem_HK1
    '
    Me.Diem_HK1.Name = "Diem_HK1"
    Me.Diem_HK1.Weight = 0.2837474359034785R
    '
    'XL_HK1
    '
    Me.XL_HK1.Name = "XL_HK1"
    Me.XL_HK1.Weight = 0.30376033483770243R
    '
    'Diem_HK2
    '
    Me.Diem_HK2.Name = "Diem_HK2"
    Me.Diem_HK2.Weight = 0.30296353153333268R
    '
    'XL_HK2
    '
    Me.XL_HK2.Name = "XL_HK2"
    Me.XL_HK2.Weight = 0.28454110734488219R
    '
    'Diem
    '
    Me.Diem.Name = "Diem"
    Me.Diem.Weight = 0.26516745730185465R
    '
    'XL
    '
    Me.XL.Name = "XL"
    Me.XL.Weight = 0.32300992744744861R
    '
    'Ky_luat
    '
    Me.Ky_luat.Name = "Ky_luat"
    Me.Ky_luat.Weight = 0.70154090138613153R
    '
    'XrTable1
    '
    Me.XrTable1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
    Me.XrTable1.Font = New System.Drawing.Font("Times New Roman", 12.0!)
    Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(21.87501!, 300.6667!)
    Me.XrTable1.Name = "XrTable1"
    Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1, Me.XrTableRow2})
    Me.XrTable1.SizeF = New System.Drawing.SizeF(738.1251!, 50.0!)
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
    Me.XrTableCell4.Text = "Năm học"
    Me.XrTableCell4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
    Me.XrTableCell4.Weight = 0.53526924764077423R
    '
    'XrTableCell1
    '
    Me.XrTableCell1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
    Me.XrTableCell1.Name = "XrTableCell1"
    Me.XrTableCell1.StylePriority.UseFont = False
    Me.XrTableCell1.StylePriority.UseTextAlignment = False
    Me.XrTableCell1.Text = "Học kỳ I"
    Me.XrTableCell1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
    Me.XrTableCell1.Weight = 0.58750794783379255R
    '
    'XrTableCell5
    '
    Me.XrTableCell5.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
    Me.XrTableCell5.Name = "XrTableCell5"
    Me.XrTableCell5.StylePriority.UseFont = False
    Me.XrTableCell5.StylePriority.UseTextAlignment = False
    Me.XrTableCell5.Text = "Học kỳ II"
    Me.XrTableCell5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
    Me.XrTableCell5.Weight = 0.58750446904881281R
    '
    'XrTableCell2
    '
    Me.XrTableCell2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
    Me.XrTableCell2.Name = "XrTableCell2"
    Me.XrTableCell2.StylePriority.UseFont = False
    Me.XrTableCell2.StylePriority.UseTextAlignment = False
    Me.XrTableCell2.Text = "Cả năm"
    Me.XrTableCell2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
    Me.XrTableCell2.Weight = 0.5881772844892614R
    '
    'XrTableCell3
    '
    Me.XrTableCell3.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
    Me.XrTableCell3.Name = "XrTableCell3"
    Me.XrTableCell3.StylePriority.UseBorders = False
    Me.XrTableCell3.StylePriority.UseTextAlignment = False
    Me.XrTableCell3.Text = "Kỷ luật, khen thưởng"
    Me.XrTableCell3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
    Me.XrTableCell3.Weight = 0.70154105098735897R
    '
    'XrTableRow2
    '
    Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell6, Me.XrTableCell11, Me.XrTableCell7, Me.XrTableCell12, Me.XrTableCell8, Me.XrTableCell13, Me.XrTableCell9, Me.XrTableCell10})
    Me.XrTableRow2.Name = "XrTableRow2"
    Me.XrTableRow2.Weight = 1.0R
    '
    'XrTableCell6
    '
    Me.XrTableCell6.Name = "XrTableCell6"
    Me.XrTableCell6.Weight = 0.53526927775680279R
    '
    'XrTableCell11
    '
    Me.XrTableCell11.Name = "XrTableCell11"
    Me.XrTableCell11.StylePriority.UseTextAlignment = False
    Me.XrTableCell11.Text = "Điểm"
    Me.XrTableCell11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
    Me.XrTableCell11.Weight = 0.2837475984786179R
    '
    'XrTableCell7
    '
    Me.XrTableCell7.Name = "XrTableCell7"
    Me.XrTableCell7.StylePriority.UseTextAlignment = False
    Me.XrTableCell7.Text = "Xếp loại"
    Me.XrTableCell7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
    Me.XrTableCell7.Weight = 0.30376031566908358R
    '
    'XrTableCell12
    '
    Me.XrTableCell12.Name = "XrTableCell12"
    Me.XrTableCell12.StylePriority.UseTextAlignment = False
    Me.XrTableCell12.Text = "Điểm"
    Me.XrTableCell12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
    Me.XrTableCell12.Weight = 0.30296327264300278R
    '
    'XrTableCell8
    '
    Me.XrTableCell8.Name = "XrTableCell8"
    Me.XrTableCell8.StylePriority.UseTextAlignment = False
    Me.XrTableCell8.Text = "Xếp loại"
    Me.XrTableCell8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
    Me.XrTableCell8.Weight = 0.28454135323356237R
    '
    'XrTableCell13
    '
    Me.XrTableCell13.Name = "XrTableCell13"
    Me.XrTableCell13.StylePriority.UseTextAlignment = False
    Me.XrTableCell13.Text = "Điểm"
    Me.XrTableCell13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
    Me.XrTableCell13.Weight = 0.26516733051949941R
    '
    'XrTableCell9
    '
    Me.XrTableCell9.Name = "XrTableCell9"
    Me.XrTableCell9.StylePriority.UseTextAlignment = False
    Me.XrTableCell9.Text = "Xếp loại"
    Me.XrTableCell9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
    Me.XrTableCell9.Weight = 0.3230095526437185R
    '
    'XrTableCell10
    '
    Me.XrTableCell10.Name = "XrTableCell10"
    Me.XrTableCell10.StylePriority.UseTextAlignment = False
    Me.XrTableCell10.Text = "(nếu có)"
    Me.XrTableCell10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
    Me.XrTableCell10.Weight = 0.70154129905571273R
    '
    'Ten_he
    '
    Me.Ten_he.Borders = DevExpress.XtraPrinting.BorderSide.None
    Me.Ten_he.Font = New System.Drawing.Font("Times New Roman", 13.0!)
    Me.Ten_he.LocationFloat = New DevExpress.Utils.PointFloat(499.333!, 257.625!)
    Me.Ten_he.Name = "Ten_he"
    Me.Ten_he.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.Ten_he.SizeF = New System.Drawing.SizeF(260.6669!, 23.0!)
    Me.Ten_he.StylePriority.UseBorders = False
    Me.Ten_he.StylePriority.UseFont = False
    Me.Ten_he.StylePriority.UseTextAlignment = False
    Me.Ten_he.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
    '
    'Khoa_hoc
    '
    Me.Khoa_hoc.Borders = DevExpress.XtraPrinting.BorderSide.None
    Me.Khoa_hoc.Font = New System.Drawing.Font("Times New Roman", 13.0!)
    Me.Khoa_hoc.LocationFloat = New DevExpress.Utils.PointFloat(499.3333!, 234.6251!)
    Me.Khoa_hoc.Name = "Khoa_hoc"
    Me.Khoa_hoc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.Khoa_hoc.SizeF = New System.Drawing.SizeF(260.6668!, 22.99994!)
    Me.Khoa_hoc.StylePriority.UseBorders = False
    Me.Khoa_hoc.StylePriority.UseFont = False
    Me.Khoa_hoc.StylePriority.UseTextAlignment = False
    Me.Khoa_hoc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
    '
    'Ten_nganh
    '
    Me.Ten_nganh.Borders = DevExpress.XtraPrinting.BorderSide.None
    Me.Ten_nganh.Font = New System.Drawing.Font("Times New Roman", 13.0!)
    Me.Ten_nganh.LocationFloat = New DevExpress.Utils.PointFloat(499.333!, 211.625!)
    Me.Ten_nganh.Name = "Ten_nganh"
    Me.Ten_nganh.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.Ten_nganh.SizeF = New System.Drawing.SizeF(260.6669!, 23.00003!)
    Me.Ten_nganh.StylePriority.UseBorders = False
    Me.Ten_nganh.StylePriority.UseFont = False
    Me.Ten_nganh.StylePriority.UseTextAlignment = False
    Me.Ten_nganh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
    '
    'Ten_lop
    '
    Me.Ten_lop.Borders = DevExpress.XtraPrinting.BorderSide.None
    Me.Ten_lop.Font = New System.Drawing.Font("Times New Roman", 13.0!)
    Me.Ten_lop.LocationFloat = New DevExpress.Utils.PointFloat(499.3333!, 188.625!)
    Me.Ten_lop.Name = "Ten_lop"
    Me.Ten_lop.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.Ten_lop.SizeF = New System.Drawing.SizeF(260.6668!, 23.00002!)
    Me.Ten_lop.StylePriority.UseBorders = False
    Me.Ten_lop.StylePriority.UseFont = False
    Me.Ten_lop.StylePriority.UseTextAlignment = False
    Me.Ten_lop.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
    '
    'Noi_sinh
    '
    Me.Noi_sinh.Borders = DevExpress.XtraPrinting.BorderSide.None
    Me.Noi_sinh.Font = New System.Drawing.Font("Times New Roman", 13.0!)
    Me.Noi_sinh.LocationFloat = New DevExpress.Utils.PointFloat(133.5416!, 257.625!)
    Me.Noi_sinh.Name = "Noi_sinh"
    Me.Noi_sinh.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.Noi_sinh.SizeF = New System.Drawing.SizeF(220.0!, 23.0!)
    Me.Noi_sinh.StylePriority.UseBorders = False
    Me.Noi_sinh.StylePriority.UseFont = False
    Me.Noi_sinh.StylePriority.UseTextAlignment = False
    Me.Noi_sinh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
    '
    'Ngay_sinh
    '
    Me.Ngay_sinh.Borders = DevExpress.XtraPrinting.BorderSide.None
    Me.Ngay_sinh.Font = New System.Drawing.Font("Times New Roman", 13.0!)
    Me.Ngay_sinh.LocationFloat = New DevExpress.Utils.PointFloat(133.5417!, 234.6251!)
    Me.Ngay_sinh.Name = "Ngay_sinh"
    Me.Ngay_sinh.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.Ngay_sinh.SizeF = New System.Drawing.SizeF(220.0!, 23.0!)
    Me.Ngay_sinh.StylePriority.UseBorders = False
    Me.Ngay_sinh.StylePriority.UseFont = False
    Me.Ngay_sinh.StylePriority.UseTextAlignment = False
    Me.Ngay_sinh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
    '
    'Ma_sv
    '
    Me.Ma_sv.Borders = DevExpress.XtraPrinting.BorderSide.None
    Me.Ma_sv.Font = New System.Drawing.Font("Times New Roman", 13.0!)
    Me.Ma_sv.LocationFloat = New DevExpress.Utils.PointFloat(133.5416!, 211.625!)
    Me.Ma_sv.Name = "Ma_sv"
    Me.Ma_sv.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.Ma_sv.SizeF = New System.Drawing.SizeF(220.0!, 23.0!)
    Me.Ma_sv.StylePriority.UseBorders = False
    Me.Ma_sv.StylePriority.UseFont = False
    Me.Ma_sv.StylePriority.UseTextAlignment = False
    Me.Ma_sv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
    '
    'Ho_ten
    '
    Me.Ho_ten.Borders = DevExpress.XtraPrinting.BorderSide.None
    Me.Ho_ten.Font = New System.Drawing.Font("Times New Roman", 13.0!)
    Me.Ho_ten.LocationFloat = New DevExpress.Utils.PointFloat(133.5417!, 188.625!)
    Me.Ho_ten.Name = "Ho_ten"
    Me.Ho_ten.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.Ho_ten.SizeF = New System.Drawing.SizeF(220.0!, 23.0!)
    Me.Ho_ten.StylePriority.UseBorders = False
    Me.Ho_ten.StylePriority.UseFont = False
    Me.Ho_ten.StylePriority.UseTextAlignment = False
    Me.Ho_ten.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
    '
    'XrLabel15
    '
    Me.XrLabel15.Borders = DevExpress.XtraPrinting.BorderSide.None
    Me.XrLabel15.Font = New System.Drawing.Font("Times New Roman", 13.0!)
    Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(384.5415!, 257.625!)
    Me.XrLabel15.Name = "XrLabel15"
    Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.XrLabel15.SizeF = New System.Drawing.SizeF(114.7917!, 23.0!)
    Me.XrLabel15.StylePriority.UseBorders = False
    Me.XrLabel15.StylePriority.UseFont = False
    Me.XrLabel15.StylePriority.UseTextAlignment = False
    Me.XrLabel15.Text = "Bậc Đào tạo: "
    Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
    '
    'XrLabel14
    '
    Me.XrLabel14.Borders = DevExpress.XtraPrinting.BorderSide.None
    Me.XrLabel14.Font = New System.Drawing.Font("Times New Roman", 13.0!)
    Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(384.5417!, 234.6251!)
    Me.XrLabel14.Name = "XrLabel14"
    Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.XrLabel14.SizeF = New System.Drawing.SizeF(114.7916!, 22.99997!)
    Me.XrLabel14.StylePriority.UseBorders = False
    Me.XrLabel14.StylePriority.UseFont = False
    Me.XrLabel14.StylePriority.UseTextAlignment = False
    Me.XrLabel14.Text = "Khóa học: "
    Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
    '
    'XrLabel13
    '
    Me.XrLabel13.Borders = DevExpress.XtraPrinting.BorderSide.None
    Me.XrLabel13.Font = New System.Drawing.Font("Times New Roman", 13.0!)
    Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(384.5415!, 211.625!)
    Me.XrLabel13.Name = "XrLabel13"
    Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.XrLabel13.SizeF = New System.Drawing.SizeF(114.7917!, 23.0!)
    Me.XrLabel13.StylePriority.UseBorders = False
    Me.XrLabel13.StylePriority.UseFont = False
    Me.XrLabel13.StylePriority.UseTextAlignment = False
    Me.XrLabel13.Text = "Ngành: "
    Me.XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
    '
    'XrLabel12
    '
    Me.XrLabel12.Borders = DevExpress.XtraPrinting.BorderSide.None
    Me.XrLabel12.Font = New System.Drawing.Font("Times New Roman", 13.0!)
    Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(384.5417!, 188.625!)
    Me.XrLabel12.Name = "XrLabel12"
    Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.XrLabel12.SizeF = New System.Drawing.SizeF(114.7916!, 23.0!)
    Me.XrLabel12.StylePriority.UseBorders = False
    Me.XrLabel12.StylePriority.UseFont = False
    Me.XrLabel12.StylePriority.UseTextAlignment = False
    Me.XrLabel12.Text = "Lớp học: "
    Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
    '
    'XrLabel11
    '
    Me.XrLabel11.Borders = DevExpress.XtraPrinting.BorderSide.None
    Me.XrLabel11.Font = New System.Drawing.Font("Times New Roman", 13.0!)
    Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(21.87501!, 257.625!)
    Me.XrLabel11.Name = "XrLabel11"
    Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.XrLabel11.SizeF = New System.Drawing.SizeF(111.6667!, 23.0!)
    Me.XrLabel11.StylePriority.UseBorders = False
    Me.XrLabel11.StylePriority.UseFont = False
    Me.XrLabel11.StylePriority.UseTextAlignment = False
    Me.XrLabel11.Text = "Nơi sinh: "
    Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
    '
    'XrLabel10
    '
    Me.XrLabel10.Borders = DevExpress.XtraPrinting.BorderSide.None
    Me.XrLabel10.Font = New System.Drawing.Font("Times New Roman", 13.0!)
    Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(21.87501!, 234.625!)
    Me.XrLabel10.Name = "XrLabel10"
    Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.XrLabel10.SizeF = New System.Drawing.SizeF(111.6667!, 22.99998!)
    Me.XrLabel10.StylePriority.UseBorders = False
    Me.XrLabel10.StylePriority.UseFont = False
    Me.XrLabel10.StylePriority.UseTextAlignment = False
    Me.XrLabel10.Text = "Ngày sinh: "
    Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
    '
    'XrLabel9
    '
    Me.XrLabel9.Borders = DevExpress.XtraPrinting.BorderSide.None
    Me.XrLabel9.Font = New System.Drawing.Font("Times New Roman", 13.0!)
    Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(21.87501!, 211.6251!)
    Me.XrLabel9.Name = "XrLabel9"
    Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.XrLabel9.SizeF = New System.Drawing.SizeF(111.6667!, 23.0!)
    Me.XrLabel9.StylePriority.UseBorders = False
    Me.XrLabel9.StylePriority.UseFont = False
    Me.XrLabel9.StylePriority.UseTextAlignment = False
    Me.XrLabel9.Text = "Mã số HSSV: "
    Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
    '
    'XrLabel8
    '
    Me.XrLabel8.Borders = DevExpress.XtraPrinting.BorderSide.None
    Me.XrLabel8.Font = New System.Drawing.Font("Times New Roman", 13.0!)
    Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(21.87501!, 188.625!)
    Me.XrLabel8.Name = "XrLabel8"
    Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.XrLabel8.SizeF = New System.Drawing.SizeF(111.6667!, 23.0!)
    Me.XrLabel8.StylePriority.UseBorders = False
    Me.XrLabel8.StylePriority.UseFont = False
    Me.XrLabel8.StylePriority.UseTextAlignment = False
    Me.XrLabel8.Text = "Họ tên: "
    Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
    '
    'XrLabel7
    '
    Me.XrLabel7.Borders = DevExpress.XtraPrinting.BorderSide.None
    Me.XrLabel7.Font = New System.Drawing.Font("Times New Roman", 16.0!, System.Drawing.FontStyle.Bold)
    Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 124.0417!)
    Me.XrLabel7.Name = "XrLabel7"
    Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.XrLabel7.SizeF = New System.Drawing.SizeF(770.0!, 34.45833!)
    Me.XrLabel7.StylePriority.UseBorders = False
    Me.XrLabel7.StylePriority.UseFont = False
    Me.XrLabel7.StylePriority.UseTextAlignment = False
    Me.XrLabel7.Text = "BẢNG ĐIỂM QUÁ TRÌNH RÈN LUYỆN CỦA HỌC SINH SINH VIÊN"
    Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
    '
    'Tieu_de_noi_ky
    '
    Me.Tieu_de_noi_ky.Borders = DevExpress.XtraPrinting.BorderSide.None
    Me.Tieu_de_noi_ky.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Italic)
    Me.Tieu_de_noi_ky.LocationFloat = New DevExpress.Utils.PointFloat(396.875!, 74.04169!)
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
    Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(478.125!, 34.00002!)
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
    Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(396.8748!, 0.0!)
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
    Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(396.875!, 22.99995!)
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
    Me.Tieu_de_ten_bo.Text = "ĐỒNG XANH"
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
    Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1, Me.XrLabel4, Me.Khoa_hoc, Me.Ten_nganh, Me.Ten_lop, Me.Noi_sinh, Me.Ngay_sinh, Me.Ma_sv, Me.Ho_ten, Me.XrLabel15, Me.XrLabel14, Me.XrLabel13, Me.XrLabel12, Me.XrLabel7, Me.Tieu_de_noi_ky, Me.XrLine2, Me.XrLine1, Me.XrLabel1, Me.Tieu_de_ten_truong, Me.Tieu_de_ten_bo, Me.XrLabel5, Me.Ten_he, Me.XrLabel10, Me.XrLabel11, Me.XrLabel9, Me.XrLabel8})
    Me.PageHeader.HeightF = 350.6667!
    Me.PageHeader.Name = "PageHeader"
    '
    'ReportFooter
    '
    Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Tieu_de_chuc_danh1, Me.XrLabel29, Me.XrLabel30, Me.XrLabel31, Me.XrLabel32, Me.SL_XS, Me.Sl_Tot, Me.SL_Kha, Me.Tieu_de_nguoi_ki1, Me.SL_TBK, Me.SL_TB, Me.SL_Yeu, Me.SL_Kem, Me.XrLabel26, Me.XrLabel27, Me.XrLabel28, Me.XrTable3})
    Me.ReportFooter.HeightF = 390.0!
    Me.ReportFooter.Name = "ReportFooter"
    '
    'rptBangDiemRL
    '
    Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.PageHeader, Me.ReportFooter})
    Me.Font = New System.Drawing.Font("Times New Roman", 9.75!)
    Me.Margins = New System.Drawing.Printing.Margins(15, 42, 20, 25)
    Me.PageHeight = 1169
    Me.PageWidth = 827
    Me.PaperKind = System.Drawing.Printing.PaperKind.A4
    Me.Version = "10.1"
    CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents Noi_sinh As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ngay_sinh As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ma_sv As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ho_ten As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ten_he As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Khoa_hoc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ten_nganh As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ten_lop As DevExpress.XtraReports.UI.XRLabel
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
    Friend WithEvents Nam_hoc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XL_HK2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ky_luat As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Diem_HK1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XL_HK1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Diem_HK2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Diem As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XL As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_diem As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tong_XL As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell21 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tieu_de_chuc_danh1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel32 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel31 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel30 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel29 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel28 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel27 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel26 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents SL_Kem As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents SL_Yeu As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents SL_TB As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents SL_TBK As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents SL_Kha As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Sl_Tot As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents SL_XS As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_nguoi_ki1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
End Class
