<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptTheSinhVien_SubRight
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptTheSinhVien_SubRight))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.lbChatLuongCao = New DevExpress.XtraReports.UI.XRLabel()
        Me.Nien_khoa = New DevExpress.XtraReports.UI.XRLabel()
        Me.lbKhoa_hoc = New DevExpress.XtraReports.UI.XRLabel()
        Me.Ten_lop = New DevExpress.XtraReports.UI.XRLabel()
        Me.lbTen_lop = New DevExpress.XtraReports.UI.XRLabel()
        Me.Ma_sv = New DevExpress.XtraReports.UI.XRLabel()
        Me.lbMa_sv = New DevExpress.XtraReports.UI.XRLabel()
        Me.Ho_ten = New DevExpress.XtraReports.UI.XRLabel()
        Me.picAnh = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.lbTheSV = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPictureBox3 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrPictureBox2 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.Transparent
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lbChatLuongCao, Me.Nien_khoa, Me.lbKhoa_hoc, Me.Ten_lop, Me.lbTen_lop, Me.Ma_sv, Me.lbMa_sv, Me.Ho_ten, Me.picAnh, Me.lbTheSV, Me.XrLabel3, Me.XrPictureBox3, Me.XrPictureBox2, Me.XrLabel9, Me.XrPictureBox1})
        Me.Detail.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.Detail.HeightF = 290.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.StylePriority.UseBackColor = False
        Me.Detail.StylePriority.UseFont = False
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lbChatLuongCao
        '
        Me.lbChatLuongCao.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lbChatLuongCao.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lbChatLuongCao.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.lbChatLuongCao.LocationFloat = New DevExpress.Utils.PointFloat(98.75032!, 90.58333!)
        Me.lbChatLuongCao.Name = "lbChatLuongCao"
        Me.lbChatLuongCao.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbChatLuongCao.SizeF = New System.Drawing.SizeF(240.6248!, 22.99998!)
        Me.lbChatLuongCao.StylePriority.UseBorders = False
        Me.lbChatLuongCao.StylePriority.UseFont = False
        Me.lbChatLuongCao.StylePriority.UseForeColor = False
        Me.lbChatLuongCao.StylePriority.UseTextAlignment = False
        Me.lbChatLuongCao.Text = "(LỚP CHẤT LƯỢNG CAO)"
        Me.lbChatLuongCao.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.lbChatLuongCao.Visible = False
        '
        'Nien_khoa
        '
        Me.Nien_khoa.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Nien_khoa.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Nien_khoa.ForeColor = System.Drawing.Color.Black
        Me.Nien_khoa.LocationFloat = New DevExpress.Utils.PointFloat(188.8752!, 158.5836!)
        Me.Nien_khoa.Name = "Nien_khoa"
        Me.Nien_khoa.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Nien_khoa.SizeF = New System.Drawing.SizeF(150.4999!, 19.00006!)
        Me.Nien_khoa.StylePriority.UseBorders = False
        Me.Nien_khoa.StylePriority.UseFont = False
        Me.Nien_khoa.StylePriority.UseForeColor = False
        Me.Nien_khoa.StylePriority.UseTextAlignment = False
        Me.Nien_khoa.Text = "2015-2016"
        Me.Nien_khoa.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lbKhoa_hoc
        '
        Me.lbKhoa_hoc.BorderColor = System.Drawing.Color.Navy
        Me.lbKhoa_hoc.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lbKhoa_hoc.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
        Me.lbKhoa_hoc.ForeColor = System.Drawing.Color.Black
        Me.lbKhoa_hoc.LocationFloat = New DevExpress.Utils.PointFloat(127.167!, 158.5835!)
        Me.lbKhoa_hoc.Name = "lbKhoa_hoc"
        Me.lbKhoa_hoc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbKhoa_hoc.SizeF = New System.Drawing.SizeF(61.70832!, 19.0!)
        Me.lbKhoa_hoc.StylePriority.UseBorderColor = False
        Me.lbKhoa_hoc.StylePriority.UseBorders = False
        Me.lbKhoa_hoc.StylePriority.UseFont = False
        Me.lbKhoa_hoc.StylePriority.UseForeColor = False
        Me.lbKhoa_hoc.StylePriority.UseTextAlignment = False
        Me.lbKhoa_hoc.Text = "Khóa: "
        Me.lbKhoa_hoc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Ten_lop
        '
        Me.Ten_lop.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Ten_lop.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Ten_lop.ForeColor = System.Drawing.Color.Black
        Me.Ten_lop.LocationFloat = New DevExpress.Utils.PointFloat(188.8752!, 139.5836!)
        Me.Ten_lop.Name = "Ten_lop"
        Me.Ten_lop.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ten_lop.SizeF = New System.Drawing.SizeF(150.4999!, 19.00008!)
        Me.Ten_lop.StylePriority.UseBorders = False
        Me.Ten_lop.StylePriority.UseFont = False
        Me.Ten_lop.StylePriority.UseForeColor = False
        Me.Ten_lop.StylePriority.UseTextAlignment = False
        Me.Ten_lop.Text = "CCNTTK15"
        Me.Ten_lop.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lbTen_lop
        '
        Me.lbTen_lop.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lbTen_lop.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
        Me.lbTen_lop.ForeColor = System.Drawing.Color.Black
        Me.lbTen_lop.LocationFloat = New DevExpress.Utils.PointFloat(127.1669!, 139.5836!)
        Me.lbTen_lop.Name = "lbTen_lop"
        Me.lbTen_lop.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbTen_lop.SizeF = New System.Drawing.SizeF(61.70831!, 18.99998!)
        Me.lbTen_lop.StylePriority.UseBorders = False
        Me.lbTen_lop.StylePriority.UseFont = False
        Me.lbTen_lop.StylePriority.UseForeColor = False
        Me.lbTen_lop.StylePriority.UseTextAlignment = False
        Me.lbTen_lop.Text = "Lớp:"
        Me.lbTen_lop.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Ma_sv
        '
        Me.Ma_sv.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Ma_sv.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Ma_sv.ForeColor = System.Drawing.Color.Black
        Me.Ma_sv.LocationFloat = New DevExpress.Utils.PointFloat(188.8752!, 119.5834!)
        Me.Ma_sv.Multiline = True
        Me.Ma_sv.Name = "Ma_sv"
        Me.Ma_sv.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ma_sv.SizeF = New System.Drawing.SizeF(150.4999!, 21.0!)
        Me.Ma_sv.StylePriority.UseBorders = False
        Me.Ma_sv.StylePriority.UseFont = False
        Me.Ma_sv.StylePriority.UseForeColor = False
        Me.Ma_sv.StylePriority.UseTextAlignment = False
        Me.Ma_sv.Text = "15050001"
        Me.Ma_sv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lbMa_sv
        '
        Me.lbMa_sv.BorderColor = System.Drawing.Color.Navy
        Me.lbMa_sv.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lbMa_sv.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
        Me.lbMa_sv.ForeColor = System.Drawing.Color.Black
        Me.lbMa_sv.LocationFloat = New DevExpress.Utils.PointFloat(127.167!, 119.5834!)
        Me.lbMa_sv.Name = "lbMa_sv"
        Me.lbMa_sv.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbMa_sv.SizeF = New System.Drawing.SizeF(61.70829!, 21.0!)
        Me.lbMa_sv.StylePriority.UseBorderColor = False
        Me.lbMa_sv.StylePriority.UseBorders = False
        Me.lbMa_sv.StylePriority.UseFont = False
        Me.lbMa_sv.StylePriority.UseForeColor = False
        Me.lbMa_sv.StylePriority.UseTextAlignment = False
        Me.lbMa_sv.Text = "MSSV: "
        Me.lbMa_sv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Ho_ten
        '
        Me.Ho_ten.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Ho_ten.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Ho_ten.ForeColor = System.Drawing.Color.Red
        Me.Ho_ten.LocationFloat = New DevExpress.Utils.PointFloat(102.3752!, 90.58333!)
        Me.Ho_ten.Multiline = True
        Me.Ho_ten.Name = "Ho_ten"
        Me.Ho_ten.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ho_ten.SizeF = New System.Drawing.SizeF(237.6247!, 22.99998!)
        Me.Ho_ten.StylePriority.UseBorders = False
        Me.Ho_ten.StylePriority.UseFont = False
        Me.Ho_ten.StylePriority.UseForeColor = False
        Me.Ho_ten.StylePriority.UseTextAlignment = False
        Me.Ho_ten.Text = "Trần Văn Bình" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Ho_ten.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'picAnh
        '
        Me.picAnh.BorderColor = System.Drawing.Color.Black
        Me.picAnh.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.picAnh.BorderWidth = 1.0!
        Me.picAnh.LocationFloat = New DevExpress.Utils.PointFloat(9.375198!, 73.58338!)
        Me.picAnh.Name = "picAnh"
        Me.picAnh.SizeF = New System.Drawing.SizeF(93.0!, 124.0!)
        Me.picAnh.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        Me.picAnh.StylePriority.UseBorderColor = False
        Me.picAnh.StylePriority.UseBorders = False
        Me.picAnh.StylePriority.UseBorderWidth = False
        '
        'lbTheSV
        '
        Me.lbTheSV.BorderColor = System.Drawing.Color.White
        Me.lbTheSV.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Bold)
        Me.lbTheSV.ForeColor = System.Drawing.Color.Blue
        Me.lbTheSV.LocationFloat = New DevExpress.Utils.PointFloat(102.3752!, 64.58334!)
        Me.lbTheSV.Name = "lbTheSV"
        Me.lbTheSV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbTheSV.SizeF = New System.Drawing.SizeF(237.6248!, 26.00001!)
        Me.lbTheSV.StylePriority.UseBorderColor = False
        Me.lbTheSV.StylePriority.UseFont = False
        Me.lbTheSV.StylePriority.UseForeColor = False
        Me.lbTheSV.StylePriority.UseTextAlignment = False
        Me.lbTheSV.Text = "THẺ SINH VIÊN"
        Me.lbTheSV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel3
        '
        Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel3.Font = New System.Drawing.Font("Times New Roman", 6.5!, System.Drawing.FontStyle.Bold)
        Me.XrLabel3.ForeColor = System.Drawing.Color.White
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(50.91699!, 33.00001!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(289.4581!, 18.99998!)
        Me.XrLabel3.StylePriority.UseBorders = False
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseForeColor = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "HỌC VIỆN MẪU ABC"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrPictureBox3
        '
        Me.XrPictureBox3.BackColor = System.Drawing.Color.White
        Me.XrPictureBox3.BorderColor = System.Drawing.Color.Maroon
        Me.XrPictureBox3.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrPictureBox3.BorderWidth = 2.0!
        Me.XrPictureBox3.Image = CType(resources.GetObject("XrPictureBox3.Image"), System.Drawing.Image)
        Me.XrPictureBox3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 63.00003!)
        Me.XrPictureBox3.Name = "XrPictureBox3"
        Me.XrPictureBox3.SizeF = New System.Drawing.SizeF(343.0!, 153.0!)
        Me.XrPictureBox3.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        Me.XrPictureBox3.StylePriority.UseBackColor = False
        Me.XrPictureBox3.StylePriority.UseBorderColor = False
        Me.XrPictureBox3.StylePriority.UseBorders = False
        Me.XrPictureBox3.StylePriority.UseBorderWidth = False
        '
        'XrPictureBox2
        '
        Me.XrPictureBox2.BorderColor = System.Drawing.Color.Black
        Me.XrPictureBox2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrPictureBox2.BorderWidth = 1.0!
        Me.XrPictureBox2.Image = CType(resources.GetObject("XrPictureBox2.Image"), System.Drawing.Image)
        Me.XrPictureBox2.LocationFloat = New DevExpress.Utils.PointFloat(5.0!, 10.00001!)
        Me.XrPictureBox2.Name = "XrPictureBox2"
        Me.XrPictureBox2.SizeF = New System.Drawing.SizeF(47.0!, 50.0!)
        Me.XrPictureBox2.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        Me.XrPictureBox2.StylePriority.UseBorderColor = False
        Me.XrPictureBox2.StylePriority.UseBorders = False
        Me.XrPictureBox2.StylePriority.UseBorderWidth = False
        '
        'XrLabel9
        '
        Me.XrLabel9.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(44.54199!, 14.20833!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(295.8331!, 18.79168!)
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UseForeColor = False
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        Me.XrLabel9.Text = "BỘ LAO ĐỘNG THƯƠNG BINH VÀ XÃ HỘI"
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrPictureBox1
        '
        Me.XrPictureBox1.BackColor = System.Drawing.Color.White
        Me.XrPictureBox1.BorderColor = System.Drawing.Color.Maroon
        Me.XrPictureBox1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrPictureBox1.BorderWidth = 2.0!
        Me.XrPictureBox1.Image = CType(resources.GetObject("XrPictureBox1.Image"), System.Drawing.Image)
        Me.XrPictureBox1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 1.000007!)
        Me.XrPictureBox1.Name = "XrPictureBox1"
        Me.XrPictureBox1.SizeF = New System.Drawing.SizeF(343.0!, 62.0!)
        Me.XrPictureBox1.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        Me.XrPictureBox1.StylePriority.UseBackColor = False
        Me.XrPictureBox1.StylePriority.UseBorderColor = False
        Me.XrPictureBox1.StylePriority.UseBorders = False
        Me.XrPictureBox1.StylePriority.UseBorderWidth = False
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 0.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 0.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'rptTheSinhVien_SubRight
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin})
        Me.Margins = New System.Drawing.Printing.Margins(0, 1, 0, 0)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Version = "10.1"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents XrPictureBox1 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPictureBox2 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrPictureBox3 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbTheSV As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents picAnh As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents Ho_ten As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbMa_sv As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Nien_khoa As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbKhoa_hoc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ten_lop As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbTen_lop As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ma_sv As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbChatLuongCao As DevExpress.XtraReports.UI.XRLabel
End Class
