<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmESS_InGiayBaoTrungTuyen
    Inherits DevExpress.XtraEditors.XtraForm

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmESS_InGiayBaoTrungTuyen))
        Me.cboNam_nhap_hoc = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.grcDanhSachSinhVien = New DevExpress.XtraGrid.GridControl()
        Me.grvDanhSachSinhVien = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colChon = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Ma_hs = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHo_ten = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGioi_tinh = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNgay_sinh = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTen_tinh = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMon1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMon2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMon3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNguoi_tiep_nhan = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGhi_chu = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTen_khoa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTong_diem_TN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDiem_quy_doi_TN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTong_diem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTenHuyen = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNoiSinh = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cbChon_tat_ca = New System.Windows.Forms.CheckBox()
        Me.cmdDelete_SV = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdPrint2 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdPrint1 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdRefresh = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdAdd = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdSave = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdClose = New DevExpress.XtraEditors.SimpleButton()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.txtSV_toi_da = New System.Windows.Forms.TextBox()
        Me.txtSV_Nhap_lop = New System.Windows.Forms.TextBox()
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.BarDockControl1 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl2 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl3 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl4 = New DevExpress.XtraBars.BarDockControl()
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
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.DropDownButton1 = New DevExpress.XtraEditors.DropDownButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboTen_he = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.dtpNgay_nhap_hoc = New System.Windows.Forms.DateTimePicker()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.btnThongKeSL = New DevExpress.XtraEditors.SimpleButton()
        Me.txtGio = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtSOQD = New System.Windows.Forms.TextBox()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.DropDownButton2 = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupMenu2 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.ImgMain = New DevExpress.Utils.ImageCollection(Me.components)
        CType(Me.grcDanhSachSinhVien, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grvDanhSachSinhVien, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PopupMenu2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.ImgMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cboNam_nhap_hoc
        '
        Me.cboNam_nhap_hoc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboNam_nhap_hoc.FormattingEnabled = True
        Me.cboNam_nhap_hoc.Location = New System.Drawing.Point(304, 11)
        Me.cboNam_nhap_hoc.Name = "cboNam_nhap_hoc"
        Me.cboNam_nhap_hoc.Size = New System.Drawing.Size(83, 24)
        Me.cboNam_nhap_hoc.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(173, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(109, 17)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Năm tuyển sinh:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'grcDanhSachSinhVien
        '
        Me.grcDanhSachSinhVien.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcDanhSachSinhVien.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.grcDanhSachSinhVien.Location = New System.Drawing.Point(0, 0)
        Me.grcDanhSachSinhVien.MainView = Me.grvDanhSachSinhVien
        Me.grcDanhSachSinhVien.Name = "grcDanhSachSinhVien"
        Me.grcDanhSachSinhVien.Size = New System.Drawing.Size(1196, 359)
        Me.grcDanhSachSinhVien.TabIndex = 15
        Me.grcDanhSachSinhVien.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvDanhSachSinhVien})
        '
        'grvDanhSachSinhVien
        '
        Me.grvDanhSachSinhVien.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colChon, Me.Ma_hs, Me.colHo_ten, Me.colGioi_tinh, Me.colNgay_sinh, Me.colTen_tinh, Me.colMon1, Me.colMon2, Me.colMon3, Me.GridColumn2, Me.colNguoi_tiep_nhan, Me.colGhi_chu, Me.GridColumn1, Me.colTen_khoa, Me.GridColumn3, Me.colTong_diem_TN, Me.colDiem_quy_doi_TN, Me.colTong_diem, Me.colTenHuyen, Me.colNoiSinh})
        Me.grvDanhSachSinhVien.GridControl = Me.grcDanhSachSinhVien
        Me.grvDanhSachSinhVien.IndicatorWidth = 40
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
        'Ma_hs
        '
        Me.Ma_hs.Caption = "Mã hồ sơ"
        Me.Ma_hs.FieldName = "Ma_ho_so"
        Me.Ma_hs.Name = "Ma_hs"
        Me.Ma_hs.OptionsColumn.ReadOnly = True
        Me.Ma_hs.Width = 87
        '
        'colHo_ten
        '
        Me.colHo_ten.Caption = "Họ tên"
        Me.colHo_ten.FieldName = "Ho_ten"
        Me.colHo_ten.Name = "colHo_ten"
        Me.colHo_ten.OptionsColumn.ReadOnly = True
        Me.colHo_ten.Visible = True
        Me.colHo_ten.VisibleIndex = 2
        Me.colHo_ten.Width = 113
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
        Me.colGioi_tinh.Width = 46
        '
        'colNgay_sinh
        '
        Me.colNgay_sinh.Caption = "Ngày sinh"
        Me.colNgay_sinh.DisplayFormat.FormatString = "dd-MM-yyyy"
        Me.colNgay_sinh.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colNgay_sinh.FieldName = "Ngay_sinh"
        Me.colNgay_sinh.Name = "colNgay_sinh"
        Me.colNgay_sinh.OptionsColumn.ReadOnly = True
        Me.colNgay_sinh.Visible = True
        Me.colNgay_sinh.VisibleIndex = 4
        Me.colNgay_sinh.Width = 69
        '
        'colTen_tinh
        '
        Me.colTen_tinh.Caption = "Địa chỉ tt"
        Me.colTen_tinh.FieldName = "Dia_chi"
        Me.colTen_tinh.Name = "colTen_tinh"
        Me.colTen_tinh.OptionsColumn.AllowEdit = False
        Me.colTen_tinh.OptionsColumn.ReadOnly = True
        Me.colTen_tinh.Visible = True
        Me.colTen_tinh.VisibleIndex = 5
        Me.colTen_tinh.Width = 153
        '
        'colMon1
        '
        Me.colMon1.Caption = "Nghề"
        Me.colMon1.FieldName = "Chuyen_nganh"
        Me.colMon1.Name = "colMon1"
        Me.colMon1.OptionsColumn.AllowEdit = False
        Me.colMon1.OptionsColumn.ReadOnly = True
        Me.colMon1.Visible = True
        Me.colMon1.VisibleIndex = 12
        Me.colMon1.Width = 148
        '
        'colMon2
        '
        Me.colMon2.Caption = "Điện thoại"
        Me.colMon2.FieldName = "Dienthoai_canhan"
        Me.colMon2.Name = "colMon2"
        Me.colMon2.OptionsColumn.ReadOnly = True
        Me.colMon2.Visible = True
        Me.colMon2.VisibleIndex = 9
        Me.colMon2.Width = 85
        '
        'colMon3
        '
        Me.colMon3.Caption = "ĐC báo tin"
        Me.colMon3.FieldName = "Dia_chi_bao_tin"
        Me.colMon3.Name = "colMon3"
        Me.colMon3.OptionsColumn.ReadOnly = True
        Me.colMon3.Visible = True
        Me.colMon3.VisibleIndex = 13
        Me.colMon3.Width = 102
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Trình độ đào tạo"
        Me.GridColumn2.FieldName = "Ten_he"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.ReadOnly = True
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 10
        Me.GridColumn2.Width = 90
        '
        'colNguoi_tiep_nhan
        '
        Me.colNguoi_tiep_nhan.Caption = "Người tiếp nhận"
        Me.colNguoi_tiep_nhan.FieldName = "UserName_tiep_nhan"
        Me.colNguoi_tiep_nhan.Name = "colNguoi_tiep_nhan"
        Me.colNguoi_tiep_nhan.OptionsColumn.AllowEdit = False
        Me.colNguoi_tiep_nhan.Visible = True
        Me.colNguoi_tiep_nhan.VisibleIndex = 17
        Me.colNguoi_tiep_nhan.Width = 91
        '
        'colGhi_chu
        '
        Me.colGhi_chu.Caption = "Ghi chú"
        Me.colGhi_chu.FieldName = "Ghi_chu"
        Me.colGhi_chu.Name = "colGhi_chu"
        Me.colGhi_chu.OptionsColumn.AllowEdit = False
        Me.colGhi_chu.OptionsColumn.ReadOnly = True
        Me.colGhi_chu.Visible = True
        Me.colGhi_chu.VisibleIndex = 18
        Me.colGhi_chu.Width = 86
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Mã HS"
        Me.GridColumn1.FieldName = "Ma_ho_so"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.ReadOnly = True
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 1
        Me.GridColumn1.Width = 65
        '
        'colTen_khoa
        '
        Me.colTen_khoa.Caption = "Khoa"
        Me.colTen_khoa.FieldName = "Ten_khoa"
        Me.colTen_khoa.Name = "colTen_khoa"
        Me.colTen_khoa.OptionsColumn.ReadOnly = True
        Me.colTen_khoa.Visible = True
        Me.colTen_khoa.VisibleIndex = 11
        Me.colTen_khoa.Width = 74
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Tên tỉnh"
        Me.GridColumn3.FieldName = "Tinh_tt"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.ReadOnly = True
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 7
        '
        'colTong_diem_TN
        '
        Me.colTong_diem_TN.Caption = "Tổng điểm TN"
        Me.colTong_diem_TN.FieldName = "Tong_diem_TN"
        Me.colTong_diem_TN.Name = "colTong_diem_TN"
        Me.colTong_diem_TN.OptionsColumn.ReadOnly = True
        Me.colTong_diem_TN.Visible = True
        Me.colTong_diem_TN.VisibleIndex = 14
        '
        'colDiem_quy_doi_TN
        '
        Me.colDiem_quy_doi_TN.Caption = "Điểm quy đổi TN"
        Me.colDiem_quy_doi_TN.FieldName = "Diem_quy_doi_TN"
        Me.colDiem_quy_doi_TN.Name = "colDiem_quy_doi_TN"
        Me.colDiem_quy_doi_TN.OptionsColumn.ReadOnly = True
        Me.colDiem_quy_doi_TN.Visible = True
        Me.colDiem_quy_doi_TN.VisibleIndex = 15
        '
        'colTong_diem
        '
        Me.colTong_diem.Caption = "Tổng điểm"
        Me.colTong_diem.FieldName = "Tong_diem"
        Me.colTong_diem.Name = "colTong_diem"
        Me.colTong_diem.OptionsColumn.ReadOnly = True
        Me.colTong_diem.Visible = True
        Me.colTong_diem.VisibleIndex = 16
        '
        'colTenHuyen
        '
        Me.colTenHuyen.Caption = "Tên huyện"
        Me.colTenHuyen.FieldName = "Ten_huyen"
        Me.colTenHuyen.Name = "colTenHuyen"
        Me.colTenHuyen.Visible = True
        Me.colTenHuyen.VisibleIndex = 6
        '
        'colNoiSinh
        '
        Me.colNoiSinh.Caption = "Nơi sinh"
        Me.colNoiSinh.FieldName = "Tinh_ns"
        Me.colNoiSinh.Name = "colNoiSinh"
        Me.colNoiSinh.Visible = True
        Me.colNoiSinh.VisibleIndex = 8
        '
        'cbChon_tat_ca
        '
        Me.cbChon_tat_ca.AutoSize = True
        Me.cbChon_tat_ca.ForeColor = System.Drawing.Color.Red
        Me.cbChon_tat_ca.Location = New System.Drawing.Point(3, 12)
        Me.cbChon_tat_ca.Name = "cbChon_tat_ca"
        Me.cbChon_tat_ca.Size = New System.Drawing.Size(99, 21)
        Me.cbChon_tat_ca.TabIndex = 4
        Me.cbChon_tat_ca.Text = "Chọn tất cả"
        Me.cbChon_tat_ca.UseVisualStyleBackColor = True
        '
        'cmdDelete_SV
        '
        Me.cmdDelete_SV.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdDelete_SV.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDelete_SV.Appearance.Options.UseFont = True
        Me.cmdDelete_SV.Image = My.Resources.Resources.Delete1
        Me.cmdDelete_SV.ImageIndex = 4
        Me.cmdDelete_SV.Location = New System.Drawing.Point(1002, 14)
        Me.cmdDelete_SV.Name = "cmdDelete_SV"
        Me.cmdDelete_SV.Size = New System.Drawing.Size(97, 27)
        Me.cmdDelete_SV.TabIndex = 253
        Me.cmdDelete_SV.Text = "Xóa hồ sơ"
        Me.cmdDelete_SV.Visible = False
        '
        'cmdDelete
        '
        Me.cmdDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdDelete.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDelete.Appearance.Options.UseFont = True
        Me.cmdDelete.Image = My.Resources.Resources.Cancel1
        Me.cmdDelete.ImageIndex = 4
        Me.cmdDelete.Location = New System.Drawing.Point(1037, 14)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(100, 27)
        Me.cmdDelete.TabIndex = 255
        Me.cmdDelete.Text = "Hủy đăng ký"
        Me.cmdDelete.Visible = False
        '
        'cmdPrint2
        '
        Me.cmdPrint2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdPrint2.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrint2.Appearance.Options.UseFont = True
        Me.cmdPrint2.Image = My.Resources.Resources.Print
        Me.cmdPrint2.ImageIndex = 16
        Me.cmdPrint2.Location = New System.Drawing.Point(1023, 12)
        Me.cmdPrint2.Name = "cmdPrint2"
        Me.cmdPrint2.Size = New System.Drawing.Size(104, 27)
        Me.cmdPrint2.TabIndex = 257
        Me.cmdPrint2.Text = "In tem"
        Me.cmdPrint2.Visible = False
        '
        'cmdPrint1
        '
        Me.cmdPrint1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdPrint1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrint1.Appearance.Options.UseFont = True
        Me.cmdPrint1.Image = My.Resources.Resources.Print
        Me.cmdPrint1.ImageIndex = 16
        Me.cmdPrint1.Location = New System.Drawing.Point(637, 5)
        Me.cmdPrint1.Name = "cmdPrint1"
        Me.cmdPrint1.Size = New System.Drawing.Size(97, 31)
        Me.cmdPrint1.TabIndex = 6
        Me.cmdPrint1.Text = "In phiếu"
        Me.cmdPrint1.Visible = False
        '
        'cmdRefresh
        '
        Me.cmdRefresh.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdRefresh.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRefresh.Appearance.Options.UseFont = True
        Me.cmdRefresh.Image = My.Resources.Resources.ChuyenLop
        Me.cmdRefresh.ImageIndex = 15
        Me.cmdRefresh.Location = New System.Drawing.Point(3, 5)
        Me.cmdRefresh.Name = "cmdRefresh"
        Me.cmdRefresh.Size = New System.Drawing.Size(81, 31)
        Me.cmdRefresh.TabIndex = 5
        Me.cmdRefresh.Text = "Refresh"
        '
        'cmdAdd
        '
        Me.cmdAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdAdd.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAdd.Appearance.Options.UseFont = True
        Me.cmdAdd.Image = My.Resources.Resources.Add1
        Me.cmdAdd.ImageIndex = 0
        Me.cmdAdd.Location = New System.Drawing.Point(967, 14)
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
        Me.cmdSave.Location = New System.Drawing.Point(1021, 11)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(83, 27)
        Me.cmdSave.TabIndex = 256
        Me.cmdSave.Text = "Lưu"
        Me.cmdSave.Visible = False
        '
        'cmdClose
        '
        Me.cmdClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdClose.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.Appearance.Options.UseFont = True
        Me.cmdClose.Image = My.Resources.Resources.quit1
        Me.cmdClose.ImageIndex = 7
        Me.cmdClose.Location = New System.Drawing.Point(90, 5)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(77, 31)
        Me.cmdClose.TabIndex = 7
        Me.cmdClose.Text = "Thoát"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Image = My.Resources.Resources.excel1
        Me.SimpleButton1.ImageIndex = 4
        Me.SimpleButton1.Location = New System.Drawing.Point(993, 12)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(97, 27)
        Me.SimpleButton1.TabIndex = 253
        Me.SimpleButton1.Text = "Xuất Excel"
        Me.SimpleButton1.Visible = False
        '
        'txtSV_toi_da
        '
        Me.txtSV_toi_da.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSV_toi_da.Location = New System.Drawing.Point(1002, 3)
        Me.txtSV_toi_da.Name = "txtSV_toi_da"
        Me.txtSV_toi_da.ReadOnly = True
        Me.txtSV_toi_da.Size = New System.Drawing.Size(32, 24)
        Me.txtSV_toi_da.TabIndex = 17
        '
        'txtSV_Nhap_lop
        '
        Me.txtSV_Nhap_lop.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSV_Nhap_lop.Location = New System.Drawing.Point(1021, 10)
        Me.txtSV_Nhap_lop.Name = "txtSV_Nhap_lop"
        Me.txtSV_Nhap_lop.ReadOnly = True
        Me.txtSV_Nhap_lop.Size = New System.Drawing.Size(32, 24)
        Me.txtSV_Nhap_lop.TabIndex = 13
        '
        'PopupMenu1
        '
        Me.PopupMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem3)})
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.cmdPrint_TheoKy, Me.cmdPrint_TheoKhoiKT, Me.cmdAdd_HP, Me.cmdRemove_HP, Me.cmdAdd_CT, Me.btnThuong, Me.btnGianThu, Me.btnDacBiet, Me.bbtnTH_TheoNguoiThu, Me.bbtnInTH, Me.btnTinChi, Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6})
        Me.BarManager1.MaxItemId = 17
        '
        'BarDockControl1
        '
        Me.BarDockControl1.CausesValidation = False
        Me.BarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.BarDockControl1.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl1.Size = New System.Drawing.Size(1196, 0)
        '
        'BarDockControl2
        '
        Me.BarDockControl2.CausesValidation = False
        Me.BarDockControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BarDockControl2.Location = New System.Drawing.Point(0, 446)
        Me.BarDockControl2.Size = New System.Drawing.Size(1196, 0)
        '
        'BarDockControl3
        '
        Me.BarDockControl3.CausesValidation = False
        Me.BarDockControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.BarDockControl3.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl3.Size = New System.Drawing.Size(0, 446)
        '
        'BarDockControl4
        '
        Me.BarDockControl4.CausesValidation = False
        Me.BarDockControl4.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl4.Location = New System.Drawing.Point(1196, 0)
        Me.BarDockControl4.Size = New System.Drawing.Size(0, 446)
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
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "Hệ Cao đẳng"
        Me.BarButtonItem4.Id = 14
        Me.BarButtonItem4.ImageIndex = 5
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "Hệ Trung cấp ( Tốt nghiệp THCS )"
        Me.BarButtonItem5.Id = 15
        Me.BarButtonItem5.ImageIndex = 5
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "Hệ Trung cấp ( Tốt nghiệp THPT )"
        Me.BarButtonItem6.Id = 16
        Me.BarButtonItem6.ImageIndex = 5
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'DropDownButton1
        '
        Me.DropDownButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DropDownButton1.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DropDownButton1.Appearance.Options.UseFont = True
        Me.DropDownButton1.DropDownControl = Me.PopupMenu1
        Me.DropDownButton1.ImageIndex = 3
        Me.DropDownButton1.Location = New System.Drawing.Point(1021, 12)
        Me.DropDownButton1.Name = "DropDownButton1"
        Me.DropDownButton1.Size = New System.Drawing.Size(137, 27)
        Me.DropDownButton1.TabIndex = 268
        Me.DropDownButton1.Text = "Tùy chọn In"
        Me.DropDownButton1.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(455, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 17)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Trình độ:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboTen_he
        '
        Me.cboTen_he.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTen_he.FormattingEnabled = True
        Me.cboTen_he.Location = New System.Drawing.Point(545, 12)
        Me.cboTen_he.Name = "cboTen_he"
        Me.cboTen_he.Size = New System.Drawing.Size(281, 24)
        Me.cboTen_he.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(779, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 17)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "Thời gian: "
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label4.Visible = False
        '
        'dtpNgay_nhap_hoc
        '
        Me.dtpNgay_nhap_hoc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dtpNgay_nhap_hoc.Checked = False
        Me.dtpNgay_nhap_hoc.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpNgay_nhap_hoc.Location = New System.Drawing.Point(1034, 6)
        Me.dtpNgay_nhap_hoc.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.dtpNgay_nhap_hoc.Name = "dtpNgay_nhap_hoc"
        Me.dtpNgay_nhap_hoc.ShowCheckBox = True
        Me.dtpNgay_nhap_hoc.Size = New System.Drawing.Size(124, 24)
        Me.dtpNgay_nhap_hoc.TabIndex = 3
        Me.dtpNgay_nhap_hoc.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(390, 15)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(26, 17)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "(*)"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Red
        Me.Label8.Location = New System.Drawing.Point(832, 17)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(26, 17)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "(*)"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.Red
        Me.Label10.Location = New System.Drawing.Point(1164, 10)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(26, 17)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "(*)"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label10.Visible = False
        '
        'btnThongKeSL
        '
        Me.btnThongKeSL.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnThongKeSL.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnThongKeSL.Appearance.Options.UseFont = True
        Me.btnThongKeSL.Image = My.Resources.Resources.Print
        Me.btnThongKeSL.ImageIndex = 16
        Me.btnThongKeSL.Location = New System.Drawing.Point(675, 5)
        Me.btnThongKeSL.Name = "btnThongKeSL"
        Me.btnThongKeSL.Size = New System.Drawing.Size(117, 31)
        Me.btnThongKeSL.TabIndex = 6
        Me.btnThongKeSL.Text = "Thống kê SL"
        Me.btnThongKeSL.Visible = False
        '
        'txtGio
        '
        Me.txtGio.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGio.Location = New System.Drawing.Point(1058, 4)
        Me.txtGio.Name = "txtGio"
        Me.txtGio.Size = New System.Drawing.Size(100, 24)
        Me.txtGio.TabIndex = 283
        Me.txtGio.Visible = False
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(979, 10)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(49, 17)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "Ngày: "
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label5.Visible = False
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(652, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 17)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "Số QĐ:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label6.Visible = False
        '
        'txtSOQD
        '
        Me.txtSOQD.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSOQD.Location = New System.Drawing.Point(1058, 7)
        Me.txtSOQD.Name = "txtSOQD"
        Me.txtSOQD.Size = New System.Drawing.Size(100, 24)
        Me.txtSOQD.TabIndex = 283
        Me.txtSOQD.Text = "C1/WELDALIN"
        Me.txtSOQD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSOQD.Visible = False
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Image = My.Resources.Resources.View
        Me.SimpleButton2.ImageIndex = 7
        Me.SimpleButton2.Location = New System.Drawing.Point(786, 9)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(153, 27)
        Me.SimpleButton2.TabIndex = 7
        Me.SimpleButton2.Text = "Định mức HP theo KV"
        Me.SimpleButton2.Visible = False
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.Image = My.Resources.Resources.View
        Me.SimpleButton3.ImageIndex = 7
        Me.SimpleButton3.Location = New System.Drawing.Point(761, 9)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(157, 27)
        Me.SimpleButton3.TabIndex = 7
        Me.SimpleButton3.Text = "Định mức HP Theo ĐT"
        Me.SimpleButton3.Visible = False
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton4.Appearance.Options.UseFont = True
        Me.SimpleButton4.Image = My.Resources.Resources.View
        Me.SimpleButton4.ImageIndex = 7
        Me.SimpleButton4.Location = New System.Drawing.Point(789, 9)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(170, 27)
        Me.SimpleButton4.TabIndex = 7
        Me.SimpleButton4.Text = "Định mực HP theo Nghề"
        Me.SimpleButton4.Visible = False
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton5.Appearance.Options.UseFont = True
        Me.SimpleButton5.Image = My.Resources.Resources.View
        Me.SimpleButton5.ImageIndex = 7
        Me.SimpleButton5.Location = New System.Drawing.Point(798, 9)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(170, 27)
        Me.SimpleButton5.TabIndex = 288
        Me.SimpleButton5.Text = "Định mực HP theo TĐ"
        Me.SimpleButton5.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.cbChon_tat_ca)
        Me.Panel1.Controls.Add(Me.cboNam_nhap_hoc)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.cboTen_he)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1196, 48)
        Me.Panel1.TabIndex = 293
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.DropDownButton2)
        Me.Panel2.Controls.Add(Me.SimpleButton5)
        Me.Panel2.Controls.Add(Me.SimpleButton2)
        Me.Panel2.Controls.Add(Me.SimpleButton3)
        Me.Panel2.Controls.Add(Me.SimpleButton4)
        Me.Panel2.Controls.Add(Me.cmdRefresh)
        Me.Panel2.Controls.Add(Me.cmdClose)
        Me.Panel2.Controls.Add(Me.cmdPrint1)
        Me.Panel2.Controls.Add(Me.btnThongKeSL)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 407)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1196, 39)
        Me.Panel2.TabIndex = 294
        '
        'DropDownButton2
        '
        Me.DropDownButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DropDownButton2.DropDownControl = Me.PopupMenu2
        Me.DropDownButton2.Image = My.Resources.Resources.Print
        Me.DropDownButton2.Location = New System.Drawing.Point(173, 5)
        Me.DropDownButton2.MenuManager = Me.BarManager1
        Me.DropDownButton2.Name = "DropDownButton2"
        Me.DropDownButton2.Size = New System.Drawing.Size(153, 31)
        Me.DropDownButton2.TabIndex = 290
        Me.DropDownButton2.Text = "In phiếu nhập học"
        '
        'PopupMenu2
        '
        Me.PopupMenu2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem4), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem5), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem6)})
        Me.PopupMenu2.Manager = Me.BarManager1
        Me.PopupMenu2.Name = "PopupMenu2"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.grcDanhSachSinhVien)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 48)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1196, 359)
        Me.Panel3.TabIndex = 295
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
        'frmESS_InGiayBaoTrungTuyen
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1196, 446)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.txtSOQD)
        Me.Controls.Add(Me.txtGio)
        Me.Controls.Add(Me.dtpNgay_nhap_hoc)
        Me.Controls.Add(Me.DropDownButton1)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.cmdDelete_SV)
        Me.Controls.Add(Me.cmdDelete)
        Me.Controls.Add(Me.cmdPrint2)
        Me.Controls.Add(Me.cmdAdd)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.txtSV_Nhap_lop)
        Me.Controls.Add(Me.txtSV_toi_da)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.BarDockControl3)
        Me.Controls.Add(Me.BarDockControl4)
        Me.Controls.Add(Me.BarDockControl2)
        Me.Controls.Add(Me.BarDockControl1)
        Me.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmESS_InGiayBaoTrungTuyen"
        Me.Text = "Gọi nhập học"
        CType(Me.grcDanhSachSinhVien, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grvDanhSachSinhVien, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.PopupMenu2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        CType(Me.ImgMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cboNam_nhap_hoc As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents grcDanhSachSinhVien As DevExpress.XtraGrid.GridControl
    Friend WithEvents grvDanhSachSinhVien As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents cbChon_tat_ca As System.Windows.Forms.CheckBox
    Friend WithEvents cmdDelete_SV As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdPrint2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdPrint1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdRefresh As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdAdd As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colChon As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHo_ten As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGioi_tinh As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNgay_sinh As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTen_tinh As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNguoi_tiep_nhan As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMon1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGhi_chu As DevExpress.XtraGrid.Columns.GridColumn

    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtSV_Nhap_lop As System.Windows.Forms.TextBox
    Friend WithEvents txtSV_toi_da As System.Windows.Forms.TextBox
    Friend WithEvents Ma_hs As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DropDownButton1 As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents BarDockControl1 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl2 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl3 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl4 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents PopupMenu1 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents cmdPrint_TheoKy As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdPrint_TheoKhoiKT As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents cmdAdd_HP As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdRemove_HP As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAdd_CT As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnThuong As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnGianThu As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDacBiet As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtnTH_TheoNguoiThu As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtnInTH As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTinChi As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboTen_he As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents dtpNgay_nhap_hoc As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents colMon2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMon3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTen_khoa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTong_diem_TN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDiem_quy_doi_TN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTong_diem As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTenHuyen As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNoiSinh As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnThongKeSL As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtGio As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtSOQD As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents DropDownButton2 As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents PopupMenu2 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ImgMain As DevExpress.Utils.ImageCollection

End Class
