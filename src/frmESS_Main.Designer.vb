<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmESS_Main
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private popupControlContainer1 As DevExpress.XtraBars.PopupControlContainer

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Private defaultLookAndFeel1 As DevExpress.LookAndFeel.DefaultLookAndFeel
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmESS_Main))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Me.repositoryItemSpinEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.popupControlContainer1 = New DevExpress.XtraBars.PopupControlContainer(Me.components)
        Me.RibMain = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.pmAppMain = New DevExpress.XtraBars.Ribbon.ApplicationMenu(Me.components)
        Me.imageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.mnuPainStyle = New DevExpress.XtraBars.BarSubItem()
        Me.riicStyle = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.mnuSinhVienNhapTruong = New DevExpress.XtraBars.BarSubItem()
        Me.mnuHoSoSinhVien = New DevExpress.XtraBars.BarSubItem()
        Me.mnuTongHopBaoCao = New DevExpress.XtraBars.BarSubItem()
        Me.mnuThongKe = New DevExpress.XtraBars.BarSubItem()
        Me.mnuTimKiem = New DevExpress.XtraBars.BarSubItem()
        Me.mnuDanhMuc = New DevExpress.XtraBars.BarSubItem()
        Me.mnuXetHB = New DevExpress.XtraBars.BarSubItem()
        Me.mnuTuyenSinh = New DevExpress.XtraBars.BarSubItem()
        Me.imageCollection2 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.ribTuyenSinh = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.ribgTuyenSinh = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribSinhVienNhapTruong = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.ribgSinhVienNhapTruong = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibHoSoSinhVien = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.ribgHoSoSinhVien = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibXetHB = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.ribgXetHB = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibTongHopBaoCao = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.ribgTongHopBaoCao = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibThongKe = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.ribgTongHop = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibTimKiem = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.ribgTimKiem = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibDanhMuc = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.ribgDanhMuc = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RepositoryItemPictureEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.ribbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.imageCollection3 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.pcAppMenuFileLabels = New DevExpress.XtraEditors.PanelControl()
        Me.labelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.panelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.defaultLookAndFeel1 = New DevExpress.LookAndFeel.DefaultLookAndFeel(Me.components)
        Me.xtraTabbedMdiManager1 = New DevExpress.XtraTabbedMdi.XtraTabbedMdiManager(Me.components)
        Me.ribgQuanLyDiem = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem()
        Me.mnuXetHocBong = New DevExpress.XtraBars.BarSubItem()
        Me.ckDesign = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        CType(Me.repositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.popupControlContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pmAppMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.riicStyle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imageCollection2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imageCollection3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcAppMenuFileLabels, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xtraTabbedMdiManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'repositoryItemSpinEdit1
        '
        Me.repositoryItemSpinEdit1.AutoHeight = False
        Me.repositoryItemSpinEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.repositoryItemSpinEdit1.IsFloatValue = False
        Me.repositoryItemSpinEdit1.Mask.EditMask = "N00"
        Me.repositoryItemSpinEdit1.MaxValue = New Decimal(New Integer() {50, 0, 0, 0})
        Me.repositoryItemSpinEdit1.MinValue = New Decimal(New Integer() {6, 0, 0, 0})
        Me.repositoryItemSpinEdit1.Name = "repositoryItemSpinEdit1"
        '
        'popupControlContainer1
        '
        Me.popupControlContainer1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.popupControlContainer1.Location = New System.Drawing.Point(0, 0)
        Me.popupControlContainer1.Name = "popupControlContainer1"
        Me.popupControlContainer1.Size = New System.Drawing.Size(0, 0)
        Me.popupControlContainer1.TabIndex = 6
        Me.popupControlContainer1.Visible = False
        '
        'RibMain
        '
        Me.RibMain.ApplicationButtonDropDownControl = Me.pmAppMain
        Me.RibMain.ApplicationButtonText = Nothing
        Me.RibMain.Categories.AddRange(New DevExpress.XtraBars.BarManagerCategory() {New DevExpress.XtraBars.BarManagerCategory("File", New System.Guid("4b511317-d784-42ba-b4ed-0d2a746d6c1f")), New DevExpress.XtraBars.BarManagerCategory("Edit", New System.Guid("7c2486e1-92ea-4293-ad55-b819f61ff7f1")), New DevExpress.XtraBars.BarManagerCategory("Format", New System.Guid("d3052f28-4b3e-4bae-b581-b3bb1c432258")), New DevExpress.XtraBars.BarManagerCategory("Help", New System.Guid("e07a4c24-66ac-4de6-bbcb-c0b6cfa7798b")), New DevExpress.XtraBars.BarManagerCategory("Status", New System.Guid("77795bb7-9bc5-4dd2-a297-cc758682e23d"))})
        Me.RibMain.ExpandCollapseItem.Id = 0
        Me.RibMain.ExpandCollapseItem.Name = ""
        Me.RibMain.ExpandCollapseItem.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        Me.RibMain.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.RibMain.Images = Me.imageCollection1
        Me.RibMain.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibMain.ExpandCollapseItem, Me.mnuPainStyle, Me.mnuSinhVienNhapTruong, Me.mnuHoSoSinhVien, Me.mnuTongHopBaoCao, Me.mnuThongKe, Me.mnuTimKiem, Me.mnuDanhMuc, Me.mnuXetHB, Me.mnuTuyenSinh, Me.ckDesign})
        Me.RibMain.LargeImages = Me.imageCollection2
        Me.RibMain.Location = New System.Drawing.Point(0, 0)
        Me.RibMain.MaxItemId = 157
        Me.RibMain.Name = "RibMain"
        Me.RibMain.PageCategoryAlignment = DevExpress.XtraBars.Ribbon.RibbonPageCategoryAlignment.Right
        Me.RibMain.PageHeaderItemLinks.Add(Me.ckDesign)
        Me.RibMain.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.ribTuyenSinh, Me.ribSinhVienNhapTruong, Me.RibHoSoSinhVien, Me.RibXetHB, Me.RibTongHopBaoCao, Me.RibThongKe, Me.RibTimKiem, Me.RibDanhMuc})
        Me.RibMain.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.repositoryItemSpinEdit1, Me.RepositoryItemPictureEdit1, Me.riicStyle, Me.RepositoryItemCheckEdit1})
        Me.RibMain.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.Office2010
        Me.RibMain.SelectedPage = Me.ribTuyenSinh
        Me.RibMain.ShowToolbarCustomizeItem = False
        Me.RibMain.Size = New System.Drawing.Size(1248, 148)
        Me.RibMain.StatusBar = Me.ribbonStatusBar1
        Me.RibMain.Toolbar.ItemLinks.Add(Me.mnuTuyenSinh)
        Me.RibMain.Toolbar.ItemLinks.Add(Me.mnuSinhVienNhapTruong)
        Me.RibMain.Toolbar.ItemLinks.Add(Me.mnuHoSoSinhVien)
        Me.RibMain.Toolbar.ItemLinks.Add(Me.mnuXetHB)
        Me.RibMain.Toolbar.ItemLinks.Add(Me.mnuPainStyle)
        Me.RibMain.Toolbar.ItemLinks.Add(Me.mnuTongHopBaoCao)
        Me.RibMain.Toolbar.ItemLinks.Add(Me.mnuThongKe)
        Me.RibMain.Toolbar.ItemLinks.Add(Me.mnuTimKiem)
        Me.RibMain.Toolbar.ItemLinks.Add(Me.mnuDanhMuc)
        Me.RibMain.Toolbar.ShowCustomizeItem = False
        '
        'pmAppMain
        '
        Me.pmAppMain.BottomPaneControlContainer = Nothing
        Me.pmAppMain.Name = "pmAppMain"
        Me.pmAppMain.Ribbon = Me.RibMain
        Me.pmAppMain.RightPaneControlContainer = Nothing
        Me.pmAppMain.ShowRightPane = True
        '
        'imageCollection1
        '
        Me.imageCollection1.ImageSize = New System.Drawing.Size(32, 32)
        Me.imageCollection1.ImageStream = CType(resources.GetObject("imageCollection1.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.imageCollection1.Images.SetKeyName(0, "M1.png")
        Me.imageCollection1.Images.SetKeyName(1, "M2.png")
        Me.imageCollection1.Images.SetKeyName(2, "M3.png")
        Me.imageCollection1.Images.SetKeyName(3, "M4.png")
        Me.imageCollection1.Images.SetKeyName(4, "1 (1).png")
        Me.imageCollection1.Images.SetKeyName(5, "1 (2).png")
        Me.imageCollection1.Images.SetKeyName(6, "1 (3).png")
        Me.imageCollection1.Images.SetKeyName(7, "1 (4).png")
        Me.imageCollection1.Images.SetKeyName(8, "1 (5).png")
        Me.imageCollection1.Images.SetKeyName(9, "1 (6).png")
        Me.imageCollection1.Images.SetKeyName(10, "1 (7).png")
        Me.imageCollection1.Images.SetKeyName(11, "1 (8).png")
        Me.imageCollection1.Images.SetKeyName(12, "1 (9).png")
        Me.imageCollection1.Images.SetKeyName(13, "1 (10).png")
        Me.imageCollection1.Images.SetKeyName(14, "1 (11).png")
        Me.imageCollection1.Images.SetKeyName(15, "1 (23).png")
        Me.imageCollection1.Images.SetKeyName(16, "1 (12).png")
        Me.imageCollection1.Images.SetKeyName(17, "1 (13).png")
        Me.imageCollection1.Images.SetKeyName(18, "1 (14).png")
        Me.imageCollection1.Images.SetKeyName(19, "1 (24).png")
        Me.imageCollection1.Images.SetKeyName(20, "1 (25).png")
        Me.imageCollection1.Images.SetKeyName(21, "1 (15).png")
        Me.imageCollection1.Images.SetKeyName(22, "1 (16).png")
        Me.imageCollection1.Images.SetKeyName(23, "1 (17).png")
        Me.imageCollection1.Images.SetKeyName(24, "1 (30).png")
        Me.imageCollection1.Images.SetKeyName(25, "1 (18).png")
        Me.imageCollection1.Images.SetKeyName(26, "1 (19).png")
        Me.imageCollection1.Images.SetKeyName(27, "1 (20).png")
        Me.imageCollection1.Images.SetKeyName(28, "1 (21).png")
        Me.imageCollection1.Images.SetKeyName(29, "1 (22).png")
        Me.imageCollection1.Images.SetKeyName(30, "1 (26).png")
        Me.imageCollection1.Images.SetKeyName(31, "1 (27).png")
        Me.imageCollection1.Images.SetKeyName(32, "1 (28).png")
        Me.imageCollection1.Images.SetKeyName(33, "1 (29).png")
        Me.imageCollection1.Images.SetKeyName(34, "1 (31).png")
        Me.imageCollection1.Images.SetKeyName(35, "1 (32).png")
        '
        'mnuPainStyle
        '
        Me.mnuPainStyle.Caption = "GIAO DIỆN"
        Me.mnuPainStyle.Description = "GIAO DIỆN"
        Me.mnuPainStyle.Hint = "GIAO DIỆN"
        Me.mnuPainStyle.Id = 7
        Me.mnuPainStyle.ImageIndex = 30
        Me.mnuPainStyle.Name = "mnuPainStyle"
        '
        'riicStyle
        '
        Me.riicStyle.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!)
        Me.riicStyle.Appearance.Options.UseFont = True
        Me.riicStyle.AutoHeight = False
        Me.riicStyle.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.riicStyle.Name = "riicStyle"
        '
        'mnuSinhVienNhapTruong
        '
        Me.mnuSinhVienNhapTruong.Caption = "Tiếp Nhân Hồ Sơ Tuyển Sinh"
        Me.mnuSinhVienNhapTruong.Description = "Tiếp Nhân Hồ Sơ Tuyển Sinh"
        Me.mnuSinhVienNhapTruong.Hint = "Tiếp Nhân Hồ Sơ Tuyển Sinh"
        Me.mnuSinhVienNhapTruong.Id = 127
        Me.mnuSinhVienNhapTruong.ImageIndex = 28
        Me.mnuSinhVienNhapTruong.Name = "mnuSinhVienNhapTruong"
        '
        'mnuHoSoSinhVien
        '
        Me.mnuHoSoSinhVien.Caption = "Quản Lý Hồ Sơ Sinh Viên"
        Me.mnuHoSoSinhVien.Description = "Quản Lý Hồ Sơ Sinh Viên"
        Me.mnuHoSoSinhVien.Hint = "Quản Lý Hồ Sơ Sinh Viên"
        Me.mnuHoSoSinhVien.Id = 129
        Me.mnuHoSoSinhVien.ImageIndex = 21
        Me.mnuHoSoSinhVien.MenuCaption = "Hệ thống"
        Me.mnuHoSoSinhVien.Name = "mnuHoSoSinhVien"
        '
        'mnuTongHopBaoCao
        '
        Me.mnuTongHopBaoCao.Caption = "Tổng Hợp Báo Cáo"
        Me.mnuTongHopBaoCao.Description = "Tổng Hợp Báo Cáo"
        Me.mnuTongHopBaoCao.Hint = "Tổng Hợp Báo Cáo"
        Me.mnuTongHopBaoCao.Id = 138
        Me.mnuTongHopBaoCao.ImageIndex = 11
        Me.mnuTongHopBaoCao.Name = "mnuTongHopBaoCao"
        '
        'mnuThongKe
        '
        Me.mnuThongKe.Caption = "Báo Cáo Thống Kê"
        Me.mnuThongKe.Description = "Báo Cáo Thống Kê"
        Me.mnuThongKe.Hint = "Báo Cáo Thống Kê"
        Me.mnuThongKe.Id = 139
        Me.mnuThongKe.ImageIndex = 23
        Me.mnuThongKe.Name = "mnuThongKe"
        '
        'mnuTimKiem
        '
        Me.mnuTimKiem.Caption = "Tra Cứu Tìm Kiếm"
        Me.mnuTimKiem.Description = "Tra Cứu Tìm Kiếm"
        Me.mnuTimKiem.Hint = "Tra Cứu Tìm Kiếm"
        Me.mnuTimKiem.Id = 146
        Me.mnuTimKiem.ImageIndex = 33
        Me.mnuTimKiem.Name = "mnuTimKiem"
        '
        'mnuDanhMuc
        '
        Me.mnuDanhMuc.Caption = "Quản Lý Danh Mục"
        Me.mnuDanhMuc.Description = "Quản Lý Danh Mục"
        Me.mnuDanhMuc.Hint = "Quản Lý Danh Mục"
        Me.mnuDanhMuc.Id = 147
        Me.mnuDanhMuc.ImageIndex = 34
        Me.mnuDanhMuc.Name = "mnuDanhMuc"
        '
        'mnuXetHB
        '
        Me.mnuXetHB.Caption = "Xét Học Bổng"
        Me.mnuXetHB.Description = "Xét Học Bổng"
        Me.mnuXetHB.Hint = "Xét Học Bổng"
        Me.mnuXetHB.Id = 153
        Me.mnuXetHB.ImageIndex = 15
        Me.mnuXetHB.Name = "mnuXetHB"
        '
        'mnuTuyenSinh
        '
        Me.mnuTuyenSinh.Caption = "Tuyển Sinh"
        Me.mnuTuyenSinh.Description = "Tuyển Sinh"
        Me.mnuTuyenSinh.Hint = "Tuyển Sinh"
        Me.mnuTuyenSinh.Id = 155
        Me.mnuTuyenSinh.ImageIndex = 10
        Me.mnuTuyenSinh.Name = "mnuTuyenSinh"
        '
        'imageCollection2
        '
        Me.imageCollection2.ImageStream = CType(resources.GetObject("imageCollection2.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.imageCollection2.Images.SetKeyName(0, "M1.png")
        Me.imageCollection2.Images.SetKeyName(1, "M2.png")
        Me.imageCollection2.Images.SetKeyName(2, "M3.png")
        Me.imageCollection2.Images.SetKeyName(3, "M4.png")
        '
        'ribTuyenSinh
        '
        Me.ribTuyenSinh.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.ribgTuyenSinh})
        Me.ribTuyenSinh.Name = "ribTuyenSinh"
        Me.ribTuyenSinh.Text = "Tuyển Sinh"
        '
        'ribgTuyenSinh
        '
        Me.ribgTuyenSinh.Name = "ribgTuyenSinh"
        Me.ribgTuyenSinh.Text = "Tuyển sinh"
        '
        'ribSinhVienNhapTruong
        '
        Me.ribSinhVienNhapTruong.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.ribgSinhVienNhapTruong})
        Me.ribSinhVienNhapTruong.Name = "ribSinhVienNhapTruong"
        Me.ribSinhVienNhapTruong.Text = "Tiếp Nhận Hồ Sơ Nhập Trường"
        '
        'ribgSinhVienNhapTruong
        '
        Me.ribgSinhVienNhapTruong.Name = "ribgSinhVienNhapTruong"
        ToolTipTitleItem1.Text = "HỆ THỐNG"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        Me.ribgSinhVienNhapTruong.SuperTip = SuperToolTip1
        Me.ribgSinhVienNhapTruong.Text = "Tiếp nhận hồ sơ nhập trường"
        '
        'RibHoSoSinhVien
        '
        Me.RibHoSoSinhVien.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.ribgHoSoSinhVien})
        Me.RibHoSoSinhVien.Name = "RibHoSoSinhVien"
        Me.RibHoSoSinhVien.Text = "Quản Lý Hồ Sơ Sinh Viên"
        '
        'ribgHoSoSinhVien
        '
        Me.ribgHoSoSinhVien.Name = "ribgHoSoSinhVien"
        Me.ribgHoSoSinhVien.Text = "Quản lý hồ sơ sinh viên"
        '
        'RibXetHB
        '
        Me.RibXetHB.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.ribgXetHB})
        Me.RibXetHB.Name = "RibXetHB"
        Me.RibXetHB.Text = "Xét Học Bổng"
        '
        'ribgXetHB
        '
        Me.ribgXetHB.Name = "ribgXetHB"
        Me.ribgXetHB.Text = "Xét học bổng"
        '
        'RibTongHopBaoCao
        '
        Me.RibTongHopBaoCao.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.ribgTongHopBaoCao})
        Me.RibTongHopBaoCao.Name = "RibTongHopBaoCao"
        Me.RibTongHopBaoCao.Text = "Tổng hợp Báo Cáo"
        Me.RibTongHopBaoCao.Visible = False
        '
        'ribgTongHopBaoCao
        '
        Me.ribgTongHopBaoCao.Name = "ribgTongHopBaoCao"
        Me.ribgTongHopBaoCao.Text = "Tổng hợp báo cáo"
        '
        'RibThongKe
        '
        Me.RibThongKe.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.ribgTongHop})
        Me.RibThongKe.Name = "RibThongKe"
        Me.RibThongKe.Text = "Báo Cáo Thống Kê"
        '
        'ribgTongHop
        '
        Me.ribgTongHop.Name = "ribgTongHop"
        Me.ribgTongHop.Text = "Báo cáo thống kê"
        '
        'RibTimKiem
        '
        Me.RibTimKiem.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.ribgTimKiem})
        Me.RibTimKiem.Name = "RibTimKiem"
        Me.RibTimKiem.Text = "Tra Cứu Và Tìm Kiếm"
        '
        'ribgTimKiem
        '
        Me.ribgTimKiem.Name = "ribgTimKiem"
        Me.ribgTimKiem.Text = "Tra cứu và tìm kiếm"
        '
        'RibDanhMuc
        '
        Me.RibDanhMuc.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.ribgDanhMuc})
        Me.RibDanhMuc.Name = "RibDanhMuc"
        Me.RibDanhMuc.Text = "Quản Lý Danh Mục"
        '
        'ribgDanhMuc
        '
        Me.ribgDanhMuc.Name = "ribgDanhMuc"
        Me.ribgDanhMuc.Text = "Quản lý danh mục"
        '
        'RepositoryItemPictureEdit1
        '
        Me.RepositoryItemPictureEdit1.AllowFocused = False
        Me.RepositoryItemPictureEdit1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RepositoryItemPictureEdit1.Name = "RepositoryItemPictureEdit1"
        '
        'ribbonStatusBar1
        '
        Me.ribbonStatusBar1.Location = New System.Drawing.Point(0, 560)
        Me.ribbonStatusBar1.Name = "ribbonStatusBar1"
        Me.ribbonStatusBar1.Ribbon = Me.RibMain
        Me.ribbonStatusBar1.Size = New System.Drawing.Size(1248, 23)
        '
        'imageCollection3
        '
        Me.imageCollection3.ImageSize = New System.Drawing.Size(15, 15)
        Me.imageCollection3.ImageStream = CType(resources.GetObject("imageCollection3.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.imageCollection3.Images.SetKeyName(0, "M1.png")
        Me.imageCollection3.Images.SetKeyName(1, "M2.png")
        Me.imageCollection3.Images.SetKeyName(2, "M3.png")
        Me.imageCollection3.Images.SetKeyName(3, "M4.png")
        '
        'pcAppMenuFileLabels
        '
        Me.pcAppMenuFileLabels.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pcAppMenuFileLabels.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pcAppMenuFileLabels.Location = New System.Drawing.Point(10, 19)
        Me.pcAppMenuFileLabels.Name = "pcAppMenuFileLabels"
        Me.pcAppMenuFileLabels.Size = New System.Drawing.Size(300, 143)
        Me.pcAppMenuFileLabels.TabIndex = 2
        '
        'labelControl1
        '
        Me.labelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.labelControl1.Appearance.Options.UseFont = True
        Me.labelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.labelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.labelControl1.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.labelControl1.LineVisible = True
        Me.labelControl1.Location = New System.Drawing.Point(10, 0)
        Me.labelControl1.Name = "labelControl1"
        Me.labelControl1.Size = New System.Drawing.Size(300, 19)
        Me.labelControl1.TabIndex = 0
        Me.labelControl1.Text = "Recent Documents:"
        '
        'panelControl1
        '
        Me.panelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.panelControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.panelControl1.Location = New System.Drawing.Point(0, 0)
        Me.panelControl1.Name = "panelControl1"
        Me.panelControl1.Size = New System.Drawing.Size(10, 162)
        Me.panelControl1.TabIndex = 1
        '
        'defaultLookAndFeel1
        '
        Me.defaultLookAndFeel1.LookAndFeel.SkinName = "Blue"
        '
        'xtraTabbedMdiManager1
        '
        Me.xtraTabbedMdiManager1.FloatOnDoubleClick = DevExpress.Utils.DefaultBoolean.True
        Me.xtraTabbedMdiManager1.FloatOnDrag = DevExpress.Utils.DefaultBoolean.True
        Me.xtraTabbedMdiManager1.MdiParent = Me
        '
        'ribgQuanLyDiem
        '
        Me.ribgQuanLyDiem.Name = "ribgQuanLyDiem"
        ToolTipTitleItem2.Text = "TỔNG HỢP"
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        Me.ribgQuanLyDiem.SuperTip = SuperToolTip2
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Caption = "GIAO DIỆN"
        Me.BarSubItem1.Description = "GIAO DIỆN"
        Me.BarSubItem1.Hint = "GIAO DIỆN"
        Me.BarSubItem1.Id = 7
        Me.BarSubItem1.ImageIndex = 7
        Me.BarSubItem1.Name = "BarSubItem1"
        '
        'mnuXetHocBong
        '
        Me.mnuXetHocBong.Caption = "Xét Học Bổng"
        Me.mnuXetHocBong.Description = "Xét Học Bổng"
        Me.mnuXetHocBong.Hint = "Xét Học Bổng"
        Me.mnuXetHocBong.Id = 151
        Me.mnuXetHocBong.ImageIndex = 27
        Me.mnuXetHocBong.Name = "mnuXetHocBong"
        '
        'ckDesign
        '
        Me.ckDesign.Caption = "Allow Design"
        Me.ckDesign.Edit = Me.RepositoryItemCheckEdit1
        Me.ckDesign.EditValue = False
        Me.ckDesign.Id = 156
        Me.ckDesign.Name = "ckDesign"
        Me.ckDesign.Width = 20
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'frmESS_Main
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.ClientSize = New System.Drawing.Size(1248, 583)
        Me.Controls.Add(Me.ribbonStatusBar1)
        Me.Controls.Add(Me.RibMain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Name = "frmESS_Main"
        Me.Ribbon = Me.RibMain
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StatusBar = Me.ribbonStatusBar1
        Me.Text = "PHẦN MỀM QUẢN LÝ SINH VIÊN"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.repositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.popupControlContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pmAppMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.riicStyle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imageCollection2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imageCollection3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcAppMenuFileLabels, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xtraTabbedMdiManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RibMain As DevExpress.XtraBars.Ribbon.RibbonControl
    Private WithEvents xtraTabbedMdiManager1 As DevExpress.XtraTabbedMdi.XtraTabbedMdiManager
    Private imageCollection1 As DevExpress.Utils.ImageCollection
    Private ribbonStatusBar1 As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Private WithEvents mnuPainStyle As DevExpress.XtraBars.BarSubItem
    Private pmAppMain As DevExpress.XtraBars.Ribbon.ApplicationMenu
    Private repositoryItemSpinEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Private imageCollection2 As DevExpress.Utils.ImageCollection
    Private labelControl1 As DevExpress.XtraEditors.LabelControl
    Private panelControl1 As DevExpress.XtraEditors.PanelControl
    Private pcAppMenuFileLabels As DevExpress.XtraEditors.PanelControl
    Private imageCollection3 As DevExpress.Utils.ImageCollection
    Friend WithEvents RepositoryItemPictureEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents riicStyle As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents ribSinhVienNhapTruong As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents ribgSinhVienNhapTruong As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents mnuSinhVienNhapTruong As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuHoSoSinhVien As DevExpress.XtraBars.BarSubItem
    Friend WithEvents ribgQuanLyDiem As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibHoSoSinhVien As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents ribgHoSoSinhVien As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibTongHopBaoCao As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents ribgTongHopBaoCao As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents mnuTongHopBaoCao As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuThongKe As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mdiManager As DevExpress.XtraTabbedMdi.XtraTabbedMdiManager
    Friend WithEvents RibThongKe As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibTimKiem As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibDanhMuc As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents mnuTimKiem As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuDanhMuc As DevExpress.XtraBars.BarSubItem
    Private WithEvents BarSubItem1 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents ribgTongHop As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ribgTimKiem As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ribgDanhMuc As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibXetHB As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents ribgXetHB As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents mnuXetHocBong As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuXetHB As DevExpress.XtraBars.BarSubItem
    Friend WithEvents ribTuyenSinh As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents ribgTuyenSinh As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents mnuTuyenSinh As DevExpress.XtraBars.BarSubItem
    Friend WithEvents ckDesign As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
End Class
