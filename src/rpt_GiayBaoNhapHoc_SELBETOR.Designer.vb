<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpt_GiayBaoNhapHoc_SELBETOR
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
        Me.Tieu_de_ten_bo = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ten_truong = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTen_giay = New DevExpress.XtraReports.UI.XRLabel()
        Me.lbl1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lbl2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lbl3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lbl4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.He_dao_tao = New DevExpress.XtraReports.UI.XRLabel()
        Me.lbl5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Thoi_gian = New DevExpress.XtraReports.UI.XRLabel()
        Me.lbl6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lbl7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lbl8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_noi_ky = New DevExpress.XtraReports.UI.XRLabel()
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
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Tieu_de_ten_bo, Me.Tieu_de_ten_truong, Me.lblTen_giay, Me.lbl1, Me.lbl2, Me.lbl3, Me.lbl4, Me.He_dao_tao, Me.lbl5, Me.Thoi_gian, Me.lbl6, Me.lbl7, Me.lbl8, Me.Tieu_de_noi_ky})
        Me.Detail.HeightF = 364.0!
        Me.Detail.Name = "Detail"
        '
        'Tieu_de_ten_bo
        '
        Me.Tieu_de_ten_bo.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.Tieu_de_ten_bo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.Tieu_de_ten_bo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ten_bo.SizeF = New System.Drawing.SizeF(776.0!, 25.0!)
        Me.Tieu_de_ten_bo.StylePriority.UseFont = False
        Me.Tieu_de_ten_bo.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_bo.Text = ""
        Me.Tieu_de_ten_bo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.Tieu_de_ten_bo.Name = "Tieu_de_ten_bo"
        '
        'Tieu_de_ten_truong
        '
        Me.Tieu_de_ten_truong.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_ten_truong.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 28.0!)
        Me.Tieu_de_ten_truong.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ten_truong.SizeF = New System.Drawing.SizeF(776.0!, 25.0!)
        Me.Tieu_de_ten_truong.StylePriority.UseFont = False
        Me.Tieu_de_ten_truong.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_truong.Text = ""
        Me.Tieu_de_ten_truong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.Tieu_de_ten_truong.Name = "Tieu_de_ten_truong"
        '
        'lblTen_giay
        '
        Me.lblTen_giay.Font = New System.Drawing.Font("Times New Roman", 16.0!, System.Drawing.FontStyle.Bold)
        Me.lblTen_giay.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 56.0!)
        Me.lblTen_giay.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTen_giay.SizeF = New System.Drawing.SizeF(776.0!, 25.0!)
        Me.lblTen_giay.StylePriority.UseFont = False
        Me.lblTen_giay.StylePriority.UseTextAlignment = False
        Me.lblTen_giay.Text = "GIẤY BÁO NHẬP HỌC"
        Me.lblTen_giay.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.lblTen_giay.Name = "lblTen_giay"
        '
        'lbl1
        '
        Me.lbl1.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.lbl1.LocationFloat = New DevExpress.Utils.PointFloat(40.0!, 104.0!)
        Me.lbl1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl1.SizeF = New System.Drawing.SizeF(716.0!, 23.0!)
        Me.lbl1.StylePriority.UseFont = False
        Me.lbl1.StylePriority.UseTextAlignment = False
        Me.lbl1.Text = "Họ và tên thí sinh: ........................................................................................."
        Me.lbl1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.lbl1.Multiline = True
        Me.lbl1.Name = "lbl1"
        '
        'lbl2
        '
        Me.lbl2.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.lbl2.LocationFloat = New DevExpress.Utils.PointFloat(40.0!, 134.0!)
        Me.lbl2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl2.SizeF = New System.Drawing.SizeF(716.0!, 23.0!)
        Me.lbl2.StylePriority.UseFont = False
        Me.lbl2.StylePriority.UseTextAlignment = False
        Me.lbl2.Text = "Ngày sinh: ..................................      Số báo danh: ......................................"
        Me.lbl2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.lbl2.Multiline = True
        Me.lbl2.Name = "lbl2"
        '
        'lbl3
        '
        Me.lbl3.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.lbl3.LocationFloat = New DevExpress.Utils.PointFloat(40.0!, 164.0!)
        Me.lbl3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl3.SizeF = New System.Drawing.SizeF(716.0!, 23.0!)
        Me.lbl3.StylePriority.UseFont = False
        Me.lbl3.StylePriority.UseTextAlignment = False
        Me.lbl3.Text = "Địa chỉ: .........................................................................................................."
        Me.lbl3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.lbl3.Multiline = True
        Me.lbl3.Name = "lbl3"
        '
        'lbl4
        '
        Me.lbl4.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.lbl4.LocationFloat = New DevExpress.Utils.PointFloat(40.0!, 194.0!)
        Me.lbl4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl4.SizeF = New System.Drawing.SizeF(230.0!, 23.0!)
        Me.lbl4.StylePriority.UseFont = False
        Me.lbl4.StylePriority.UseTextAlignment = False
        Me.lbl4.Text = "Đã trúng tuyển hệ:"
        Me.lbl4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.lbl4.Name = "lbl4"
        '
        'He_dao_tao
        '
        Me.He_dao_tao.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.He_dao_tao.LocationFloat = New DevExpress.Utils.PointFloat(270.0!, 194.0!)
        Me.He_dao_tao.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.He_dao_tao.SizeF = New System.Drawing.SizeF(486.0!, 23.0!)
        Me.He_dao_tao.StylePriority.UseFont = False
        Me.He_dao_tao.StylePriority.UseTextAlignment = False
        Me.He_dao_tao.Text = ""
        Me.He_dao_tao.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.He_dao_tao.Name = "He_dao_tao"
        '
        'lbl5
        '
        Me.lbl5.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.lbl5.LocationFloat = New DevExpress.Utils.PointFloat(40.0!, 224.0!)
        Me.lbl5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl5.SizeF = New System.Drawing.SizeF(230.0!, 23.0!)
        Me.lbl5.StylePriority.UseFont = False
        Me.lbl5.StylePriority.UseTextAlignment = False
        Me.lbl5.Text = "Thời gian đào tạo:"
        Me.lbl5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.lbl5.Name = "lbl5"
        '
        'Thoi_gian
        '
        Me.Thoi_gian.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Thoi_gian.LocationFloat = New DevExpress.Utils.PointFloat(270.0!, 224.0!)
        Me.Thoi_gian.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Thoi_gian.SizeF = New System.Drawing.SizeF(486.0!, 23.0!)
        Me.Thoi_gian.StylePriority.UseFont = False
        Me.Thoi_gian.StylePriority.UseTextAlignment = False
        Me.Thoi_gian.Text = ""
        Me.Thoi_gian.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.Thoi_gian.Name = "Thoi_gian"
        '
        'lbl6
        '
        Me.lbl6.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.lbl6.LocationFloat = New DevExpress.Utils.PointFloat(40.0!, 254.0!)
        Me.lbl6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl6.SizeF = New System.Drawing.SizeF(716.0!, 23.0!)
        Me.lbl6.StylePriority.UseFont = False
        Me.lbl6.StylePriority.UseTextAlignment = False
        Me.lbl6.Text = "Thời gian nhập học: ......................................................................................."
        Me.lbl6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.lbl6.Multiline = True
        Me.lbl6.Name = "lbl6"
        '
        'lbl7
        '
        Me.lbl7.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.lbl7.LocationFloat = New DevExpress.Utils.PointFloat(40.0!, 284.0!)
        Me.lbl7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl7.SizeF = New System.Drawing.SizeF(716.0!, 23.0!)
        Me.lbl7.StylePriority.UseFont = False
        Me.lbl7.StylePriority.UseTextAlignment = False
        Me.lbl7.Text = "Khi đến nhập học thí sinh mang theo giấy báo này và các giấy tờ theo quy định."
        Me.lbl7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.lbl7.Multiline = True
        Me.lbl7.Name = "lbl7"
        '
        'lbl8
        '
        Me.lbl8.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.lbl8.LocationFloat = New DevExpress.Utils.PointFloat(40.0!, 314.0!)
        Me.lbl8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl8.SizeF = New System.Drawing.SizeF(230.0!, 23.0!)
        Me.lbl8.StylePriority.UseFont = False
        Me.lbl8.StylePriority.UseTextAlignment = False
        Me.lbl8.Text = ""
        Me.lbl8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.lbl8.Name = "lbl8"
        '
        'Tieu_de_noi_ky
        '
        Me.Tieu_de_noi_ky.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_noi_ky.LocationFloat = New DevExpress.Utils.PointFloat(270.0!, 314.0!)
        Me.Tieu_de_noi_ky.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_noi_ky.SizeF = New System.Drawing.SizeF(486.0!, 23.0!)
        Me.Tieu_de_noi_ky.StylePriority.UseFont = False
        Me.Tieu_de_noi_ky.StylePriority.UseTextAlignment = False
        Me.Tieu_de_noi_ky.Text = ""
        Me.Tieu_de_noi_ky.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.Tieu_de_noi_ky.Name = "Tieu_de_noi_ky"
        '
        'rpt_GiayBaoNhapHoc_SELBETOR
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
    Friend WithEvents Tieu_de_ten_bo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ten_truong As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTen_giay As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents He_dao_tao As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Thoi_gian As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_noi_ky As DevExpress.XtraReports.UI.XRLabel
End Class
