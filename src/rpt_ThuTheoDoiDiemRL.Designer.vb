<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpt_ThuTheoDoiDiemRL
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
      Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpt_ThuTheoDoiDiemRL))
      Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
      Me.XrPanel2 = New DevExpress.XtraReports.UI.XRPanel()
      Me.Dia_chi_tt = New DevExpress.XtraReports.UI.XRLabel()
      Me.Ho_ten_2 = New DevExpress.XtraReports.UI.XRLabel()
      Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
      Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
      Me.XrPanel1 = New DevExpress.XtraReports.UI.XRPanel()
      Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
      Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
      Me.Ten_lop = New DevExpress.XtraReports.UI.XRLabel()
      Me.Ho_ten = New DevExpress.XtraReports.UI.XRLabel()
      Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
      Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
      Me.Nay_em = New DevExpress.XtraReports.UI.XRLabel()
      Me.Can_Cu = New DevExpress.XtraReports.UI.XRLabel()
      Me.Tieu_de1 = New DevExpress.XtraReports.UI.XRLabel()
      Me.Thong_ke_theo = New DevExpress.XtraReports.UI.XRLabel()
      Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
      Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
      Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
      Me.Tieu_de_ten_bo = New DevExpress.XtraReports.UI.XRLabel()
      Me.Tieu_de_ten_truong = New DevExpress.XtraReports.UI.XRLabel()
      Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
      Me.Thoi_gian_ki = New DevExpress.XtraReports.UI.XRLabel()
      Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
      Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
      Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
      Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
      Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
      Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
      CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
      '
      'Detail
      '
      Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel2, Me.XrPanel1})
      Me.Detail.HeightF = 485.0!
      Me.Detail.Name = "Detail"
      Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
      Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
      '
      'XrPanel2
      '
      Me.XrPanel2.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
      Me.XrPanel2.BorderWidth = 1.0!
      Me.XrPanel2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Dia_chi_tt, Me.Ho_ten_2, Me.XrLabel3, Me.XrLabel5})
      Me.XrPanel2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 399.4583!)
      Me.XrPanel2.Name = "XrPanel2"
      Me.XrPanel2.SizeF = New System.Drawing.SizeF(786.0!, 65.12503!)
      Me.XrPanel2.StylePriority.UseBorders = False
      Me.XrPanel2.StylePriority.UseBorderWidth = False
      '
      'Dia_chi_tt
      '
      Me.Dia_chi_tt.Borders = DevExpress.XtraPrinting.BorderSide.None
      Me.Dia_chi_tt.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Dia_chi_tt.LocationFloat = New DevExpress.Utils.PointFloat(78.5!, 35.12509!)
      Me.Dia_chi_tt.Name = "Dia_chi_tt"
      Me.Dia_chi_tt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
      Me.Dia_chi_tt.SizeF = New System.Drawing.SizeF(695.6248!, 20.0!)
      Me.Dia_chi_tt.StylePriority.UseBorders = False
      Me.Dia_chi_tt.StylePriority.UseFont = False
      Me.Dia_chi_tt.StylePriority.UseTextAlignment = False
      Me.Dia_chi_tt.Text = "<Địa chỉ: Hộ khẩu thường trú của HSSV>"
      Me.Dia_chi_tt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
      '
      'Ho_ten_2
      '
      Me.Ho_ten_2.Borders = DevExpress.XtraPrinting.BorderSide.None
      Me.Ho_ten_2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Ho_ten_2.LocationFloat = New DevExpress.Utils.PointFloat(310.2934!, 14.12508!)
      Me.Ho_ten_2.Name = "Ho_ten_2"
      Me.Ho_ten_2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
      Me.Ho_ten_2.SizeF = New System.Drawing.SizeF(427.4167!, 21.00001!)
      Me.Ho_ten_2.StylePriority.UseBorders = False
      Me.Ho_ten_2.StylePriority.UseFont = False
      Me.Ho_ten_2.StylePriority.UseTextAlignment = False
      Me.Ho_ten_2.Text = "Trần Minh Khoa"
      Me.Ho_ten_2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
      '
      'XrLabel3
      '
      Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.None
      Me.XrLabel3.Font = New System.Drawing.Font("Times New Roman", 12.0!)
      Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(4.000122!, 13.12508!)
      Me.XrLabel3.Multiline = True
      Me.XrLabel3.Name = "XrLabel3"
      Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
      Me.XrLabel3.SizeF = New System.Drawing.SizeF(306.2933!, 22.00001!)
      Me.XrLabel3.StylePriority.UseBorders = False
      Me.XrLabel3.StylePriority.UseFont = False
      Me.XrLabel3.StylePriority.UseTextAlignment = False
      Me.XrLabel3.Text = "*/ Kính gửi: Phụ huynh Học sinh, Sinh viên:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
      Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
      '
      'XrLabel5
      '
      Me.XrLabel5.Borders = DevExpress.XtraPrinting.BorderSide.None
      Me.XrLabel5.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(19.415!, 35.12509!)
      Me.XrLabel5.Name = "XrLabel5"
      Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
      Me.XrLabel5.SizeF = New System.Drawing.SizeF(59.085!, 20.0!)
      Me.XrLabel5.StylePriority.UseBorders = False
      Me.XrLabel5.StylePriority.UseFont = False
      Me.XrLabel5.StylePriority.UseTextAlignment = False
      Me.XrLabel5.Text = "Địa chỉ: "
      Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
      '
      'XrPanel1
      '
      Me.XrPanel1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
      Me.XrPanel1.BorderWidth = 2.0!
      Me.XrPanel1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel13, Me.XrLabel12, Me.Ten_lop, Me.Ho_ten, Me.XrLabel8, Me.XrLabel7, Me.Nay_em, Me.Can_Cu, Me.Tieu_de1, Me.Thong_ke_theo, Me.XrLabel4, Me.XrLabel6, Me.XrLine1, Me.Tieu_de_ten_bo, Me.Tieu_de_ten_truong, Me.XrLabel2, Me.Thoi_gian_ki, Me.XrLabel1, Me.XrLine2})
      Me.XrPanel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 9.999974!)
      Me.XrPanel1.Name = "XrPanel1"
      Me.XrPanel1.SizeF = New System.Drawing.SizeF(786.0!, 373.4584!)
      Me.XrPanel1.StylePriority.UseBorders = False
      Me.XrPanel1.StylePriority.UseBorderWidth = False
      '
      'XrLabel13
      '
      Me.XrLabel13.Borders = DevExpress.XtraPrinting.BorderSide.None
      Me.XrLabel13.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Italic)
      Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(47.75012!, 341.1667!)
      Me.XrLabel13.Name = "XrLabel13"
      Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
      Me.XrLabel13.SizeF = New System.Drawing.SizeF(711.71!, 20.0!)
      Me.XrLabel13.StylePriority.UseBorders = False
      Me.XrLabel13.StylePriority.UseFont = False
      Me.XrLabel13.StylePriority.UseTextAlignment = False
      Me.XrLabel13.Text = "*/ Địa chỉ liên hệ: Số 12, đường Hoa Lan, P.Bình An, Quận 1, Tp. Mẫu. SĐT: " & _
    "00.00000000 (00)"
      Me.XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
      '
      'XrLabel12
      '
      Me.XrLabel12.Borders = DevExpress.XtraPrinting.BorderSide.None
      Me.XrLabel12.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(49.04194!, 299.5002!)
      Me.XrLabel12.Name = "XrLabel12"
      Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
      Me.XrLabel12.SizeF = New System.Drawing.SizeF(729.6663!, 20.0!)
      Me.XrLabel12.StylePriority.UseBorders = False
      Me.XrLabel12.StylePriority.UseFont = False
      Me.XrLabel12.StylePriority.UseTextAlignment = False
      Me.XrLabel12.Text = "Phòng Công tác học sinh sinh viên thông báo.    "
      Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
      '
      'Ten_lop
      '
      Me.Ten_lop.Borders = DevExpress.XtraPrinting.BorderSide.None
      Me.Ten_lop.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Ten_lop.LocationFloat = New DevExpress.Utils.PointFloat(88.08514!, 199.5001!)
      Me.Ten_lop.Name = "Ten_lop"
      Me.Ten_lop.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
      Me.Ten_lop.SizeF = New System.Drawing.SizeF(690.6231!, 20.00003!)
      Me.Ten_lop.StylePriority.UseBorders = False
      Me.Ten_lop.StylePriority.UseFont = False
      Me.Ten_lop.StylePriority.UseTextAlignment = False
      Me.Ten_lop.Text = "K56A2"
      Me.Ten_lop.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
      '
      'Ho_ten
      '
      Me.Ho_ten.Borders = DevExpress.XtraPrinting.BorderSide.None
      Me.Ho_ten.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Ho_ten.LocationFloat = New DevExpress.Utils.PointFloat(232.0851!, 179.5!)
      Me.Ho_ten.Name = "Ho_ten"
      Me.Ho_ten.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
      Me.Ho_ten.SizeF = New System.Drawing.SizeF(545.623!, 20.0!)
      Me.Ho_ten.StylePriority.UseBorders = False
      Me.Ho_ten.StylePriority.UseFont = False
      Me.Ho_ten.StylePriority.UseTextAlignment = False
      Me.Ho_ten.Text = "Trần Minh Khoa"
      Me.Ho_ten.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
      '
      'XrLabel8
      '
      Me.XrLabel8.Borders = DevExpress.XtraPrinting.BorderSide.None
      Me.XrLabel8.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(47.75013!, 199.5002!)
      Me.XrLabel8.Name = "XrLabel8"
      Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
      Me.XrLabel8.SizeF = New System.Drawing.SizeF(40.33502!, 20.0!)
      Me.XrLabel8.StylePriority.UseBorders = False
      Me.XrLabel8.StylePriority.UseFont = False
      Me.XrLabel8.StylePriority.UseTextAlignment = False
      Me.XrLabel8.Text = "Lớp: "
      Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
      '
      'XrLabel7
      '
      Me.XrLabel7.Borders = DevExpress.XtraPrinting.BorderSide.None
      Me.XrLabel7.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(47.75013!, 179.5001!)
      Me.XrLabel7.Name = "XrLabel7"
      Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
      Me.XrLabel7.SizeF = New System.Drawing.SizeF(184.335!, 20.0!)
      Me.XrLabel7.StylePriority.UseBorders = False
      Me.XrLabel7.StylePriority.UseFont = False
      Me.XrLabel7.StylePriority.UseTextAlignment = False
      Me.XrLabel7.Text = "Kính gửi: Phụ huynh HSSV:"
      Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
      '
      'Nay_em
      '
      Me.Nay_em.Borders = DevExpress.XtraPrinting.BorderSide.None
      Me.Nay_em.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Nay_em.LocationFloat = New DevExpress.Utils.PointFloat(21.70667!, 239.5002!)
      Me.Nay_em.Multiline = True
      Me.Nay_em.Name = "Nay_em"
      Me.Nay_em.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
      Me.Nay_em.SizeF = New System.Drawing.SizeF(757.0!, 60.0!)
      Me.Nay_em.StylePriority.UseBorders = False
      Me.Nay_em.StylePriority.UseFont = False
      Me.Nay_em.StylePriority.UseTextAlignment = False
      Me.Nay_em.Text = resources.GetString("Nay_em.Text")
      Me.Nay_em.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
      '
      'Can_Cu
      '
      Me.Can_Cu.Borders = DevExpress.XtraPrinting.BorderSide.None
      Me.Can_Cu.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Can_Cu.LocationFloat = New DevExpress.Utils.PointFloat(21.70667!, 219.5002!)
      Me.Can_Cu.Multiline = True
      Me.Can_Cu.Name = "Can_Cu"
      Me.Can_Cu.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
      Me.Can_Cu.SizeF = New System.Drawing.SizeF(757.0!, 20.0!)
      Me.Can_Cu.StylePriority.UseBorders = False
      Me.Can_Cu.StylePriority.UseFont = False
      Me.Can_Cu.StylePriority.UseTextAlignment = False
      Me.Can_Cu.Text = "      Căn cứ theo dõi rèn luyện của học sinh, sinh viên từ ngày ........ tháng …… đế" & _
    "n ngày ........ tháng ….. năm …………"
      Me.Can_Cu.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
      '
      'Tieu_de1
      '
      Me.Tieu_de1.Borders = DevExpress.XtraPrinting.BorderSide.None
      Me.Tieu_de1.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold)
      Me.Tieu_de1.LocationFloat = New DevExpress.Utils.PointFloat(4.000122!, 112.75!)
      Me.Tieu_de1.Name = "Tieu_de1"
      Me.Tieu_de1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
      Me.Tieu_de1.SizeF = New System.Drawing.SizeF(775.9999!, 29.25!)
      Me.Tieu_de1.StylePriority.UseBorders = False
      Me.Tieu_de1.StylePriority.UseFont = False
      Me.Tieu_de1.StylePriority.UseTextAlignment = False
      Me.Tieu_de1.Text = "THÔNG BÁO"
      Me.Tieu_de1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
      '
      'Thong_ke_theo
      '
      Me.Thong_ke_theo.Borders = DevExpress.XtraPrinting.BorderSide.None
      Me.Thong_ke_theo.Font = New System.Drawing.Font("Times New Roman", 12.0!)
      Me.Thong_ke_theo.LocationFloat = New DevExpress.Utils.PointFloat(4.000122!, 142.0!)
      Me.Thong_ke_theo.Name = "Thong_ke_theo"
      Me.Thong_ke_theo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
      Me.Thong_ke_theo.SizeF = New System.Drawing.SizeF(777.0!, 22.0!)
      Me.Thong_ke_theo.StylePriority.UseBorders = False
      Me.Thong_ke_theo.StylePriority.UseFont = False
      Me.Thong_ke_theo.StylePriority.UseTextAlignment = False
      Me.Thong_ke_theo.Text = "( V/v theo dõi rèn luyện của HSSV)"
      Me.Thong_ke_theo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
      '
      'XrLabel4
      '
      Me.XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.None
      Me.XrLabel4.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
      Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(9.999999!, 41.75!)
      Me.XrLabel4.Name = "XrLabel4"
      Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
      Me.XrLabel4.SizeF = New System.Drawing.SizeF(355.5831!, 23.0!)
      Me.XrLabel4.StylePriority.UseBorders = False
      Me.XrLabel4.StylePriority.UseFont = False
      Me.XrLabel4.StylePriority.UseTextAlignment = False
      Me.XrLabel4.Text = "TRƯỜNG CAO ĐẲNG NGHỀ "
      Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
      '
      'XrLabel6
      '
      Me.XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.None
      Me.XrLabel6.Font = New System.Drawing.Font("Times New Roman", 10.0!)
      Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(9.999998!, 89.75!)
      Me.XrLabel6.Name = "XrLabel6"
      Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
      Me.XrLabel6.SizeF = New System.Drawing.SizeF(354.5832!, 23.0!)
      Me.XrLabel6.StylePriority.UseBorders = False
      Me.XrLabel6.StylePriority.UseFont = False
      Me.XrLabel6.StylePriority.UseTextAlignment = False
      Me.XrLabel6.Text = "Số ……………TB - HSSV"
      Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
      '
      'XrLine1
      '
      Me.XrLine1.Borders = DevExpress.XtraPrinting.BorderSide.None
      Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(78.5!, 87.75!)
      Me.XrLine1.Name = "XrLine1"
      Me.XrLine1.SizeF = New System.Drawing.SizeF(224.0!, 2.0!)
      Me.XrLine1.StylePriority.UseBorders = False
      '
      'Tieu_de_ten_bo
      '
      Me.Tieu_de_ten_bo.Borders = DevExpress.XtraPrinting.BorderSide.None
      Me.Tieu_de_ten_bo.Font = New System.Drawing.Font("Times New Roman", 12.0!)
      Me.Tieu_de_ten_bo.LocationFloat = New DevExpress.Utils.PointFloat(10.0!, 18.75!)
      Me.Tieu_de_ten_bo.Name = "Tieu_de_ten_bo"
      Me.Tieu_de_ten_bo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
      Me.Tieu_de_ten_bo.SizeF = New System.Drawing.SizeF(355.5831!, 23.0!)
      Me.Tieu_de_ten_bo.StylePriority.UseBorders = False
      Me.Tieu_de_ten_bo.StylePriority.UseFont = False
      Me.Tieu_de_ten_bo.StylePriority.UseTextAlignment = False
      Me.Tieu_de_ten_bo.Text = "BỘ LAO ĐỘNG THƯƠNG BINH VÀ XÃ HỘI"
      Me.Tieu_de_ten_bo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
      '
      'Tieu_de_ten_truong
      '
      Me.Tieu_de_ten_truong.Borders = DevExpress.XtraPrinting.BorderSide.None
      Me.Tieu_de_ten_truong.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
      Me.Tieu_de_ten_truong.LocationFloat = New DevExpress.Utils.PointFloat(10.0!, 64.75!)
      Me.Tieu_de_ten_truong.Name = "Tieu_de_ten_truong"
      Me.Tieu_de_ten_truong.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
      Me.Tieu_de_ten_truong.SizeF = New System.Drawing.SizeF(354.5832!, 23.0!)
      Me.Tieu_de_ten_truong.StylePriority.UseBorders = False
      Me.Tieu_de_ten_truong.StylePriority.UseFont = False
      Me.Tieu_de_ten_truong.StylePriority.UseTextAlignment = False
      Me.Tieu_de_ten_truong.Text = "VÂN SƠN"
      Me.Tieu_de_ten_truong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
      '
      'XrLabel2
      '
      Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
      Me.XrLabel2.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
      Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(406.5832!, 41.75002!)
      Me.XrLabel2.Name = "XrLabel2"
      Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
      Me.XrLabel2.SizeF = New System.Drawing.SizeF(362.9168!, 23.0!)
      Me.XrLabel2.StylePriority.UseBorders = False
      Me.XrLabel2.StylePriority.UseFont = False
      Me.XrLabel2.StylePriority.UseTextAlignment = False
      Me.XrLabel2.Text = "Độc lập - Tự do - Hạnh phúc"
      Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
      '
      'Thoi_gian_ki
      '
      Me.Thoi_gian_ki.Borders = DevExpress.XtraPrinting.BorderSide.None
      Me.Thoi_gian_ki.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
      Me.Thoi_gian_ki.LocationFloat = New DevExpress.Utils.PointFloat(406.5833!, 87.75!)
      Me.Thoi_gian_ki.Name = "Thoi_gian_ki"
      Me.Thoi_gian_ki.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
      Me.Thoi_gian_ki.SizeF = New System.Drawing.SizeF(361.9167!, 23.0!)
      Me.Thoi_gian_ki.StylePriority.UseBorders = False
      Me.Thoi_gian_ki.StylePriority.UseFont = False
      Me.Thoi_gian_ki.StylePriority.UseTextAlignment = False
      Me.Thoi_gian_ki.Text = "Tp.HCM, ngày   tháng  năm 2015"
      Me.Thoi_gian_ki.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
      '
      'XrLabel1
      '
      Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
      Me.XrLabel1.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
      Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(406.5832!, 18.75003!)
      Me.XrLabel1.Name = "XrLabel1"
      Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
      Me.XrLabel1.SizeF = New System.Drawing.SizeF(362.9168!, 23.0!)
      Me.XrLabel1.StylePriority.UseBorders = False
      Me.XrLabel1.StylePriority.UseFont = False
      Me.XrLabel1.StylePriority.UseTextAlignment = False
      Me.XrLabel1.Text = "CỘNG HÒA XÃ HỘI CHỦ NGHĨA VIỆT NAM"
      Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
      '
      'XrLine2
      '
      Me.XrLine2.Borders = DevExpress.XtraPrinting.BorderSide.None
      Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(503.8751!, 64.75002!)
      Me.XrLine2.Name = "XrLine2"
      Me.XrLine2.SizeF = New System.Drawing.SizeF(166.0!, 2.0!)
      Me.XrLine2.StylePriority.UseBorders = False
      '
      'TopMargin
      '
      Me.TopMargin.HeightF = 40.0!
      Me.TopMargin.Name = "TopMargin"
      Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
      Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
      '
      'BottomMargin
      '
      Me.BottomMargin.HeightF = 40.0!
      Me.BottomMargin.Name = "BottomMargin"
      Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
      Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
      '
      'ReportHeader
      '
      Me.ReportHeader.HeightF = 0.0!
      Me.ReportHeader.Name = "ReportHeader"
      '
      'ReportFooter
      '
      Me.ReportFooter.HeightF = 0.0!
      Me.ReportFooter.Name = "ReportFooter"
      '
      'rpt_ThuTheoDoiDiemRL
      '
      Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.ReportFooter})
      Me.Landscape = True
      Me.Margins = New System.Drawing.Printing.Margins(20, 16, 40, 40)
      Me.PageHeight = 583
      Me.PageWidth = 827
      Me.PaperKind = System.Drawing.Printing.PaperKind.A5
      Me.Version = "10.1"
      CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

   End Sub
   Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
   Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
   Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
   Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
   Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
   Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
   Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
   Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
   Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
   Friend WithEvents Thoi_gian_ki As DevExpress.XtraReports.UI.XRLabel
   Friend WithEvents Ho_ten_2 As DevExpress.XtraReports.UI.XRLabel
   Friend WithEvents Dia_chi_tt As DevExpress.XtraReports.UI.XRLabel
   Friend WithEvents XrPanel1 As DevExpress.XtraReports.UI.XRPanel
   Friend WithEvents Tieu_de1 As DevExpress.XtraReports.UI.XRLabel
   Friend WithEvents Thong_ke_theo As DevExpress.XtraReports.UI.XRLabel
   Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
   Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
   Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
   Friend WithEvents Tieu_de_ten_bo As DevExpress.XtraReports.UI.XRLabel
   Friend WithEvents Tieu_de_ten_truong As DevExpress.XtraReports.UI.XRLabel
   Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
   Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
   Friend WithEvents Ten_lop As DevExpress.XtraReports.UI.XRLabel
   Friend WithEvents Ho_ten As DevExpress.XtraReports.UI.XRLabel
   Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
   Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
   Friend WithEvents Nay_em As DevExpress.XtraReports.UI.XRLabel
   Friend WithEvents Can_Cu As DevExpress.XtraReports.UI.XRLabel
   Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
   Friend WithEvents XrPanel2 As DevExpress.XtraReports.UI.XRPanel
End Class
