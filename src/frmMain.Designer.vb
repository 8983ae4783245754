<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.imgChucNang = New System.Windows.Forms.ImageList(Me.components)
        Me.NavBarMain = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavSinhVienNhapTruong = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavHoSoSinhVien = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavTongHopBaoCao = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavThongKe = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavTimKiem = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavDanhMuc = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavBarItem1 = New DevExpress.XtraNavBar.NavBarItem()
        Me.imgMain1 = New System.Windows.Forms.ImageList(Me.components)
        Me.imgMain2 = New System.Windows.Forms.ImageList(Me.components)
        Me.tabMain = New DevExpress.XtraTabbedMdi.XtraTabbedMdiManager(Me.components)
        Me.BarAndDockingMain = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.menuSinhVienNhapTruong = New DevExpress.XtraBars.BarSubItem()
        Me.menuHoSoSinhVien = New DevExpress.XtraBars.BarSubItem()
        Me.menuTongHopBaoCao = New DevExpress.XtraBars.BarSubItem()
        Me.menuThongKe = New DevExpress.XtraBars.BarSubItem()
        Me.menuDanhMuc = New DevExpress.XtraBars.BarSubItem()
        Me.menuStyle = New DevExpress.XtraBars.BarSubItem()
        Me.staInfomation = New DevExpress.XtraBars.BarStaticItem()
        Me.DefaultLookAndFeelMain = New DevExpress.LookAndFeel.DefaultLookAndFeel(Me.components)
        Me.RibMain = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.menuTimKiem = New DevExpress.XtraBars.BarSubItem()
        Me.RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.RibbonPageCategory1 = New DevExpress.XtraBars.Ribbon.RibbonPageCategory()
        CType(Me.NavBarMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'imgChucNang
        '
        Me.imgChucNang.ImageStream = CType(resources.GetObject("imgChucNang.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgChucNang.TransparentColor = System.Drawing.Color.Transparent
        Me.imgChucNang.Images.SetKeyName(0, "text_code_c.ico")
        Me.imgChucNang.Images.SetKeyName(1, "alarmclock.ico")
        Me.imgChucNang.Images.SetKeyName(2, "angel.ico")
        Me.imgChucNang.Images.SetKeyName(3, "application.ico")
        Me.imgChucNang.Images.SetKeyName(4, "battery.ico")
        Me.imgChucNang.Images.SetKeyName(5, "bell.ico")
        Me.imgChucNang.Images.SetKeyName(6, "book_blue.ico")
        Me.imgChucNang.Images.SetKeyName(7, "books.ico")
        Me.imgChucNang.Images.SetKeyName(8, "bottle.ico")
        Me.imgChucNang.Images.SetKeyName(9, "box.ico")
        Me.imgChucNang.Images.SetKeyName(10, "box_closed.ico")
        Me.imgChucNang.Images.SetKeyName(11, "box_software.ico")
        Me.imgChucNang.Images.SetKeyName(12, "box_white.ico")
        Me.imgChucNang.Images.SetKeyName(13, "branch_element_new.ico")
        Me.imgChucNang.Images.SetKeyName(14, "breakpoint_into.ico")
        Me.imgChucNang.Images.SetKeyName(15, "brush2.ico")
        Me.imgChucNang.Images.SetKeyName(16, "bug_green.ico")
        Me.imgChucNang.Images.SetKeyName(17, "calculator.ico")
        Me.imgChucNang.Images.SetKeyName(18, "camera.ico")
        Me.imgChucNang.Images.SetKeyName(19, "candle.ico")
        Me.imgChucNang.Images.SetKeyName(20, "carabiner.ico")
        Me.imgChucNang.Images.SetKeyName(21, "cd.ico")
        Me.imgChucNang.Images.SetKeyName(22, "coffeebean_enterprise_new.ico")
        Me.imgChucNang.Images.SetKeyName(23, "colors.ico")
        Me.imgChucNang.Images.SetKeyName(24, "compass.ico")
        Me.imgChucNang.Images.SetKeyName(25, "component_new.ico")
        Me.imgChucNang.Images.SetKeyName(26, "cpu.ico")
        Me.imgChucNang.Images.SetKeyName(27, "cube_blue_add.ico")
        Me.imgChucNang.Images.SetKeyName(28, "cube_molecule.ico")
        Me.imgChucNang.Images.SetKeyName(29, "cubes.ico")
        Me.imgChucNang.Images.SetKeyName(30, "cup.ico")
        Me.imgChucNang.Images.SetKeyName(31, "debug.ico")
        Me.imgChucNang.Images.SetKeyName(32, "die.ico")
        Me.imgChucNang.Images.SetKeyName(33, "drink_blue.ico")
        Me.imgChucNang.Images.SetKeyName(34, "dude2.ico")
        Me.imgChucNang.Images.SetKeyName(35, "element_find.ico")
        Me.imgChucNang.Images.SetKeyName(36, "element_into.ico")
        Me.imgChucNang.Images.SetKeyName(37, "element_preferences.ico")
        Me.imgChucNang.Images.SetKeyName(38, "element_previous.ico")
        Me.imgChucNang.Images.SetKeyName(39, "factory.ico")
        Me.imgChucNang.Images.SetKeyName(40, "film.ico")
        Me.imgChucNang.Images.SetKeyName(41, "flag_blue.ico")
        Me.imgChucNang.Images.SetKeyName(42, "flashlight.ico")
        Me.imgChucNang.Images.SetKeyName(43, "gauge.ico")
        Me.imgChucNang.Images.SetKeyName(44, "ghost.ico")
        Me.imgChucNang.Images.SetKeyName(45, "graphics-tablet.ico")
        Me.imgChucNang.Images.SetKeyName(46, "hammer.ico")
        Me.imgChucNang.Images.SetKeyName(47, "headphones.ico")
        Me.imgChucNang.Images.SetKeyName(48, "hourglass.ico")
        Me.imgChucNang.Images.SetKeyName(49, "house.ico")
        Me.imgChucNang.Images.SetKeyName(50, "houses.ico")
        Me.imgChucNang.Images.SetKeyName(51, "jar.ico")
        Me.imgChucNang.Images.SetKeyName(52, "joystick.ico")
        Me.imgChucNang.Images.SetKeyName(53, "keyboard.ico")
        Me.imgChucNang.Images.SetKeyName(54, "keyboard_key.ico")
        Me.imgChucNang.Images.SetKeyName(55, "laptop2.ico")
        Me.imgChucNang.Images.SetKeyName(56, "layout_horizontal.ico")
        Me.imgChucNang.Images.SetKeyName(57, "loudspeaker.ico")
        Me.imgChucNang.Images.SetKeyName(58, "loudspeaker2.ico")
        Me.imgChucNang.Images.SetKeyName(59, "megaphone.ico")
        Me.imgChucNang.Images.SetKeyName(60, "modem.ico")
        Me.imgChucNang.Images.SetKeyName(61, "modem_earth.ico")
        Me.imgChucNang.Images.SetKeyName(62, "movie_pause.ico")
        Me.imgChucNang.Images.SetKeyName(63, "oszillograph.ico")
        Me.imgChucNang.Images.SetKeyName(64, "palette_text.ico")
        Me.imgChucNang.Images.SetKeyName(65, "registry.ico")
        Me.imgChucNang.Images.SetKeyName(66, "scanner.ico")
        Me.imgChucNang.Images.SetKeyName(67, "step_add.ico")
        '
        'NavBarMain
        '
        Me.NavBarMain.ActiveGroup = Me.NavSinhVienNhapTruong
        Me.NavBarMain.AllowSelectedLink = True
        Me.NavBarMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NavBarMain.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarMain.EachGroupHasSelectedLink = True
        Me.NavBarMain.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarMain.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavSinhVienNhapTruong, Me.NavHoSoSinhVien, Me.NavTongHopBaoCao, Me.NavThongKe, Me.NavTimKiem, Me.NavDanhMuc})
        Me.NavBarMain.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavBarItem1})
        Me.NavBarMain.LargeImages = Me.imgMain1
        Me.NavBarMain.Location = New System.Drawing.Point(0, 52)
        Me.NavBarMain.Name = "NavBarMain"
        Me.NavBarMain.NavigationPaneGroupClientHeight = 160
        Me.NavBarMain.OptionsNavPane.ExpandedWidth = 199
        Me.NavBarMain.PaintStyleKind = DevExpress.XtraNavBar.NavBarViewKind.NavigationPane
        Me.NavBarMain.Size = New System.Drawing.Size(230, 479)
        Me.NavBarMain.SmallImages = Me.imgMain2
        Me.NavBarMain.TabIndex = 112
        Me.NavBarMain.View = New DevExpress.XtraNavBar.ViewInfo.SkinNavigationPaneViewInfoRegistrator()
        '
        'NavSinhVienNhapTruong
        '
        Me.NavSinhVienNhapTruong.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavSinhVienNhapTruong.Appearance.Options.UseFont = True
        Me.NavSinhVienNhapTruong.Caption = "TIẾP NHẬN HỒ SƠ TUYỂN SINH"
        Me.NavSinhVienNhapTruong.Expanded = True
        Me.NavSinhVienNhapTruong.LargeImageIndex = 0
        Me.NavSinhVienNhapTruong.Name = "NavSinhVienNhapTruong"
        Me.NavSinhVienNhapTruong.SmallImageIndex = 0
        '
        'NavHoSoSinhVien
        '
        Me.NavHoSoSinhVien.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavHoSoSinhVien.Appearance.Options.UseFont = True
        Me.NavHoSoSinhVien.Caption = "QUẢN LÝ HỒ SƠ SINH VIÊN"
        Me.NavHoSoSinhVien.LargeImageIndex = 1
        Me.NavHoSoSinhVien.Name = "NavHoSoSinhVien"
        Me.NavHoSoSinhVien.SmallImageIndex = 1
        '
        'NavTongHopBaoCao
        '
        Me.NavTongHopBaoCao.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavTongHopBaoCao.Appearance.Options.UseFont = True
        Me.NavTongHopBaoCao.Caption = "TỔNG HỢP BÁO CÁO"
        Me.NavTongHopBaoCao.LargeImageIndex = 3
        Me.NavTongHopBaoCao.Name = "NavTongHopBaoCao"
        Me.NavTongHopBaoCao.SmallImageIndex = 3
        '
        'NavThongKe
        '
        Me.NavThongKe.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavThongKe.Appearance.Options.UseFont = True
        Me.NavThongKe.Caption = "THỐNG KÊ"
        Me.NavThongKe.LargeImageIndex = 5
        Me.NavThongKe.Name = "NavThongKe"
        Me.NavThongKe.SmallImageIndex = 5
        '
        'NavTimKiem
        '
        Me.NavTimKiem.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavTimKiem.Appearance.Options.UseFont = True
        Me.NavTimKiem.Caption = "TRA CỨU TÌM KIẾM"
        Me.NavTimKiem.LargeImageIndex = 8
        Me.NavTimKiem.Name = "NavTimKiem"
        Me.NavTimKiem.SmallImageIndex = 16
        '
        'NavDanhMuc
        '
        Me.NavDanhMuc.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavDanhMuc.Appearance.Options.UseFont = True
        Me.NavDanhMuc.Caption = "DANH MỤC"
        Me.NavDanhMuc.LargeImageIndex = 2
        Me.NavDanhMuc.Name = "NavDanhMuc"
        Me.NavDanhMuc.SmallImageIndex = 2
        '
        'NavBarItem1
        '
        Me.NavBarItem1.Caption = "NavBarItem1"
        Me.NavBarItem1.Name = "NavBarItem1"
        '
        'imgMain1
        '
        Me.imgMain1.ImageStream = CType(resources.GetObject("imgMain1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgMain1.TransparentColor = System.Drawing.Color.Magenta
        Me.imgMain1.Images.SetKeyName(0, "")
        Me.imgMain1.Images.SetKeyName(1, "")
        Me.imgMain1.Images.SetKeyName(2, "")
        Me.imgMain1.Images.SetKeyName(3, "")
        Me.imgMain1.Images.SetKeyName(4, "")
        Me.imgMain1.Images.SetKeyName(5, "")
        Me.imgMain1.Images.SetKeyName(6, "")
        Me.imgMain1.Images.SetKeyName(7, "")
        Me.imgMain1.Images.SetKeyName(8, "Search.png")
        '
        'imgMain2
        '
        Me.imgMain2.ImageStream = CType(resources.GetObject("imgMain2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgMain2.TransparentColor = System.Drawing.Color.Magenta
        Me.imgMain2.Images.SetKeyName(0, "")
        Me.imgMain2.Images.SetKeyName(1, "")
        Me.imgMain2.Images.SetKeyName(2, "")
        Me.imgMain2.Images.SetKeyName(3, "")
        Me.imgMain2.Images.SetKeyName(4, "")
        Me.imgMain2.Images.SetKeyName(5, "")
        Me.imgMain2.Images.SetKeyName(6, "")
        Me.imgMain2.Images.SetKeyName(7, "")
        Me.imgMain2.Images.SetKeyName(8, "")
        Me.imgMain2.Images.SetKeyName(9, "")
        Me.imgMain2.Images.SetKeyName(10, "")
        Me.imgMain2.Images.SetKeyName(11, "")
        Me.imgMain2.Images.SetKeyName(12, "")
        Me.imgMain2.Images.SetKeyName(13, "")
        Me.imgMain2.Images.SetKeyName(14, "")
        Me.imgMain2.Images.SetKeyName(15, "")
        Me.imgMain2.Images.SetKeyName(16, "Search.png")
        Me.imgMain2.Images.SetKeyName(17, "png_gif.ico")
        Me.imgMain2.Images.SetKeyName(18, "tiff.ico")
        Me.imgMain2.Images.SetKeyName(19, "txt.ico")
        Me.imgMain2.Images.SetKeyName(20, "folder.ico")
        Me.imgMain2.Images.SetKeyName(21, "jpg_jpeg.ico")
        Me.imgMain2.Images.SetKeyName(22, "MyDocuments.ico")
        Me.imgMain2.Images.SetKeyName(23, "MyImages.ico")
        Me.imgMain2.Images.SetKeyName(24, "MyMusic.ico")
        Me.imgMain2.Images.SetKeyName(25, "MyVideos.ico")
        '
        'tabMain
        '
        Me.tabMain.ClosePageButtonShowMode = DevExpress.XtraTab.ClosePageButtonShowMode.InActiveTabPageHeaderAndOnMouseHover
        Me.tabMain.Controller = Me.BarAndDockingMain
        Me.tabMain.MdiParent = Me
        Me.tabMain.ShowToolTips = DevExpress.Utils.DefaultBoolean.[True]
        '
        'BarAndDockingMain
        '
        Me.BarAndDockingMain.LookAndFeel.SkinName = "Blue"
        Me.BarAndDockingMain.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.BarAndDockingMain.PropertiesBar.AllowLinkLighting = False
        '
        'menuSinhVienNhapTruong
        '
        Me.menuSinhVienNhapTruong.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.menuSinhVienNhapTruong.Appearance.Options.UseFont = True
        Me.menuSinhVienNhapTruong.Caption = "SINH VIÊN NHẬP TRƯỜNG"
        Me.menuSinhVienNhapTruong.Hint = "SINH VIÊN NHẬP TRƯỜNG"
        Me.menuSinhVienNhapTruong.Id = 0
        Me.menuSinhVienNhapTruong.ImageIndex = 0
        Me.menuSinhVienNhapTruong.MenuCaption = "SINH VIÊN NHẬP TRƯỜNG"
        Me.menuSinhVienNhapTruong.Name = "menuSinhVienNhapTruong"
        Me.menuSinhVienNhapTruong.ShowMenuCaption = True
        '
        'menuHoSoSinhVien
        '
        Me.menuHoSoSinhVien.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.menuHoSoSinhVien.Appearance.Options.UseFont = True
        Me.menuHoSoSinhVien.Caption = "QUẢN LÝ HỒ SƠ SINH VIÊN"
        Me.menuHoSoSinhVien.Hint = "QUẢN LÝ HỒ SƠ SINH VIÊN"
        Me.menuHoSoSinhVien.Id = 1
        Me.menuHoSoSinhVien.ImageIndex = 1
        Me.menuHoSoSinhVien.MenuCaption = "QUẢN LÝ HỒ SƠ SINH VIÊN"
        Me.menuHoSoSinhVien.Name = "menuHoSoSinhVien"
        Me.menuHoSoSinhVien.ShowMenuCaption = True
        '
        'menuTongHopBaoCao
        '
        Me.menuTongHopBaoCao.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.menuTongHopBaoCao.Appearance.Options.UseFont = True
        Me.menuTongHopBaoCao.Caption = "TỔNG HỢP"
        Me.menuTongHopBaoCao.Hint = "TỔNG HỢP"
        Me.menuTongHopBaoCao.Id = 2
        Me.menuTongHopBaoCao.ImageIndex = 3
        Me.menuTongHopBaoCao.MenuCaption = "TỔNG HỢP"
        Me.menuTongHopBaoCao.Name = "menuTongHopBaoCao"
        Me.menuTongHopBaoCao.ShowMenuCaption = True
        '
        'menuThongKe
        '
        Me.menuThongKe.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.menuThongKe.Appearance.Options.UseFont = True
        Me.menuThongKe.Caption = "THỐNG KÊ"
        Me.menuThongKe.Hint = "THỐNG KÊ"
        Me.menuThongKe.Id = 3
        Me.menuThongKe.ImageIndex = 5
        Me.menuThongKe.MenuCaption = "THỐNG KÊ"
        Me.menuThongKe.Name = "menuThongKe"
        Me.menuThongKe.ShowMenuCaption = True
        '
        'menuDanhMuc
        '
        Me.menuDanhMuc.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.menuDanhMuc.Appearance.Options.UseFont = True
        Me.menuDanhMuc.Caption = "DANH MỤC"
        Me.menuDanhMuc.Hint = "DANH MỤC"
        Me.menuDanhMuc.Id = 4
        Me.menuDanhMuc.ImageIndex = 2
        Me.menuDanhMuc.MenuCaption = "DANH MỤC"
        Me.menuDanhMuc.Name = "menuDanhMuc"
        Me.menuDanhMuc.ShowMenuCaption = True
        '
        'menuStyle
        '
        Me.menuStyle.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.menuStyle.Appearance.Options.UseFont = True
        Me.menuStyle.Caption = "Paint Style"
        Me.menuStyle.Hint = "Paint Style"
        Me.menuStyle.Id = 5
        Me.menuStyle.MenuCaption = "Paint Style"
        Me.menuStyle.Name = "menuStyle"
        Me.menuStyle.ShowMenuCaption = True
        '
        'staInfomation
        '
        Me.staInfomation.AutoSize = DevExpress.XtraBars.BarStaticItemSize.Spring
        Me.staInfomation.Caption = "PHẦN MỀM QUẢN LÝ SINH VIÊN"
        Me.staInfomation.Hint = "PHẦN MỀM QUẢN LÝ SINH VIÊN"
        Me.staInfomation.Id = 6
        Me.staInfomation.Name = "staInfomation"
        Me.staInfomation.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.Caption
        Me.staInfomation.TextAlignment = System.Drawing.StringAlignment.Center
        Me.staInfomation.Width = 32
        '
        'DefaultLookAndFeelMain
        '
        Me.DefaultLookAndFeelMain.LookAndFeel.SkinName = "Blue"
        '
        'RibMain
        '
        Me.RibMain.ApplicationButtonText = Nothing
        '
        '
        '
        Me.RibMain.ExpandCollapseItem.Id = 0
        Me.RibMain.ExpandCollapseItem.Name = ""
        Me.RibMain.ExpandCollapseItem.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        Me.RibMain.Images = Me.imgMain2
        Me.RibMain.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibMain.ExpandCollapseItem, Me.menuSinhVienNhapTruong, Me.menuHoSoSinhVien, Me.menuTongHopBaoCao, Me.menuThongKe, Me.menuDanhMuc, Me.menuStyle, Me.staInfomation, Me.menuTimKiem})
        Me.RibMain.Location = New System.Drawing.Point(0, 0)
        Me.RibMain.MaxItemId = 10
        Me.RibMain.Name = "RibMain"
        Me.RibMain.PageHeaderItemLinks.Add(Me.menuSinhVienNhapTruong)
        Me.RibMain.PageHeaderItemLinks.Add(Me.menuHoSoSinhVien)
        Me.RibMain.PageHeaderItemLinks.Add(Me.menuTongHopBaoCao)
        Me.RibMain.PageHeaderItemLinks.Add(Me.menuThongKe)
        Me.RibMain.PageHeaderItemLinks.Add(Me.menuTimKiem)
        Me.RibMain.PageHeaderItemLinks.Add(Me.menuDanhMuc)
        Me.RibMain.PageHeaderItemLinks.Add(Me.menuStyle)
        Me.RibMain.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.Office2010
        Me.RibMain.ShowToolbarCustomizeItem = False
        Me.RibMain.Size = New System.Drawing.Size(848, 52)
        Me.RibMain.StatusBar = Me.RibbonStatusBar1
        Me.RibMain.Toolbar.ShowCustomizeItem = False
        '
        'menuTimKiem
        '
        Me.menuTimKiem.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.menuTimKiem.Appearance.Options.UseFont = True
        Me.menuTimKiem.Caption = "TÌM KIẾM"
        Me.menuTimKiem.Hint = "TÌM KIẾM"
        Me.menuTimKiem.Id = 7
        Me.menuTimKiem.ImageIndex = 16
        Me.menuTimKiem.MenuCaption = "TÌM KIẾM"
        Me.menuTimKiem.Name = "menuTimKiem"
        Me.menuTimKiem.ShowMenuCaption = True
        '
        'RibbonStatusBar1
        '
        Me.RibbonStatusBar1.ItemLinks.Add(Me.staInfomation)
        Me.RibbonStatusBar1.Location = New System.Drawing.Point(0, 531)
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Ribbon = Me.RibMain
        Me.RibbonStatusBar1.Size = New System.Drawing.Size(848, 23)
        '
        'RibbonPageCategory1
        '
        Me.RibbonPageCategory1.Name = "RibbonPageCategory1"
        Me.RibbonPageCategory1.Text = "RibbonPageCategory1"
        '
        'frmMain
        '
        Me.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.ClientSize = New System.Drawing.Size(848, 554)
        Me.Controls.Add(Me.NavBarMain)
        Me.Controls.Add(Me.RibMain)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Name = "frmMain"
        Me.Ribbon = Me.RibMain
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StatusBar = Me.RibbonStatusBar1
        Me.Text = "PHẦN MỀM QUẢN LÝ SINH VIÊN"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.NavBarMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents imgChucNang As System.Windows.Forms.ImageList
    Friend WithEvents NavBarMain As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavSinhVienNhapTruong As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavHoSoSinhVien As DevExpress.XtraNavBar.NavBarGroup
    Private WithEvents imgMain2 As System.Windows.Forms.ImageList
    Private WithEvents imgMain1 As System.Windows.Forms.ImageList
    Friend WithEvents NavTongHopBaoCao As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavThongKe As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavDanhMuc As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarItem1 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents tabMain As DevExpress.XtraTabbedMdi.XtraTabbedMdiManager
    Friend WithEvents BarAndDockingMain As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents DefaultLookAndFeelMain As DevExpress.LookAndFeel.DefaultLookAndFeel
    Friend WithEvents menuSinhVienNhapTruong As DevExpress.XtraBars.BarSubItem
    Friend WithEvents menuHoSoSinhVien As DevExpress.XtraBars.BarSubItem
    Friend WithEvents menuTongHopBaoCao As DevExpress.XtraBars.BarSubItem
    Friend WithEvents menuThongKe As DevExpress.XtraBars.BarSubItem
    Friend WithEvents menuDanhMuc As DevExpress.XtraBars.BarSubItem
    Friend WithEvents menuStyle As DevExpress.XtraBars.BarSubItem
    Friend WithEvents staInfomation As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents RibMain As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonStatusBar1 As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents NavTimKiem As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents menuTimKiem As DevExpress.XtraBars.BarSubItem
    Private WithEvents RibbonPageCategory1 As DevExpress.XtraBars.Ribbon.RibbonPageCategory
End Class
