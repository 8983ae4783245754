<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpt_DonXinHocGDTX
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
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.lblQuoc_hieu = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTieu_ngu = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTen_don = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblChuong_trinh = New DevExpress.XtraReports.UI.XRLabel()
        Me.Kinh_gui = New DevExpress.XtraReports.UI.XRLabel()
        Me.lbl1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Ho_ten = New DevExpress.XtraReports.UI.XRLabel()
        Me.lbl2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Ngay_sinh = New DevExpress.XtraReports.UI.XRLabel()
        Me.lbl3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Gioi_tinh = New DevExpress.XtraReports.UI.XRLabel()
        Me.lbl4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Dan_toc = New DevExpress.XtraReports.UI.XRLabel()
        Me.lbl5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Dia_chi_tt = New DevExpress.XtraReports.UI.XRLabel()
        Me.lbl6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Dienthoai_canhan = New DevExpress.XtraReports.UI.XRLabel()
        Me.lbl7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Ho_ten_cha = New DevExpress.XtraReports.UI.XRLabel()
        Me.lbl8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Ho_ten_me = New DevExpress.XtraReports.UI.XRLabel()
        Me.lbl9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Ten_truong_THPT = New DevExpress.XtraReports.UI.XRLabel()
        Me.lbl10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Chuyen_nganh = New DevExpress.XtraReports.UI.XRLabel()
        Me.lbl11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lbl12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_noi_ky = New DevExpress.XtraReports.UI.XRLabel()
        Me.lbl13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Nguoi_lam_don = New DevExpress.XtraReports.UI.XRLabel()
        Me.Ngat_trang = New DevExpress.XtraReports.UI.XRPageBreak()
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
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblQuoc_hieu, Me.lblTieu_ngu, Me.lblTen_don, Me.lblChuong_trinh, Me.Kinh_gui, Me.lbl1, Me.Ho_ten, Me.lbl2, Me.Ngay_sinh, Me.lbl3, Me.Gioi_tinh, Me.lbl4, Me.Dan_toc, Me.lbl5, Me.Dia_chi_tt, Me.lbl6, Me.Dienthoai_canhan, Me.lbl7, Me.Ho_ten_cha, Me.lbl8, Me.Ho_ten_me, Me.lbl9, Me.Ten_truong_THPT, Me.lbl10, Me.Chuyen_nganh, Me.lbl11, Me.lbl12, Me.Tieu_de_noi_ky, Me.lbl13, Me.Nguoi_lam_don, Me.Ngat_trang})
        Me.Detail.HeightF = 570.0!
        Me.Detail.Name = "Detail"
        '
        'lblQuoc_hieu
        '
        Me.lblQuoc_hieu.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblQuoc_hieu.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblQuoc_hieu.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblQuoc_hieu.SizeF = New System.Drawing.SizeF(776.0!, 25.0!)
        Me.lblQuoc_hieu.StylePriority.UseFont = False
        Me.lblQuoc_hieu.StylePriority.UseTextAlignment = False
        Me.lblQuoc_hieu.Text = "CỘNG HÒA XÃ HỘI CHỦ NGHĨA VIỆT NAM"
        Me.lblQuoc_hieu.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.lblQuoc_hieu.Name = "lblQuoc_hieu"
        '
        'lblTieu_ngu
        '
        Me.lblTieu_ngu.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.lblTieu_ngu.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 28.0!)
        Me.lblTieu_ngu.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTieu_ngu.SizeF = New System.Drawing.SizeF(776.0!, 25.0!)
        Me.lblTieu_ngu.StylePriority.UseFont = False
        Me.lblTieu_ngu.StylePriority.UseTextAlignment = False
        Me.lblTieu_ngu.Text = "Độc lập - Tự do - Hạnh phúc"
        Me.lblTieu_ngu.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.lblTieu_ngu.Name = "lblTieu_ngu"
        '
        'lblTen_don
        '
        Me.lblTen_don.Font = New System.Drawing.Font("Times New Roman", 16.0!, System.Drawing.FontStyle.Bold)
        Me.lblTen_don.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 56.0!)
        Me.lblTen_don.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTen_don.SizeF = New System.Drawing.SizeF(776.0!, 25.0!)
        Me.lblTen_don.StylePriority.UseFont = False
        Me.lblTen_don.StylePriority.UseTextAlignment = False
        Me.lblTen_don.Text = "ĐƠN XIN HỌC"
        Me.lblTen_don.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.lblTen_don.Name = "lblTen_don"
        '
        'lblChuong_trinh
        '
        Me.lblChuong_trinh.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.lblChuong_trinh.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 84.0!)
        Me.lblChuong_trinh.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblChuong_trinh.SizeF = New System.Drawing.SizeF(776.0!, 25.0!)
        Me.lblChuong_trinh.StylePriority.UseFont = False
        Me.lblChuong_trinh.StylePriority.UseTextAlignment = False
        Me.lblChuong_trinh.Text = "(Chương trình giáo dục thường xuyên cấp THPT kết hợp học nghề)"
        Me.lblChuong_trinh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.lblChuong_trinh.Name = "lblChuong_trinh"
        '
        'Kinh_gui
        '
        Me.Kinh_gui.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.Kinh_gui.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 112.0!)
        Me.Kinh_gui.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Kinh_gui.SizeF = New System.Drawing.SizeF(776.0!, 25.0!)
        Me.Kinh_gui.StylePriority.UseFont = False
        Me.Kinh_gui.StylePriority.UseTextAlignment = False
        Me.Kinh_gui.Text = ""
        Me.Kinh_gui.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.Kinh_gui.Name = "Kinh_gui"
        '
        'lbl1
        '
        Me.lbl1.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.lbl1.LocationFloat = New DevExpress.Utils.PointFloat(40.0!, 160.0!)
        Me.lbl1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl1.SizeF = New System.Drawing.SizeF(230.0!, 23.0!)
        Me.lbl1.StylePriority.UseFont = False
        Me.lbl1.StylePriority.UseTextAlignment = False
        Me.lbl1.Text = "Họ và tên:"
        Me.lbl1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.lbl1.Name = "lbl1"
        '
        'Ho_ten
        '
        Me.Ho_ten.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Ho_ten.LocationFloat = New DevExpress.Utils.PointFloat(270.0!, 160.0!)
        Me.Ho_ten.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ho_ten.SizeF = New System.Drawing.SizeF(486.0!, 23.0!)
        Me.Ho_ten.StylePriority.UseFont = False
        Me.Ho_ten.StylePriority.UseTextAlignment = False
        Me.Ho_ten.Text = ""
        Me.Ho_ten.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.Ho_ten.Name = "Ho_ten"
        '
        'lbl2
        '
        Me.lbl2.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.lbl2.LocationFloat = New DevExpress.Utils.PointFloat(40.0!, 190.0!)
        Me.lbl2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl2.SizeF = New System.Drawing.SizeF(230.0!, 23.0!)
        Me.lbl2.StylePriority.UseFont = False
        Me.lbl2.StylePriority.UseTextAlignment = False
        Me.lbl2.Text = "Ngày sinh:"
        Me.lbl2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.lbl2.Name = "lbl2"
        '
        'Ngay_sinh
        '
        Me.Ngay_sinh.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Ngay_sinh.LocationFloat = New DevExpress.Utils.PointFloat(270.0!, 190.0!)
        Me.Ngay_sinh.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ngay_sinh.SizeF = New System.Drawing.SizeF(486.0!, 23.0!)
        Me.Ngay_sinh.StylePriority.UseFont = False
        Me.Ngay_sinh.StylePriority.UseTextAlignment = False
        Me.Ngay_sinh.Text = ""
        Me.Ngay_sinh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.Ngay_sinh.Name = "Ngay_sinh"
        '
        'lbl3
        '
        Me.lbl3.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.lbl3.LocationFloat = New DevExpress.Utils.PointFloat(40.0!, 220.0!)
        Me.lbl3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl3.SizeF = New System.Drawing.SizeF(230.0!, 23.0!)
        Me.lbl3.StylePriority.UseFont = False
        Me.lbl3.StylePriority.UseTextAlignment = False
        Me.lbl3.Text = "Giới tính:"
        Me.lbl3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.lbl3.Name = "lbl3"
        '
        'Gioi_tinh
        '
        Me.Gioi_tinh.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Gioi_tinh.LocationFloat = New DevExpress.Utils.PointFloat(270.0!, 220.0!)
        Me.Gioi_tinh.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Gioi_tinh.SizeF = New System.Drawing.SizeF(486.0!, 23.0!)
        Me.Gioi_tinh.StylePriority.UseFont = False
        Me.Gioi_tinh.StylePriority.UseTextAlignment = False
        Me.Gioi_tinh.Text = ""
        Me.Gioi_tinh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.Gioi_tinh.Name = "Gioi_tinh"
        '
        'lbl4
        '
        Me.lbl4.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.lbl4.LocationFloat = New DevExpress.Utils.PointFloat(40.0!, 250.0!)
        Me.lbl4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl4.SizeF = New System.Drawing.SizeF(230.0!, 23.0!)
        Me.lbl4.StylePriority.UseFont = False
        Me.lbl4.StylePriority.UseTextAlignment = False
        Me.lbl4.Text = "Dân tộc:"
        Me.lbl4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.lbl4.Name = "lbl4"
        '
        'Dan_toc
        '
        Me.Dan_toc.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Dan_toc.LocationFloat = New DevExpress.Utils.PointFloat(270.0!, 250.0!)
        Me.Dan_toc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Dan_toc.SizeF = New System.Drawing.SizeF(486.0!, 23.0!)
        Me.Dan_toc.StylePriority.UseFont = False
        Me.Dan_toc.StylePriority.UseTextAlignment = False
        Me.Dan_toc.Text = ""
        Me.Dan_toc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.Dan_toc.Name = "Dan_toc"
        '
        'lbl5
        '
        Me.lbl5.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.lbl5.LocationFloat = New DevExpress.Utils.PointFloat(40.0!, 280.0!)
        Me.lbl5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl5.SizeF = New System.Drawing.SizeF(230.0!, 23.0!)
        Me.lbl5.StylePriority.UseFont = False
        Me.lbl5.StylePriority.UseTextAlignment = False
        Me.lbl5.Text = "Địa chỉ thường trú:"
        Me.lbl5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.lbl5.Name = "lbl5"
        '
        'Dia_chi_tt
        '
        Me.Dia_chi_tt.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Dia_chi_tt.LocationFloat = New DevExpress.Utils.PointFloat(270.0!, 280.0!)
        Me.Dia_chi_tt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Dia_chi_tt.SizeF = New System.Drawing.SizeF(486.0!, 23.0!)
        Me.Dia_chi_tt.StylePriority.UseFont = False
        Me.Dia_chi_tt.StylePriority.UseTextAlignment = False
        Me.Dia_chi_tt.Text = ""
        Me.Dia_chi_tt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.Dia_chi_tt.Name = "Dia_chi_tt"
        '
        'lbl6
        '
        Me.lbl6.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.lbl6.LocationFloat = New DevExpress.Utils.PointFloat(40.0!, 310.0!)
        Me.lbl6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl6.SizeF = New System.Drawing.SizeF(230.0!, 23.0!)
        Me.lbl6.StylePriority.UseFont = False
        Me.lbl6.StylePriority.UseTextAlignment = False
        Me.lbl6.Text = "Điện thoại:"
        Me.lbl6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.lbl6.Name = "lbl6"
        '
        'Dienthoai_canhan
        '
        Me.Dienthoai_canhan.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Dienthoai_canhan.LocationFloat = New DevExpress.Utils.PointFloat(270.0!, 310.0!)
        Me.Dienthoai_canhan.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Dienthoai_canhan.SizeF = New System.Drawing.SizeF(486.0!, 23.0!)
        Me.Dienthoai_canhan.StylePriority.UseFont = False
        Me.Dienthoai_canhan.StylePriority.UseTextAlignment = False
        Me.Dienthoai_canhan.Text = ""
        Me.Dienthoai_canhan.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.Dienthoai_canhan.Name = "Dienthoai_canhan"
        '
        'lbl7
        '
        Me.lbl7.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.lbl7.LocationFloat = New DevExpress.Utils.PointFloat(40.0!, 340.0!)
        Me.lbl7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl7.SizeF = New System.Drawing.SizeF(230.0!, 23.0!)
        Me.lbl7.StylePriority.UseFont = False
        Me.lbl7.StylePriority.UseTextAlignment = False
        Me.lbl7.Text = "Họ tên cha:"
        Me.lbl7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.lbl7.Name = "lbl7"
        '
        'Ho_ten_cha
        '
        Me.Ho_ten_cha.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Ho_ten_cha.LocationFloat = New DevExpress.Utils.PointFloat(270.0!, 340.0!)
        Me.Ho_ten_cha.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ho_ten_cha.SizeF = New System.Drawing.SizeF(486.0!, 23.0!)
        Me.Ho_ten_cha.StylePriority.UseFont = False
        Me.Ho_ten_cha.StylePriority.UseTextAlignment = False
        Me.Ho_ten_cha.Text = ""
        Me.Ho_ten_cha.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.Ho_ten_cha.Name = "Ho_ten_cha"
        '
        'lbl8
        '
        Me.lbl8.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.lbl8.LocationFloat = New DevExpress.Utils.PointFloat(40.0!, 370.0!)
        Me.lbl8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl8.SizeF = New System.Drawing.SizeF(230.0!, 23.0!)
        Me.lbl8.StylePriority.UseFont = False
        Me.lbl8.StylePriority.UseTextAlignment = False
        Me.lbl8.Text = "Họ tên mẹ:"
        Me.lbl8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.lbl8.Name = "lbl8"
        '
        'Ho_ten_me
        '
        Me.Ho_ten_me.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Ho_ten_me.LocationFloat = New DevExpress.Utils.PointFloat(270.0!, 370.0!)
        Me.Ho_ten_me.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ho_ten_me.SizeF = New System.Drawing.SizeF(486.0!, 23.0!)
        Me.Ho_ten_me.StylePriority.UseFont = False
        Me.Ho_ten_me.StylePriority.UseTextAlignment = False
        Me.Ho_ten_me.Text = ""
        Me.Ho_ten_me.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.Ho_ten_me.Name = "Ho_ten_me"
        '
        'lbl9
        '
        Me.lbl9.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.lbl9.LocationFloat = New DevExpress.Utils.PointFloat(40.0!, 400.0!)
        Me.lbl9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl9.SizeF = New System.Drawing.SizeF(230.0!, 23.0!)
        Me.lbl9.StylePriority.UseFont = False
        Me.lbl9.StylePriority.UseTextAlignment = False
        Me.lbl9.Text = "Học sinh trường:"
        Me.lbl9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.lbl9.Name = "lbl9"
        '
        'Ten_truong_THPT
        '
        Me.Ten_truong_THPT.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Ten_truong_THPT.LocationFloat = New DevExpress.Utils.PointFloat(270.0!, 400.0!)
        Me.Ten_truong_THPT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ten_truong_THPT.SizeF = New System.Drawing.SizeF(486.0!, 23.0!)
        Me.Ten_truong_THPT.StylePriority.UseFont = False
        Me.Ten_truong_THPT.StylePriority.UseTextAlignment = False
        Me.Ten_truong_THPT.Text = ""
        Me.Ten_truong_THPT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.Ten_truong_THPT.Name = "Ten_truong_THPT"
        '
        'lbl10
        '
        Me.lbl10.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.lbl10.LocationFloat = New DevExpress.Utils.PointFloat(40.0!, 430.0!)
        Me.lbl10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl10.SizeF = New System.Drawing.SizeF(230.0!, 23.0!)
        Me.lbl10.StylePriority.UseFont = False
        Me.lbl10.StylePriority.UseTextAlignment = False
        Me.lbl10.Text = "Xin học nghề:"
        Me.lbl10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.lbl10.Name = "lbl10"
        '
        'Chuyen_nganh
        '
        Me.Chuyen_nganh.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Chuyen_nganh.LocationFloat = New DevExpress.Utils.PointFloat(270.0!, 430.0!)
        Me.Chuyen_nganh.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Chuyen_nganh.SizeF = New System.Drawing.SizeF(486.0!, 23.0!)
        Me.Chuyen_nganh.StylePriority.UseFont = False
        Me.Chuyen_nganh.StylePriority.UseTextAlignment = False
        Me.Chuyen_nganh.Text = ""
        Me.Chuyen_nganh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.Chuyen_nganh.Name = "Chuyen_nganh"
        '
        'lbl11
        '
        Me.lbl11.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.lbl11.LocationFloat = New DevExpress.Utils.PointFloat(40.0!, 460.0!)
        Me.lbl11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl11.SizeF = New System.Drawing.SizeF(716.0!, 23.0!)
        Me.lbl11.StylePriority.UseFont = False
        Me.lbl11.StylePriority.UseTextAlignment = False
        Me.lbl11.Text = "Em xin hứa chấp hành đầy đủ nội quy, quy chế của nhà trường."
        Me.lbl11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.lbl11.Multiline = True
        Me.lbl11.Name = "lbl11"
        '
        'lbl12
        '
        Me.lbl12.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.lbl12.LocationFloat = New DevExpress.Utils.PointFloat(40.0!, 490.0!)
        Me.lbl12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl12.SizeF = New System.Drawing.SizeF(230.0!, 23.0!)
        Me.lbl12.StylePriority.UseFont = False
        Me.lbl12.StylePriority.UseTextAlignment = False
        Me.lbl12.Text = ""
        Me.lbl12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.lbl12.Name = "lbl12"
        '
        'Tieu_de_noi_ky
        '
        Me.Tieu_de_noi_ky.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_noi_ky.LocationFloat = New DevExpress.Utils.PointFloat(270.0!, 490.0!)
        Me.Tieu_de_noi_ky.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_noi_ky.SizeF = New System.Drawing.SizeF(486.0!, 23.0!)
        Me.Tieu_de_noi_ky.StylePriority.UseFont = False
        Me.Tieu_de_noi_ky.StylePriority.UseTextAlignment = False
        Me.Tieu_de_noi_ky.Text = ""
        Me.Tieu_de_noi_ky.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.Tieu_de_noi_ky.Name = "Tieu_de_noi_ky"
        '
        'lbl13
        '
        Me.lbl13.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.lbl13.LocationFloat = New DevExpress.Utils.PointFloat(40.0!, 520.0!)
        Me.lbl13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl13.SizeF = New System.Drawing.SizeF(230.0!, 23.0!)
        Me.lbl13.StylePriority.UseFont = False
        Me.lbl13.StylePriority.UseTextAlignment = False
        Me.lbl13.Text = "Người làm đơn:"
        Me.lbl13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.lbl13.Name = "lbl13"
        '
        'Nguoi_lam_don
        '
        Me.Nguoi_lam_don.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Nguoi_lam_don.LocationFloat = New DevExpress.Utils.PointFloat(270.0!, 520.0!)
        Me.Nguoi_lam_don.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Nguoi_lam_don.SizeF = New System.Drawing.SizeF(486.0!, 23.0!)
        Me.Nguoi_lam_don.StylePriority.UseFont = False
        Me.Nguoi_lam_don.StylePriority.UseTextAlignment = False
        Me.Nguoi_lam_don.Text = ""
        Me.Nguoi_lam_don.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.Nguoi_lam_don.Name = "Nguoi_lam_don"
        '
        'Ngat_trang
        '
        Me.Ngat_trang.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 560.0!)
        Me.Ngat_trang.Name = "Ngat_trang"
        '
        'rpt_DonXinHocGDTX
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.TopMargin, Me.Detail, Me.BottomMargin})
        Me.Margins = New System.Drawing.Printing.Margins(30, 21, 26, 31)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Version = "10.1"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents lblQuoc_hieu As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTieu_ngu As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTen_don As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblChuong_trinh As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Kinh_gui As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ho_ten As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ngay_sinh As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Gioi_tinh As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Dan_toc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Dia_chi_tt As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Dienthoai_canhan As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ho_ten_cha As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ho_ten_me As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ten_truong_THPT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Chuyen_nganh As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_noi_ky As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Nguoi_lam_don As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ngat_trang As DevExpress.XtraReports.UI.XRPageBreak
End Class
