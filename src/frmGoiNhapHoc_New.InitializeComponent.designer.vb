Partial Class frmGoiNhapHoc_New
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGoiNhapHoc_New))
        Me.dtpNgay_nhap_hoc = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtNguoi_tiep_nhan = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cbIn_phieu = New System.Windows.Forms.CheckBox()
        Me.rb_1Phieu = New System.Windows.Forms.RadioButton()
        Me.rb_2Phieu = New System.Windows.Forms.RadioButton()
        Me.grcDanhSachSinhVien = New DevExpress.XtraGrid.GridControl()
        Me.grvDanhSachSinhVien = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colChon = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSBD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Ma_hs = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMaSV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHo_ten = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGioi_tinh = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNgay_sinh = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDia_chi = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTong_diem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTen_lop = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNgay_nhap_hoc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUserName_tiep_nhan = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDa_nop_tien = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDa_phan_lop = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDa_nhap_truong = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colId_gioi_tinh = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colId_lop = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNam_hoc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTen_he = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNganh_tuyen_sinh = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSV_ngoai_tinh = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.NV2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTien_nop = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cbChon_tat_ca = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboTen_he = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cboTrinh_do = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cboNganh = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cboKhoa_hoc = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cboLop_hoc = New System.Windows.Forms.ComboBox()
        Me.grbGioiTinh = New System.Windows.Forms.GroupBox()
        Me.rbNam = New System.Windows.Forms.RadioButton()
        Me.rbNu = New System.Windows.Forms.RadioButton()
        Me.grcGiayTo = New DevExpress.XtraGrid.GridControl()
        Me.grvGiayTo = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colChon1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTenGiayTo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBan_chinh = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBan_sao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGhi_chu_nop = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colId_giay_to = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSo_luong = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmdDelete_SV = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdPrint1 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdRefresh = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdAdd = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdSave = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdClose = New DevExpress.XtraEditors.SimpleButton()
        Me.cbChon_tat_ca_Giay_to = New System.Windows.Forms.CheckBox()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.cbDK_lop = New System.Windows.Forms.CheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cboHien_thi_theo = New System.Windows.Forms.ComboBox()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtSV_toi_da = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtSV_Nhap_lop = New System.Windows.Forms.TextBox()
        Me.cbSV_ngoai_tinh = New System.Windows.Forms.CheckBox()
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.BarDockControl1 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl2 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl3 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl4 = New DevExpress.XtraBars.BarDockControl()
        Me.ImgMain = New DevExpress.Utils.ImageCollection(Me.components)
        Me.cmdPrint_TheoKy = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdPrint_TheoKhoiKT = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdAdd_HP = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdRemove_HP = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdAdd_CT = New DevExpress.XtraBars.BarButtonItem()
        Me.btnThuong = New DevExpress.XtraBars.BarButtonItem()
        Me.btnGianThu = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDacBiet = New DevExpress.XtraBars.BarButtonItem()
        Me.bbtnTH_TheoNguoiThu = New DevExpress.XtraBars.BarButtonItem()
        Me.bbtnInTH = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTinChi = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.DropDownButton1 = New DevExpress.XtraEditors.DropDownButton()
        Me.cmbNam_nhap_hoc = New System.Windows.Forms.ComboBox()
        Me.cmdEdit = New DevExpress.XtraEditors.SimpleButton()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.dtpNgay_xet_tuyen = New System.Windows.Forms.DateTimePicker()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.DropDownButton3 = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupMenu3 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.DropDownButton2 = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupMenu2 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        CType(Me.grcDanhSachSinhVien, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grvDanhSachSinhVien, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbGioiTinh.SuspendLayout()
        CType(Me.grcGiayTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grvGiayTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImgMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PopupMenu3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'dtpNgay_nhap_hoc
        '
        Me.dtpNgay_nhap_hoc.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpNgay_nhap_hoc.Location = New System.Drawing.Point(357, 1)
        Me.dtpNgay_nhap_hoc.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.dtpNgay_nhap_hoc.Name = "dtpNgay_nhap_hoc"
        Me.dtpNgay_nhap_hoc.ShowCheckBox = True
        Me.dtpNgay_nhap_hoc.Size = New System.Drawing.Size(124, 22)
        Me.dtpNgay_nhap_hoc.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(250, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(93, 14)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Ngày nhập học:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(110, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 14)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Năm: "
        '
        'txtNguoi_tiep_nhan
        '
        Me.txtNguoi_tiep_nhan.Location = New System.Drawing.Point(598, 1)
        Me.txtNguoi_tiep_nhan.Name = "txtNguoi_tiep_nhan"
        Me.txtNguoi_tiep_nhan.Size = New System.Drawing.Size(142, 22)
        Me.txtNguoi_tiep_nhan.TabIndex = 3
        Me.txtNguoi_tiep_nhan.Text = "Trần Thị Lan"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(487, 3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(99, 14)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Người tiếp nhận:"
        '
        'cbIn_phieu
        '
        Me.cbIn_phieu.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbIn_phieu.AutoSize = True
        Me.cbIn_phieu.Location = New System.Drawing.Point(746, 1)
        Me.cbIn_phieu.Name = "cbIn_phieu"
        Me.cbIn_phieu.Size = New System.Drawing.Size(111, 18)
        Me.cbIn_phieu.TabIndex = 4
        Me.cbIn_phieu.Text = "In phiếu khi lưu"
        Me.cbIn_phieu.UseVisualStyleBackColor = True
        Me.cbIn_phieu.Visible = False
        '
        'rb_1Phieu
        '
        Me.rb_1Phieu.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rb_1Phieu.AutoSize = True
        Me.rb_1Phieu.Location = New System.Drawing.Point(872, 1)
        Me.rb_1Phieu.Name = "rb_1Phieu"
        Me.rb_1Phieu.Size = New System.Drawing.Size(81, 18)
        Me.rb_1Phieu.TabIndex = 5
        Me.rb_1Phieu.Text = "In 1 phiếu"
        Me.rb_1Phieu.UseVisualStyleBackColor = True
        Me.rb_1Phieu.Visible = False
        '
        'rb_2Phieu
        '
        Me.rb_2Phieu.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rb_2Phieu.AutoSize = True
        Me.rb_2Phieu.Checked = True
        Me.rb_2Phieu.Location = New System.Drawing.Point(965, 1)
        Me.rb_2Phieu.Name = "rb_2Phieu"
        Me.rb_2Phieu.Size = New System.Drawing.Size(81, 18)
        Me.rb_2Phieu.TabIndex = 5
        Me.rb_2Phieu.TabStop = True
        Me.rb_2Phieu.Text = "In 2 phiếu"
        Me.rb_2Phieu.UseVisualStyleBackColor = True
        Me.rb_2Phieu.Visible = False
        '
        'grcDanhSachSinhVien
        '
        Me.grcDanhSachSinhVien.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcDanhSachSinhVien.Location = New System.Drawing.Point(0, 0)
        Me.grcDanhSachSinhVien.MainView = Me.grvDanhSachSinhVien
        Me.grcDanhSachSinhVien.Name = "grcDanhSachSinhVien"
        Me.grcDanhSachSinhVien.Size = New System.Drawing.Size(1327, 451)
        Me.grcDanhSachSinhVien.TabIndex = 6
        Me.grcDanhSachSinhVien.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvDanhSachSinhVien})
        '
        'grvDanhSachSinhVien
        '
        Me.grvDanhSachSinhVien.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colChon, Me.colSBD, Me.Ma_hs, Me.colMaSV, Me.colHo_ten, Me.colGioi_tinh, Me.colNgay_sinh, Me.colDia_chi, Me.colTong_diem, Me.colTen_lop, Me.colNgay_nhap_hoc, Me.colUserName_tiep_nhan, Me.colDa_nop_tien, Me.colDa_phan_lop, Me.colDa_nhap_truong, Me.colId_gioi_tinh, Me.colId_lop, Me.colNam_hoc, Me.colTen_he, Me.colNganh_tuyen_sinh, Me.colSV_ngoai_tinh, Me.GridColumn1, Me.NV2, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.colTien_nop})
        Me.grvDanhSachSinhVien.GridControl = Me.grcDanhSachSinhVien
        Me.grvDanhSachSinhVien.Name = "grvDanhSachSinhVien"
        Me.grvDanhSachSinhVien.OptionsSelection.MultiSelect = True
        Me.grvDanhSachSinhVien.OptionsView.ShowAutoFilterRow = True
        Me.grvDanhSachSinhVien.OptionsView.ShowGroupPanel = False
        Me.grvDanhSachSinhVien.OptionsView.ShowViewCaption = True
        '
        'colChon
        '
        Me.colChon.Caption = "Chọn"
        Me.colChon.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colChon.FieldName = "Chon"
        Me.colChon.Name = "colChon"
        Me.colChon.Visible = True
        Me.colChon.VisibleIndex = 0
        Me.colChon.Width = 46
        '
        'colSBD
        '
        Me.colSBD.Caption = "SBD"
        Me.colSBD.FieldName = "SBD"
        Me.colSBD.Name = "colSBD"
        Me.colSBD.OptionsColumn.AllowEdit = False
        Me.colSBD.OptionsColumn.ReadOnly = True
        Me.colSBD.Width = 53
        '
        'Ma_hs
        '
        Me.Ma_hs.Caption = "Mã hồ sơ"
        Me.Ma_hs.FieldName = "Ma_ho_so"
        Me.Ma_hs.Name = "Ma_hs"
        Me.Ma_hs.OptionsColumn.AllowEdit = False
        Me.Ma_hs.OptionsColumn.ReadOnly = True
        Me.Ma_hs.Visible = True
        Me.Ma_hs.VisibleIndex = 1
        Me.Ma_hs.Width = 82
        '
        'colMaSV
        '
        Me.colMaSV.Caption = "Mã SV"
        Me.colMaSV.FieldName = "Ma_sv"
        Me.colMaSV.Name = "colMaSV"
        Me.colMaSV.OptionsColumn.AllowEdit = False
        Me.colMaSV.Width = 79
        '
        'colHo_ten
        '
        Me.colHo_ten.Caption = "Họ tên"
        Me.colHo_ten.FieldName = "Ho_ten"
        Me.colHo_ten.Name = "colHo_ten"
        Me.colHo_ten.OptionsColumn.AllowEdit = False
        Me.colHo_ten.OptionsColumn.ReadOnly = True
        Me.colHo_ten.Visible = True
        Me.colHo_ten.VisibleIndex = 2
        Me.colHo_ten.Width = 132
        '
        'colGioi_tinh
        '
        Me.colGioi_tinh.Caption = "Giới tính"
        Me.colGioi_tinh.FieldName = "Gioi_tinh"
        Me.colGioi_tinh.Name = "colGioi_tinh"
        Me.colGioi_tinh.OptionsColumn.AllowEdit = False
        Me.colGioi_tinh.OptionsColumn.ReadOnly = True
        Me.colGioi_tinh.Visible = True
        Me.colGioi_tinh.VisibleIndex = 3
        Me.colGioi_tinh.Width = 57
        '
        'colNgay_sinh
        '
        Me.colNgay_sinh.Caption = "Ngày sinh"
        Me.colNgay_sinh.DisplayFormat.FormatString = "dd-MM-yyyy"
        Me.colNgay_sinh.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colNgay_sinh.FieldName = "Ngay_sinh"
        Me.colNgay_sinh.Name = "colNgay_sinh"
        Me.colNgay_sinh.OptionsColumn.AllowEdit = False
        Me.colNgay_sinh.OptionsColumn.ReadOnly = True
        Me.colNgay_sinh.Visible = True
        Me.colNgay_sinh.VisibleIndex = 4
        Me.colNgay_sinh.Width = 94
        '
        'colDia_chi
        '
        Me.colDia_chi.Caption = "Địa chỉ tt"
        Me.colDia_chi.FieldName = "Dia_chi_tt"
        Me.colDia_chi.Name = "colDia_chi"
        Me.colDia_chi.OptionsColumn.AllowEdit = False
        Me.colDia_chi.OptionsColumn.ReadOnly = True
        Me.colDia_chi.Visible = True
        Me.colDia_chi.VisibleIndex = 5
        Me.colDia_chi.Width = 108
        '
        'colTong_diem
        '
        Me.colTong_diem.Caption = "Tổng điểm"
        Me.colTong_diem.FieldName = "Tong_diem"
        Me.colTong_diem.Name = "colTong_diem"
        Me.colTong_diem.OptionsColumn.AllowEdit = False
        Me.colTong_diem.OptionsColumn.ReadOnly = True
        Me.colTong_diem.Visible = True
        Me.colTong_diem.VisibleIndex = 6
        Me.colTong_diem.Width = 74
        '
        'colTen_lop
        '
        Me.colTen_lop.Caption = "Tên lớp"
        Me.colTen_lop.FieldName = "Ten_lop"
        Me.colTen_lop.Name = "colTen_lop"
        Me.colTen_lop.OptionsColumn.AllowEdit = False
        Me.colTen_lop.OptionsColumn.ReadOnly = True
        Me.colTen_lop.Width = 53
        '
        'colNgay_nhap_hoc
        '
        Me.colNgay_nhap_hoc.Caption = "Ngày nhập học"
        Me.colNgay_nhap_hoc.DisplayFormat.FormatString = "dd-MM-yyyy"
        Me.colNgay_nhap_hoc.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colNgay_nhap_hoc.FieldName = "Ngay_nhap_hoc"
        Me.colNgay_nhap_hoc.Name = "colNgay_nhap_hoc"
        Me.colNgay_nhap_hoc.OptionsColumn.AllowEdit = False
        Me.colNgay_nhap_hoc.OptionsColumn.ReadOnly = True
        Me.colNgay_nhap_hoc.Visible = True
        Me.colNgay_nhap_hoc.VisibleIndex = 7
        Me.colNgay_nhap_hoc.Width = 103
        '
        'colUserName_tiep_nhan
        '
        Me.colUserName_tiep_nhan.Caption = "Người tiếp nhận"
        Me.colUserName_tiep_nhan.FieldName = "UserName_tiep_nhan"
        Me.colUserName_tiep_nhan.Name = "colUserName_tiep_nhan"
        Me.colUserName_tiep_nhan.OptionsColumn.AllowEdit = False
        Me.colUserName_tiep_nhan.OptionsColumn.ReadOnly = True
        Me.colUserName_tiep_nhan.Visible = True
        Me.colUserName_tiep_nhan.VisibleIndex = 13
        Me.colUserName_tiep_nhan.Width = 120
        '
        'colDa_nop_tien
        '
        Me.colDa_nop_tien.Caption = "Đã nộp tiền"
        Me.colDa_nop_tien.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDa_nop_tien.FieldName = "Da_nop_tien"
        Me.colDa_nop_tien.Name = "colDa_nop_tien"
        Me.colDa_nop_tien.OptionsColumn.ReadOnly = True
        Me.colDa_nop_tien.Visible = True
        Me.colDa_nop_tien.VisibleIndex = 10
        Me.colDa_nop_tien.Width = 90
        '
        'colDa_phan_lop
        '
        Me.colDa_phan_lop.Caption = "Đã phân lớp"
        Me.colDa_phan_lop.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDa_phan_lop.FieldName = "Da_phan_lop"
        Me.colDa_phan_lop.Name = "colDa_phan_lop"
        Me.colDa_phan_lop.OptionsColumn.AllowEdit = False
        Me.colDa_phan_lop.OptionsColumn.ReadOnly = True
        Me.colDa_phan_lop.Visible = True
        Me.colDa_phan_lop.VisibleIndex = 11
        Me.colDa_phan_lop.Width = 101
        '
        'colDa_nhap_truong
        '
        Me.colDa_nhap_truong.Caption = "Đã nhập trường"
        Me.colDa_nhap_truong.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDa_nhap_truong.FieldName = "Da_nhap_truong"
        Me.colDa_nhap_truong.Name = "colDa_nhap_truong"
        Me.colDa_nhap_truong.OptionsColumn.AllowEdit = False
        Me.colDa_nhap_truong.OptionsColumn.ReadOnly = True
        Me.colDa_nhap_truong.Visible = True
        Me.colDa_nhap_truong.VisibleIndex = 12
        Me.colDa_nhap_truong.Width = 91
        '
        'colId_gioi_tinh
        '
        Me.colId_gioi_tinh.FieldName = "Id_gioi_tinh"
        Me.colId_gioi_tinh.Name = "colId_gioi_tinh"
        Me.colId_gioi_tinh.OptionsColumn.AllowEdit = False
        Me.colId_gioi_tinh.OptionsColumn.ReadOnly = True
        '
        'colId_lop
        '
        Me.colId_lop.FieldName = "Id_lop"
        Me.colId_lop.Name = "colId_lop"
        Me.colId_lop.OptionsColumn.AllowEdit = False
        Me.colId_lop.OptionsColumn.ReadOnly = True
        '
        'colNam_hoc
        '
        Me.colNam_hoc.Caption = "Năm học"
        Me.colNam_hoc.FieldName = "Nam_nhap_hoc"
        Me.colNam_hoc.Name = "colNam_hoc"
        Me.colNam_hoc.OptionsColumn.AllowEdit = False
        Me.colNam_hoc.OptionsColumn.ReadOnly = True
        Me.colNam_hoc.Width = 106
        '
        'colTen_he
        '
        Me.colTen_he.Caption = "Tên hệ"
        Me.colTen_he.FieldName = "Ten_he"
        Me.colTen_he.Name = "colTen_he"
        Me.colTen_he.OptionsColumn.AllowEdit = False
        Me.colTen_he.OptionsColumn.ReadOnly = True
        Me.colTen_he.Visible = True
        Me.colTen_he.VisibleIndex = 8
        Me.colTen_he.Width = 82
        '
        'colNganh_tuyen_sinh
        '
        Me.colNganh_tuyen_sinh.Caption = "Ngành tuyển sinh"
        Me.colNganh_tuyen_sinh.FieldName = "Nganh_tuyen_sinh"
        Me.colNganh_tuyen_sinh.Name = "colNganh_tuyen_sinh"
        Me.colNganh_tuyen_sinh.OptionsColumn.AllowEdit = False
        Me.colNganh_tuyen_sinh.OptionsColumn.ReadOnly = True
        Me.colNganh_tuyen_sinh.Visible = True
        Me.colNganh_tuyen_sinh.VisibleIndex = 9
        Me.colNganh_tuyen_sinh.Width = 129
        '
        'colSV_ngoai_tinh
        '
        Me.colSV_ngoai_tinh.Caption = "SV ngoại tỉnh"
        Me.colSV_ngoai_tinh.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSV_ngoai_tinh.FieldName = "SV_ngoai_tinh"
        Me.colSV_ngoai_tinh.Name = "colSV_ngoai_tinh"
        Me.colSV_ngoai_tinh.OptionsColumn.AllowEdit = False
        Me.colSV_ngoai_tinh.OptionsColumn.ReadOnly = True
        Me.colSV_ngoai_tinh.Width = 86
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "GridColumn1"
        Me.GridColumn1.FieldName = "ID_he"
        Me.GridColumn1.Name = "GridColumn1"
        '
        'NV2
        '
        Me.NV2.Caption = "Nv2"
        Me.NV2.FieldName = "Ten_nganh_NV2"
        Me.NV2.Name = "NV2"
        Me.NV2.OptionsColumn.ReadOnly = True
        Me.NV2.Width = 60
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Thuộc NV2"
        Me.GridColumn2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn2.FieldName = "NV2"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.ReadOnly = True
        Me.GridColumn2.Width = 63
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "M1"
        Me.GridColumn3.FieldName = "Diem1"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.ReadOnly = True
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "M2"
        Me.GridColumn4.FieldName = "Diem2"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.ReadOnly = True
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "M3"
        Me.GridColumn5.FieldName = "Diem3"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.ReadOnly = True
        '
        'colTien_nop
        '
        Me.colTien_nop.Caption = "Tiền nộp"
        Me.colTien_nop.FieldName = "Tien_nop"
        Me.colTien_nop.Name = "colTien_nop"
        '
        'cbChon_tat_ca
        '
        Me.cbChon_tat_ca.AutoSize = True
        Me.cbChon_tat_ca.Location = New System.Drawing.Point(5, 3)
        Me.cbChon_tat_ca.Name = "cbChon_tat_ca"
        Me.cbChon_tat_ca.Size = New System.Drawing.Size(90, 18)
        Me.cbChon_tat_ca.TabIndex = 4
        Me.cbChon_tat_ca.Text = "Chọn tất cả"
        Me.cbChon_tat_ca.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(207, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Trình độ ĐT:"
        '
        'cboTen_he
        '
        Me.cboTen_he.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTen_he.FormattingEnabled = True
        Me.cboTen_he.Location = New System.Drawing.Point(280, 12)
        Me.cboTen_he.Name = "cboTen_he"
        Me.cboTen_he.Size = New System.Drawing.Size(171, 21)
        Me.cboTen_he.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(207, 42)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(65, 13)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Trình độ SV:"
        '
        'cboTrinh_do
        '
        Me.cboTrinh_do.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTrinh_do.FormattingEnabled = True
        Me.cboTrinh_do.Items.AddRange(New Object() {"Tốt nghiệp THPT", "Chưa tốt nghiệp THPT", "Tốt nghiệp THCS"})
        Me.cboTrinh_do.Location = New System.Drawing.Point(280, 38)
        Me.cboTrinh_do.Name = "cboTrinh_do"
        Me.cboTrinh_do.Size = New System.Drawing.Size(171, 21)
        Me.cboTrinh_do.TabIndex = 2
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(457, 15)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(36, 13)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Nghề:"
        '
        'cboNganh
        '
        Me.cboNganh.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboNganh.FormattingEnabled = True
        Me.cboNganh.Location = New System.Drawing.Point(519, 12)
        Me.cboNganh.Name = "cboNganh"
        Me.cboNganh.Size = New System.Drawing.Size(322, 21)
        Me.cboNganh.TabIndex = 2
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(457, 41)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(55, 13)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Khóa học:"
        '
        'cboKhoa_hoc
        '
        Me.cboKhoa_hoc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKhoa_hoc.FormattingEnabled = True
        Me.cboKhoa_hoc.Location = New System.Drawing.Point(519, 38)
        Me.cboKhoa_hoc.Name = "cboKhoa_hoc"
        Me.cboKhoa_hoc.Size = New System.Drawing.Size(104, 21)
        Me.cboKhoa_hoc.TabIndex = 2
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(629, 41)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(48, 13)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Lớp học:"
        '
        'cboLop_hoc
        '
        Me.cboLop_hoc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLop_hoc.FormattingEnabled = True
        Me.cboLop_hoc.Location = New System.Drawing.Point(683, 36)
        Me.cboLop_hoc.Name = "cboLop_hoc"
        Me.cboLop_hoc.Size = New System.Drawing.Size(158, 21)
        Me.cboLop_hoc.TabIndex = 2
        '
        'grbGioiTinh
        '
        Me.grbGioiTinh.Controls.Add(Me.rbNam)
        Me.grbGioiTinh.Controls.Add(Me.rbNu)
        Me.grbGioiTinh.Location = New System.Drawing.Point(852, 8)
        Me.grbGioiTinh.Name = "grbGioiTinh"
        Me.grbGioiTinh.Size = New System.Drawing.Size(119, 55)
        Me.grbGioiTinh.TabIndex = 250
        Me.grbGioiTinh.TabStop = False
        Me.grbGioiTinh.Text = "Chọn giới tính"
        '
        'rbNam
        '
        Me.rbNam.AutoSize = True
        Me.rbNam.Checked = True
        Me.rbNam.Location = New System.Drawing.Point(9, 22)
        Me.rbNam.Name = "rbNam"
        Me.rbNam.Size = New System.Drawing.Size(46, 17)
        Me.rbNam.TabIndex = 248
        Me.rbNam.TabStop = True
        Me.rbNam.Text = "Nam"
        Me.rbNam.UseVisualStyleBackColor = True
        '
        'rbNu
        '
        Me.rbNu.AutoSize = True
        Me.rbNu.Location = New System.Drawing.Point(63, 22)
        Me.rbNu.Name = "rbNu"
        Me.rbNu.Size = New System.Drawing.Size(39, 17)
        Me.rbNu.TabIndex = 248
        Me.rbNu.Text = "Nữ"
        Me.rbNu.UseVisualStyleBackColor = True
        '
        'grcGiayTo
        '
        Me.grcGiayTo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grcGiayTo.Location = New System.Drawing.Point(0, 287)
        Me.grcGiayTo.MainView = Me.grvGiayTo
        Me.grcGiayTo.Name = "grcGiayTo"
        Me.grcGiayTo.Size = New System.Drawing.Size(1327, 0)
        Me.grcGiayTo.TabIndex = 6
        Me.grcGiayTo.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvGiayTo})
        Me.grcGiayTo.Visible = False
        '
        'grvGiayTo
        '
        Me.grvGiayTo.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colChon1, Me.colTenGiayTo, Me.colBan_chinh, Me.colBan_sao, Me.colGhi_chu_nop, Me.colId_giay_to, Me.colSo_luong})
        Me.grvGiayTo.GridControl = Me.grcGiayTo
        Me.grvGiayTo.Name = "grvGiayTo"
        Me.grvGiayTo.OptionsSelection.MultiSelect = True
        Me.grvGiayTo.OptionsView.ShowAutoFilterRow = True
        Me.grvGiayTo.OptionsView.ShowGroupPanel = False
        Me.grvGiayTo.OptionsView.ShowViewCaption = True
        '
        'colChon1
        '
        Me.colChon1.Caption = "Chọn"
        Me.colChon1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colChon1.FieldName = "Chon1"
        Me.colChon1.Name = "colChon1"
        Me.colChon1.Visible = True
        Me.colChon1.VisibleIndex = 0
        Me.colChon1.Width = 68
        '
        'colTenGiayTo
        '
        Me.colTenGiayTo.Caption = "Tên giấy tờ"
        Me.colTenGiayTo.FieldName = "Ten_giay_to"
        Me.colTenGiayTo.Name = "colTenGiayTo"
        Me.colTenGiayTo.Visible = True
        Me.colTenGiayTo.VisibleIndex = 1
        Me.colTenGiayTo.Width = 525
        '
        'colBan_chinh
        '
        Me.colBan_chinh.Caption = "Bản chính"
        Me.colBan_chinh.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBan_chinh.FieldName = "Ban_chinh"
        Me.colBan_chinh.Name = "colBan_chinh"
        Me.colBan_chinh.Width = 76
        '
        'colBan_sao
        '
        Me.colBan_sao.Caption = "Bản sao"
        Me.colBan_sao.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBan_sao.FieldName = "Ban_sao"
        Me.colBan_sao.Name = "colBan_sao"
        Me.colBan_sao.Width = 77
        '
        'colGhi_chu_nop
        '
        Me.colGhi_chu_nop.Caption = "Ghi chú nộp"
        Me.colGhi_chu_nop.FieldName = "Ghi_chu_nop"
        Me.colGhi_chu_nop.Name = "colGhi_chu_nop"
        Me.colGhi_chu_nop.Visible = True
        Me.colGhi_chu_nop.VisibleIndex = 2
        Me.colGhi_chu_nop.Width = 434
        '
        'colId_giay_to
        '
        Me.colId_giay_to.Caption = "GridColumn6"
        Me.colId_giay_to.FieldName = "Id_giay_to"
        Me.colId_giay_to.Name = "colId_giay_to"
        '
        'colSo_luong
        '
        Me.colSo_luong.Caption = "Số lượng"
        Me.colSo_luong.FieldName = "So_luong"
        Me.colSo_luong.Name = "colSo_luong"
        Me.colSo_luong.Width = 117
        '
        'cmdDelete_SV
        '
        Me.cmdDelete_SV.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdDelete_SV.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDelete_SV.Appearance.Options.UseFont = True
        Me.cmdDelete_SV.Image = My.Resources.Resources.Delete1
        Me.cmdDelete_SV.ImageIndex = 4
        Me.cmdDelete_SV.Location = New System.Drawing.Point(285, 14)
        Me.cmdDelete_SV.Name = "cmdDelete_SV"
        Me.cmdDelete_SV.Size = New System.Drawing.Size(97, 27)
        Me.cmdDelete_SV.TabIndex = 253
        Me.cmdDelete_SV.Text = "Xóa hồ sơ"
        '
        'cmdDelete
        '
        Me.cmdDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdDelete.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDelete.Appearance.Options.UseFont = True
        Me.cmdDelete.Image = My.Resources.Resources.Cancel1
        Me.cmdDelete.ImageIndex = 4
        Me.cmdDelete.Location = New System.Drawing.Point(179, 14)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(100, 27)
        Me.cmdDelete.TabIndex = 255
        Me.cmdDelete.Text = "Hủy đăng ký"
        '
        'cmdPrint1
        '
        Me.cmdPrint1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdPrint1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrint1.Appearance.Options.UseFont = True
        Me.cmdPrint1.Image = My.Resources.Resources.Print
        Me.cmdPrint1.ImageIndex = 16
        Me.cmdPrint1.Location = New System.Drawing.Point(491, 14)
        Me.cmdPrint1.Name = "cmdPrint1"
        Me.cmdPrint1.Size = New System.Drawing.Size(97, 27)
        Me.cmdPrint1.TabIndex = 252
        Me.cmdPrint1.Text = "In phiếu"
        '
        'cmdRefresh
        '
        Me.cmdRefresh.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdRefresh.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRefresh.Appearance.Options.UseFont = True
        Me.cmdRefresh.Image = My.Resources.Resources.ChuyenLop
        Me.cmdRefresh.ImageIndex = 15
        Me.cmdRefresh.Location = New System.Drawing.Point(3, 14)
        Me.cmdRefresh.Name = "cmdRefresh"
        Me.cmdRefresh.Size = New System.Drawing.Size(81, 27)
        Me.cmdRefresh.TabIndex = 258
        Me.cmdRefresh.Text = "Refresh"
        '
        'cmdAdd
        '
        Me.cmdAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdAdd.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAdd.Appearance.Options.UseFont = True
        Me.cmdAdd.Image = My.Resources.Resources.Add1
        Me.cmdAdd.ImageIndex = 0
        Me.cmdAdd.Location = New System.Drawing.Point(1186, 15)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.Size = New System.Drawing.Size(114, 27)
        Me.cmdAdd.TabIndex = 259
        Me.cmdAdd.Text = "Thêm đăng ký"
        Me.cmdAdd.Visible = False
        '
        'cmdSave
        '
        Me.cmdSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdSave.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSave.Appearance.Options.UseFont = True
        Me.cmdSave.Image = My.Resources.Resources.save1
        Me.cmdSave.ImageIndex = 10
        Me.cmdSave.Location = New System.Drawing.Point(90, 14)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(83, 27)
        Me.cmdSave.TabIndex = 256
        Me.cmdSave.Text = "Lưu"
        '
        'cmdClose
        '
        Me.cmdClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdClose.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.Appearance.Options.UseFont = True
        Me.cmdClose.Image = My.Resources.Resources.DanhMuc
        Me.cmdClose.ImageIndex = 7
        Me.cmdClose.Location = New System.Drawing.Point(1123, 13)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(151, 27)
        Me.cmdClose.TabIndex = 251
        Me.cmdClose.Text = "Danh sách hồ sơ nộp"
        Me.cmdClose.Visible = False
        '
        'cbChon_tat_ca_Giay_to
        '
        Me.cbChon_tat_ca_Giay_to.AutoSize = True
        Me.cbChon_tat_ca_Giay_to.Location = New System.Drawing.Point(9, 42)
        Me.cbChon_tat_ca_Giay_to.Name = "cbChon_tat_ca_Giay_to"
        Me.cbChon_tat_ca_Giay_to.Size = New System.Drawing.Size(82, 17)
        Me.cbChon_tat_ca_Giay_to.TabIndex = 4
        Me.cbChon_tat_ca_Giay_to.Text = "Chọn tất cả"
        Me.cbChon_tat_ca_Giay_to.UseVisualStyleBackColor = True
        Me.cbChon_tat_ca_Giay_to.Visible = False
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'cbDK_lop
        '
        Me.cbDK_lop.AutoSize = True
        Me.cbDK_lop.Location = New System.Drawing.Point(1152, 2)
        Me.cbDK_lop.Name = "cbDK_lop"
        Me.cbDK_lop.Size = New System.Drawing.Size(65, 18)
        Me.cbDK_lop.TabIndex = 4
        Me.cbDK_lop.Text = "ĐK Lớp"
        Me.cbDK_lop.UseVisualStyleBackColor = True
        Me.cbDK_lop.Visible = False
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(1070, 4)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(57, 14)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Hiển thị :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cboHien_thi_theo
        '
        Me.cboHien_thi_theo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboHien_thi_theo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboHien_thi_theo.FormattingEnabled = True
        Me.cboHien_thi_theo.Items.AddRange(New Object() {"Tất cả SV", "SV đã nhập trường", "SV nhập trường chưa phân lớp", "Sinh viên chưa nhập trường"})
        Me.cboHien_thi_theo.Location = New System.Drawing.Point(1146, 1)
        Me.cboHien_thi_theo.Name = "cboHien_thi_theo"
        Me.cboHien_thi_theo.Size = New System.Drawing.Size(181, 22)
        Me.cboHien_thi_theo.TabIndex = 2
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Image = My.Resources.Resources.excel1
        Me.SimpleButton1.ImageIndex = 4
        Me.SimpleButton1.Location = New System.Drawing.Point(388, 14)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(97, 27)
        Me.SimpleButton1.TabIndex = 253
        Me.SimpleButton1.Text = "Xuất Excel"
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.Red
        Me.Label10.Location = New System.Drawing.Point(1201, 17)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(68, 13)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Số SV tối đa:"
        Me.Label10.Visible = False
        '
        'txtSV_toi_da
        '
        Me.txtSV_toi_da.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSV_toi_da.Location = New System.Drawing.Point(1292, 12)
        Me.txtSV_toi_da.Name = "txtSV_toi_da"
        Me.txtSV_toi_da.ReadOnly = True
        Me.txtSV_toi_da.Size = New System.Drawing.Size(32, 21)
        Me.txtSV_toi_da.TabIndex = 3
        Me.txtSV_toi_da.Visible = False
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Red
        Me.Label11.Location = New System.Drawing.Point(1163, 42)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(97, 13)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Số SV đã nhập lớp:"
        Me.Label11.Visible = False
        '
        'txtSV_Nhap_lop
        '
        Me.txtSV_Nhap_lop.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSV_Nhap_lop.Location = New System.Drawing.Point(1292, 41)
        Me.txtSV_Nhap_lop.Name = "txtSV_Nhap_lop"
        Me.txtSV_Nhap_lop.ReadOnly = True
        Me.txtSV_Nhap_lop.Size = New System.Drawing.Size(32, 21)
        Me.txtSV_Nhap_lop.TabIndex = 3
        Me.txtSV_Nhap_lop.Visible = False
        '
        'cbSV_ngoai_tinh
        '
        Me.cbSV_ngoai_tinh.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbSV_ngoai_tinh.AutoSize = True
        Me.cbSV_ngoai_tinh.Checked = True
        Me.cbSV_ngoai_tinh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbSV_ngoai_tinh.Location = New System.Drawing.Point(977, 16)
        Me.cbSV_ngoai_tinh.Name = "cbSV_ngoai_tinh"
        Me.cbSV_ngoai_tinh.Size = New System.Drawing.Size(88, 17)
        Me.cbSV_ngoai_tinh.TabIndex = 4
        Me.cbSV_ngoai_tinh.Text = "SV ngoại tỉnh"
        Me.cbSV_ngoai_tinh.UseVisualStyleBackColor = True
        Me.cbSV_ngoai_tinh.Visible = False
        '
        'PopupMenu1
        '
        Me.PopupMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem4)})
        Me.PopupMenu1.Manager = Me.BarManager1
        Me.PopupMenu1.Name = "PopupMenu1"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "DSSV Nội tỉnh"
        Me.BarButtonItem1.Id = 11
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "DSSV Ngoại tỉnh"
        Me.BarButtonItem3.Id = 13
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        Me.BarButtonItem4.Id = 14
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'BarManager1
        '
        Me.BarManager1.Categories.AddRange(New DevExpress.XtraBars.BarManagerCategory() {New DevExpress.XtraBars.BarManagerCategory("PopupMenu", New System.Guid("e259ec3f-8673-4306-bb4f-94322df1890e"))})
        Me.BarManager1.DockControls.Add(Me.BarDockControl1)
        Me.BarManager1.DockControls.Add(Me.BarDockControl2)
        Me.BarManager1.DockControls.Add(Me.BarDockControl3)
        Me.BarManager1.DockControls.Add(Me.BarDockControl4)
        Me.BarManager1.DockWindowTabFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarManager1.Form = Me
        Me.BarManager1.Images = Me.ImgMain
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.cmdPrint_TheoKy, Me.cmdPrint_TheoKhoiKT, Me.cmdAdd_HP, Me.cmdRemove_HP, Me.cmdAdd_CT, Me.btnThuong, Me.btnGianThu, Me.btnDacBiet, Me.bbtnTH_TheoNguoiThu, Me.bbtnInTH, Me.btnTinChi, Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem11})
        Me.BarManager1.MaxItemId = 22
        '
        'BarDockControl1
        '
        Me.BarDockControl1.CausesValidation = False
        Me.BarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.BarDockControl1.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl1.Size = New System.Drawing.Size(1327, 0)
        '
        'BarDockControl2
        '
        Me.BarDockControl2.CausesValidation = False
        Me.BarDockControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BarDockControl2.Location = New System.Drawing.Point(0, 604)
        Me.BarDockControl2.Size = New System.Drawing.Size(1327, 0)
        '
        'BarDockControl3
        '
        Me.BarDockControl3.CausesValidation = False
        Me.BarDockControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.BarDockControl3.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl3.Size = New System.Drawing.Size(0, 604)
        '
        'BarDockControl4
        '
        Me.BarDockControl4.CausesValidation = False
        Me.BarDockControl4.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl4.Location = New System.Drawing.Point(1327, 0)
        Me.BarDockControl4.Size = New System.Drawing.Size(0, 604)
        '
        'ImgMain
        '
        Me.ImgMain.ImageStream = CType(resources.GetObject("ImgMain.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ImgMain.Images.SetKeyName(0, "Add.png")
        Me.ImgMain.Images.SetKeyName(1, "Back.png")
        Me.ImgMain.Images.SetKeyName(2, "Bar Chart.png")
        Me.ImgMain.Images.SetKeyName(3, "Comment.png")
        Me.ImgMain.Images.SetKeyName(4, "Delete.png")
        Me.ImgMain.Images.SetKeyName(5, "Email.png")
        Me.ImgMain.Images.SetKeyName(6, "excel.ico")
        Me.ImgMain.Images.SetKeyName(7, "Exit.png")
        Me.ImgMain.Images.SetKeyName(8, "Info.png")
        Me.ImgMain.Images.SetKeyName(9, "Line Chart.png")
        Me.ImgMain.Images.SetKeyName(10, "Load.png")
        Me.ImgMain.Images.SetKeyName(11, "Loading.png")
        Me.ImgMain.Images.SetKeyName(12, "Modify.png")
        Me.ImgMain.Images.SetKeyName(13, "Next.png")
        Me.ImgMain.Images.SetKeyName(14, "Picture.png")
        Me.ImgMain.Images.SetKeyName(15, "Pie Chart.png")
        Me.ImgMain.Images.SetKeyName(16, "Print.png")
        Me.ImgMain.Images.SetKeyName(17, "Profile.png")
        Me.ImgMain.Images.SetKeyName(18, "Save.png")
        Me.ImgMain.Images.SetKeyName(19, "Search.png")
        Me.ImgMain.Images.SetKeyName(20, "Warning.png")
        Me.ImgMain.Images.SetKeyName(21, "word.ico")
        Me.ImgMain.Images.SetKeyName(22, "1665.ico")
        Me.ImgMain.Images.SetKeyName(23, "1669.ico")
        '
        'cmdPrint_TheoKy
        '
        Me.cmdPrint_TheoKy.Caption = "In theo kỳ"
        Me.cmdPrint_TheoKy.Id = 0
        Me.cmdPrint_TheoKy.ImageIndex = 16
        Me.cmdPrint_TheoKy.Name = "cmdPrint_TheoKy"
        '
        'cmdPrint_TheoKhoiKT
        '
        Me.cmdPrint_TheoKhoiKT.Caption = "In theo khối kiến thức"
        Me.cmdPrint_TheoKhoiKT.Id = 1
        Me.cmdPrint_TheoKhoiKT.ImageIndex = 16
        Me.cmdPrint_TheoKhoiKT.Name = "cmdPrint_TheoKhoiKT"
        '
        'cmdAdd_HP
        '
        Me.cmdAdd_HP.Caption = "Thêm học phần"
        Me.cmdAdd_HP.Id = 2
        Me.cmdAdd_HP.ImageIndex = 0
        Me.cmdAdd_HP.Name = "cmdAdd_HP"
        '
        'cmdRemove_HP
        '
        Me.cmdRemove_HP.Caption = "Loại học phần"
        Me.cmdRemove_HP.Id = 3
        Me.cmdRemove_HP.ImageIndex = 4
        Me.cmdRemove_HP.Name = "cmdRemove_HP"
        '
        'cmdAdd_CT
        '
        Me.cmdAdd_CT.Caption = "Thêm"
        Me.cmdAdd_CT.Id = 4
        Me.cmdAdd_CT.ImageIndex = 0
        Me.cmdAdd_CT.Name = "cmdAdd_CT"
        '
        'btnThuong
        '
        Me.btnThuong.Caption = "Viết biên lai thường"
        Me.btnThuong.Id = 5
        Me.btnThuong.ImageIndex = 4
        Me.btnThuong.Name = "btnThuong"
        '
        'btnGianThu
        '
        Me.btnGianThu.Caption = "Viết biên lai - Gián thu"
        Me.btnGianThu.Id = 6
        Me.btnGianThu.ImageIndex = 18
        Me.btnGianThu.Name = "btnGianThu"
        '
        'btnDacBiet
        '
        Me.btnDacBiet.Caption = "Viết biên lai - khác"
        Me.btnDacBiet.Id = 7
        Me.btnDacBiet.ImageIndex = 11
        Me.btnDacBiet.Name = "btnDacBiet"
        '
        'bbtnTH_TheoNguoiThu
        '
        Me.bbtnTH_TheoNguoiThu.Caption = "Tổng hợp theo người thu"
        Me.bbtnTH_TheoNguoiThu.Id = 8
        Me.bbtnTH_TheoNguoiThu.Name = "bbtnTH_TheoNguoiThu"
        '
        'bbtnInTH
        '
        Me.bbtnInTH.Caption = "In tổng hợp"
        Me.bbtnInTH.Id = 9
        Me.bbtnInTH.Name = "bbtnInTH"
        '
        'btnTinChi
        '
        Me.btnTinChi.Caption = "Viết biên lai - Học phần"
        Me.btnTinChi.Id = 10
        Me.btnTinChi.Name = "btnTinChi"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Id = 12
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "Thống kê SL SV theo Tỉnh/ Huyện"
        Me.BarButtonItem5.Id = 15
        Me.BarButtonItem5.ImageIndex = 15
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "Thống kê SL SV theo Hệ/ Khoa ( Tại Trường )"
        Me.BarButtonItem6.Id = 16
        Me.BarButtonItem6.ImageIndex = 15
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "Thống kê SL SV theo Hệ/ Nghề ( Tại Trường )"
        Me.BarButtonItem7.Id = 17
        Me.BarButtonItem7.ImageIndex = 15
        Me.BarButtonItem7.Name = "BarButtonItem7"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "In danh sách"
        Me.BarButtonItem8.Id = 18
        Me.BarButtonItem8.ImageIndex = 14
        Me.BarButtonItem8.Name = "BarButtonItem8"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "Danh sách hệ bổ túc THPT"
        Me.BarButtonItem9.Id = 19
        Me.BarButtonItem9.ImageIndex = 14
        Me.BarButtonItem9.Name = "BarButtonItem9"
        '
        'BarButtonItem10
        '
        Me.BarButtonItem10.Caption = "Danh sách nhập học"
        Me.BarButtonItem10.Id = 20
        Me.BarButtonItem10.ImageIndex = 14
        Me.BarButtonItem10.Name = "BarButtonItem10"
        '
        'BarButtonItem11
        '
        Me.BarButtonItem11.Caption = "Thống kê SL SV theo Hệ/ Nghề ( Tại Trường + C.Sở )"
        Me.BarButtonItem11.Id = 21
        Me.BarButtonItem11.ImageIndex = 15
        Me.BarButtonItem11.Name = "BarButtonItem11"
        '
        'DropDownButton1
        '
        Me.DropDownButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DropDownButton1.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DropDownButton1.Appearance.Options.UseFont = True
        Me.DropDownButton1.DropDownControl = Me.PopupMenu1
        Me.DropDownButton1.ImageIndex = 3
        Me.DropDownButton1.Location = New System.Drawing.Point(1177, 14)
        Me.DropDownButton1.Name = "DropDownButton1"
        Me.DropDownButton1.Size = New System.Drawing.Size(137, 27)
        Me.DropDownButton1.TabIndex = 268
        Me.DropDownButton1.Text = "Tùy chọn In"
        Me.DropDownButton1.Visible = False
        '
        'cmbNam_nhap_hoc
        '
        Me.cmbNam_nhap_hoc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNam_nhap_hoc.FormattingEnabled = True
        Me.cmbNam_nhap_hoc.Location = New System.Drawing.Point(156, 1)
        Me.cmbNam_nhap_hoc.Name = "cmbNam_nhap_hoc"
        Me.cmbNam_nhap_hoc.Size = New System.Drawing.Size(88, 22)
        Me.cmbNam_nhap_hoc.TabIndex = 273
        '
        'cmdEdit
        '
        Me.cmdEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdEdit.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEdit.Appearance.Options.UseFont = True
        Me.cmdEdit.Image = My.Resources.Resources.Edit1
        Me.cmdEdit.ImageIndex = 4
        Me.cmdEdit.Location = New System.Drawing.Point(1177, 15)
        Me.cmdEdit.Name = "cmdEdit"
        Me.cmdEdit.Size = New System.Drawing.Size(97, 27)
        Me.cmdEdit.TabIndex = 278
        Me.cmdEdit.Text = "Sửa hồ sơ"
        Me.cmdEdit.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 16)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(92, 13)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "Ngày xét tuyển : "
        '
        'dtpNgay_xet_tuyen
        '
        Me.dtpNgay_xet_tuyen.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpNgay_xet_tuyen.Location = New System.Drawing.Point(98, 12)
        Me.dtpNgay_xet_tuyen.Name = "dtpNgay_xet_tuyen"
        Me.dtpNgay_xet_tuyen.Size = New System.Drawing.Size(103, 21)
        Me.dtpNgay_xet_tuyen.TabIndex = 283
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ProgressBar1.Location = New System.Drawing.Point(0, 0)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(1327, 5)
        Me.ProgressBar1.TabIndex = 329
        Me.ProgressBar1.Visible = False
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Image = My.Resources.Resources.Close
        Me.SimpleButton2.ImageIndex = 7
        Me.SimpleButton2.Location = New System.Drawing.Point(864, 14)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(77, 27)
        Me.SimpleButton2.TabIndex = 251
        Me.SimpleButton2.Text = "Thoát"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.cbChon_tat_ca)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.cmbNam_nhap_hoc)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.dtpNgay_nhap_hoc)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.txtNguoi_tiep_nhan)
        Me.Panel1.Controls.Add(Me.cbDK_lop)
        Me.Panel1.Controls.Add(Me.cbIn_phieu)
        Me.Panel1.Controls.Add(Me.rb_2Phieu)
        Me.Panel1.Controls.Add(Me.rb_1Phieu)
        Me.Panel1.Controls.Add(Me.cboHien_thi_theo)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Panel1.Location = New System.Drawing.Point(0, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1327, 28)
        Me.Panel1.TabIndex = 334
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Horizontal = False
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 33)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.grcDanhSachSinhVien)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GroupBox2)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GroupBox1)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.grcGiayTo)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1327, 571)
        Me.SplitContainerControl1.SplitterPosition = 451
        Me.SplitContainerControl1.TabIndex = 335
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.DropDownButton3)
        Me.GroupBox2.Controls.Add(Me.DropDownButton2)
        Me.GroupBox2.Controls.Add(Me.cmdRefresh)
        Me.GroupBox2.Controls.Add(Me.cmdSave)
        Me.GroupBox2.Controls.Add(Me.cmdDelete)
        Me.GroupBox2.Controls.Add(Me.cmdAdd)
        Me.GroupBox2.Controls.Add(Me.cmdEdit)
        Me.GroupBox2.Controls.Add(Me.cmdDelete_SV)
        Me.GroupBox2.Controls.Add(Me.DropDownButton1)
        Me.GroupBox2.Controls.Add(Me.SimpleButton1)
        Me.GroupBox2.Controls.Add(Me.SimpleButton2)
        Me.GroupBox2.Controls.Add(Me.cmdPrint1)
        Me.GroupBox2.Controls.Add(Me.cmdClose)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox2.Location = New System.Drawing.Point(0, 68)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1327, 47)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        '
        'DropDownButton3
        '
        Me.DropDownButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DropDownButton3.DropDownControl = Me.PopupMenu3
        Me.DropDownButton3.Image = My.Resources.Resources.Print
        Me.DropDownButton3.ImageIndex = 14
        Me.DropDownButton3.ImageList = Me.ImgMain
        Me.DropDownButton3.Location = New System.Drawing.Point(596, 14)
        Me.DropDownButton3.Name = "DropDownButton3"
        Me.DropDownButton3.Size = New System.Drawing.Size(106, 27)
        Me.DropDownButton3.TabIndex = 279
        Me.DropDownButton3.Text = "In danh sách"
        '
        'PopupMenu3
        '
        Me.PopupMenu3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem8), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem10), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem9)})
        Me.PopupMenu3.Manager = Me.BarManager1
        Me.PopupMenu3.Name = "PopupMenu3"
        '
        'DropDownButton2
        '
        Me.DropDownButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DropDownButton2.DropDownControl = Me.PopupMenu2
        Me.DropDownButton2.Image = My.Resources.Resources.Edit1
        Me.DropDownButton2.Location = New System.Drawing.Point(709, 14)
        Me.DropDownButton2.MenuManager = Me.BarManager1
        Me.DropDownButton2.Name = "DropDownButton2"
        Me.DropDownButton2.Size = New System.Drawing.Size(148, 27)
        Me.DropDownButton2.TabIndex = 279
        Me.DropDownButton2.Text = "Thống kê số lượng"
        '
        'PopupMenu2
        '
        Me.PopupMenu2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem5), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem6), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem7), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem11)})
        Me.PopupMenu2.Manager = Me.BarManager1
        Me.PopupMenu2.Name = "PopupMenu2"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.dtpNgay_xet_tuyen)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.cboTen_he)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.cboNganh)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.grbGioiTinh)
        Me.GroupBox1.Controls.Add(Me.cbSV_ngoai_tinh)
        Me.GroupBox1.Controls.Add(Me.txtSV_toi_da)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.txtSV_Nhap_lop)
        Me.GroupBox1.Controls.Add(Me.cbChon_tat_ca_Giay_to)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.cboTrinh_do)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.cboLop_hoc)
        Me.GroupBox1.Controls.Add(Me.cboKhoa_hoc)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1327, 72)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Visible = False
        '
        'Appearance
        '
        Me.Appearance.Options.UseFont = True
        '
        'frmGoiNhapHoc_New
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1327, 604)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.BarDockControl3)
        Me.Controls.Add(Me.BarDockControl4)
        Me.Controls.Add(Me.BarDockControl2)
        Me.Controls.Add(Me.BarDockControl1)
        Me.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmGoiNhapHoc_New"
        Me.Text = "Gọi nhập học"
        CType(Me.grcDanhSachSinhVien, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grvDanhSachSinhVien, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbGioiTinh.ResumeLayout(False)
        Me.grbGioiTinh.PerformLayout()
        CType(Me.grcGiayTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grvGiayTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImgMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.PopupMenu3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
