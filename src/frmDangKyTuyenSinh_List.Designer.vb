<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDangKyTuyenSinh_List
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDangKyTuyenSinh_List))
    Me.grcDanhSach = New DevExpress.XtraGrid.GridControl()
    Me.grvDanhSach = New DevExpress.XtraGrid.Views.Grid.GridView()
    Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.ColumnID = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colChon = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colNgay_sinh = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colGioi_tinh = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colNoi_sinh = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colDoi_tuong = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.cloNV2 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colDiem1 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colDiem2 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colDiem3 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colTen_truong_THPT = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colTong_diem = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colGhi_chu = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.cloMa_sv = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colHo_ten = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colTrung_tuyen = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.lookUpGioiTinh = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
    Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
    Me.ImgMain = New DevExpress.Utils.ImageCollection(Me.components)
    Me.cmdDelete = New DevExpress.XtraEditors.SimpleButton()
    Me.cmdIn = New DevExpress.XtraEditors.SimpleButton()
    Me.cmdBoSung_HoSo = New DevExpress.XtraEditors.SimpleButton()
    Me.cmdExit = New DevExpress.XtraEditors.SimpleButton()
    Me.cmdLietKe = New DevExpress.XtraEditors.SimpleButton()
    Me.txtNguoi_tiep_nhan = New System.Windows.Forms.TextBox()
    Me.Label25 = New System.Windows.Forms.Label()
    Me.cmdSua_HoSo = New DevExpress.XtraEditors.SimpleButton()
    Me.Label3 = New System.Windows.Forms.Label()
    Me.cmdNguon_du_lieu = New System.Windows.Forms.ComboBox()
    Me.Label2 = New System.Windows.Forms.Label()
    Me.btImportExcel = New DevExpress.XtraEditors.SimpleButton()
    Me.Label5 = New System.Windows.Forms.Label()
    Me.cmbID_he = New System.Windows.Forms.ComboBox()
    Me.cboNam_nhap_hoc = New System.Windows.Forms.ComboBox()
    Me.lbSoHoSo = New System.Windows.Forms.Label()
    Me.Label4 = New System.Windows.Forms.Label()
    Me.btnXuat_excel = New DevExpress.XtraEditors.SimpleButton()
    Me.dtTuNgay = New System.Windows.Forms.DateTimePicker()
    Me.Label6 = New System.Windows.Forms.Label()
    Me.Label7 = New System.Windows.Forms.Label()
    Me.dtDenNgay = New System.Windows.Forms.DateTimePicker()
    Me.Label8 = New System.Windows.Forms.Label()
    Me.cmbChuyenNganh = New System.Windows.Forms.ComboBox()
    Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
    CType(Me.grcDanhSach, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.grvDanhSach, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lookUpGioiTinh, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ImgMain, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'grcDanhSach
    '
    Me.grcDanhSach.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
    Me.grcDanhSach.Location = New System.Drawing.Point(11, 81)
    Me.grcDanhSach.MainView = Me.grvDanhSach
    Me.grcDanhSach.Name = "grcDanhSach"
    Me.grcDanhSach.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.lookUpGioiTinh})
    Me.grcDanhSach.Size = New System.Drawing.Size(1327, 438)
    Me.grcDanhSach.TabIndex = 222
    Me.grcDanhSach.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvDanhSach})
    '
    'grvDanhSach
    '
    Me.grvDanhSach.Appearance.HeaderPanel.Font = New System.Drawing.Font("Times New Roman", 11.25!)
    Me.grvDanhSach.Appearance.HeaderPanel.Options.UseFont = True
    Me.grvDanhSach.Appearance.Row.Font = New System.Drawing.Font("Times New Roman", 11.25!)
    Me.grvDanhSach.Appearance.Row.Options.UseFont = True
    Me.grvDanhSach.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn4, Me.ColumnID, Me.colChon, Me.colNgay_sinh, Me.colGioi_tinh, Me.colNoi_sinh, Me.GridColumn7, Me.GridColumn2, Me.GridColumn3, Me.colDoi_tuong, Me.GridColumn1, Me.cloNV2, Me.colDiem1, Me.colDiem2, Me.colDiem3, Me.colTen_truong_THPT, Me.colTong_diem, Me.GridColumn5, Me.GridColumn8, Me.GridColumn6, Me.colGhi_chu, Me.GridColumn9, Me.GridColumn10, Me.cloMa_sv, Me.colHo_ten, Me.colTrung_tuyen})
    Me.grvDanhSach.FixedLineWidth = 1
    Me.grvDanhSach.GridControl = Me.grcDanhSach
    Me.grvDanhSach.IndicatorWidth = 50
    Me.grvDanhSach.Name = "grvDanhSach"
    Me.grvDanhSach.OptionsSelection.MultiSelect = True
    Me.grvDanhSach.OptionsView.ColumnAutoWidth = False
    Me.grvDanhSach.OptionsView.ShowAutoFilterRow = True
    Me.grvDanhSach.OptionsView.ShowGroupPanel = False
    Me.grvDanhSach.OptionsView.ShowViewCaption = True
    '
    'GridColumn4
    '
    Me.GridColumn4.Caption = "SĐT"
    Me.GridColumn4.FieldName = "Dienthoai_canhan"
    Me.GridColumn4.Name = "GridColumn4"
    Me.GridColumn4.OptionsColumn.ReadOnly = True
    Me.GridColumn4.Width = 43
    '
    'ColumnID
    '
    Me.ColumnID.Caption = "GridColumn1"
    Me.ColumnID.FieldName = "ID_sv"
    Me.ColumnID.Name = "ColumnID"
    '
    'colChon
    '
    Me.colChon.Caption = "Chọn"
    Me.colChon.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.colChon.FieldName = "Chon"
    Me.colChon.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
    Me.colChon.Name = "colChon"
    Me.colChon.Visible = True
    Me.colChon.VisibleIndex = 0
    '
    'colNgay_sinh
    '
    Me.colNgay_sinh.Caption = "Ngày sinh"
    Me.colNgay_sinh.DisplayFormat.FormatString = "dd/MM/yyyy"
    Me.colNgay_sinh.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
    Me.colNgay_sinh.FieldName = "Ngay_sinh"
    Me.colNgay_sinh.Name = "colNgay_sinh"
    Me.colNgay_sinh.OptionsColumn.ReadOnly = True
    Me.colNgay_sinh.Visible = True
    Me.colNgay_sinh.VisibleIndex = 4
    Me.colNgay_sinh.Width = 90
    '
    'colGioi_tinh
    '
    Me.colGioi_tinh.Caption = "Giới tính"
    Me.colGioi_tinh.FieldName = "Gioi_tinh"
    Me.colGioi_tinh.Name = "colGioi_tinh"
    Me.colGioi_tinh.OptionsColumn.AllowEdit = False
    Me.colGioi_tinh.Visible = True
    Me.colGioi_tinh.VisibleIndex = 5
    Me.colGioi_tinh.Width = 60
    '
    'colNoi_sinh
    '
    Me.colNoi_sinh.Caption = "Địa chỉ"
    Me.colNoi_sinh.FieldName = "Dia_chi_tt"
    Me.colNoi_sinh.Name = "colNoi_sinh"
    Me.colNoi_sinh.OptionsColumn.ReadOnly = True
    Me.colNoi_sinh.Visible = True
    Me.colNoi_sinh.VisibleIndex = 8
    Me.colNoi_sinh.Width = 71
    '
    'GridColumn7
    '
    Me.GridColumn7.Caption = "CMND"
    Me.GridColumn7.FieldName = "CMND"
    Me.GridColumn7.Name = "GridColumn7"
    Me.GridColumn7.OptionsColumn.AllowEdit = False
    Me.GridColumn7.OptionsColumn.ReadOnly = True
    Me.GridColumn7.Visible = True
    Me.GridColumn7.VisibleIndex = 6
    '
    'GridColumn2
    '
    Me.GridColumn2.Caption = "Dân tộc"
    Me.GridColumn2.FieldName = "Dan_toc"
    Me.GridColumn2.Name = "GridColumn2"
    Me.GridColumn2.OptionsColumn.ReadOnly = True
    Me.GridColumn2.Visible = True
    Me.GridColumn2.VisibleIndex = 7
    Me.GridColumn2.Width = 90
    '
    'GridColumn3
    '
    Me.GridColumn3.Caption = "Khu vực"
    Me.GridColumn3.FieldName = "Ten_kv"
    Me.GridColumn3.Name = "GridColumn3"
    Me.GridColumn3.OptionsColumn.ReadOnly = True
    Me.GridColumn3.Visible = True
    Me.GridColumn3.VisibleIndex = 9
    Me.GridColumn3.Width = 72
    '
    'colDoi_tuong
    '
    Me.colDoi_tuong.Caption = "Đối tượng"
    Me.colDoi_tuong.FieldName = "Ten_dt"
    Me.colDoi_tuong.Name = "colDoi_tuong"
    Me.colDoi_tuong.OptionsColumn.ReadOnly = True
    Me.colDoi_tuong.Visible = True
    Me.colDoi_tuong.VisibleIndex = 10
    Me.colDoi_tuong.Width = 72
    '
    'GridColumn1
    '
    Me.GridColumn1.Caption = "NV1"
    Me.GridColumn1.FieldName = "Chuyen_nganh"
    Me.GridColumn1.Name = "GridColumn1"
    Me.GridColumn1.OptionsColumn.ReadOnly = True
    Me.GridColumn1.Visible = True
    Me.GridColumn1.VisibleIndex = 11
    Me.GridColumn1.Width = 72
    '
    'cloNV2
    '
    Me.cloNV2.Caption = "NV2"
    Me.cloNV2.FieldName = "Ten_nganh2"
    Me.cloNV2.Name = "cloNV2"
    Me.cloNV2.OptionsColumn.ReadOnly = True
    Me.cloNV2.Width = 41
    '
    'colDiem1
    '
    Me.colDiem1.Caption = "Điểm HL"
    Me.colDiem1.CustomizationCaption = "0:n1"
    Me.colDiem1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.colDiem1.FieldName = "Diem1"
    Me.colDiem1.Name = "colDiem1"
    Me.colDiem1.OptionsColumn.ReadOnly = True
    Me.colDiem1.Visible = True
    Me.colDiem1.VisibleIndex = 12
    Me.colDiem1.Width = 70
    '
    'colDiem2
    '
    Me.colDiem2.Caption = "Điểm môn xét"
    Me.colDiem2.CustomizationCaption = "0:n1"
    Me.colDiem2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.colDiem2.FieldName = "Diem2"
    Me.colDiem2.Name = "colDiem2"
    Me.colDiem2.Visible = True
    Me.colDiem2.VisibleIndex = 14
    Me.colDiem2.Width = 100
    '
    'colDiem3
    '
    Me.colDiem3.Caption = "Điểm ƯT"
    Me.colDiem3.CustomizationCaption = "0:n1"
    Me.colDiem3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.colDiem3.FieldName = "Diem_ut"
    Me.colDiem3.Name = "colDiem3"
    Me.colDiem3.Visible = True
    Me.colDiem3.VisibleIndex = 13
    Me.colDiem3.Width = 70
    '
    'colTen_truong_THPT
    '
    Me.colTen_truong_THPT.Caption = "Tên trường TNPT"
    Me.colTen_truong_THPT.FieldName = "Ten_truong_THPT"
    Me.colTen_truong_THPT.Name = "colTen_truong_THPT"
    Me.colTen_truong_THPT.OptionsColumn.ReadOnly = True
    Me.colTen_truong_THPT.Width = 41
    '
    'colTong_diem
    '
    Me.colTong_diem.Caption = "Tổng điểm"
    Me.colTong_diem.FieldName = "Tong_diem"
    Me.colTong_diem.Name = "colTong_diem"
    Me.colTong_diem.OptionsColumn.ReadOnly = True
    Me.colTong_diem.Visible = True
    Me.colTong_diem.VisibleIndex = 15
    Me.colTong_diem.Width = 80
    '
    'GridColumn5
    '
    Me.GridColumn5.Caption = "Họ tên cha"
    Me.GridColumn5.FieldName = "Ho_ten_cha"
    Me.GridColumn5.Name = "GridColumn5"
    Me.GridColumn5.Width = 56
    '
    'GridColumn8
    '
    Me.GridColumn8.Caption = "Họ tên mẹ"
    Me.GridColumn8.FieldName = "Ho_ten_me"
    Me.GridColumn8.Name = "GridColumn8"
    Me.GridColumn8.OptionsColumn.AllowEdit = False
    Me.GridColumn8.OptionsColumn.ReadOnly = True
    Me.GridColumn8.Width = 56
    '
    'GridColumn6
    '
    Me.GridColumn6.Caption = "ĐT PH"
    Me.GridColumn6.FieldName = "Dienthoai_canhan_cha"
    Me.GridColumn6.Name = "GridColumn6"
    Me.GridColumn6.OptionsColumn.ReadOnly = True
    Me.GridColumn6.Width = 43
    '
    'colGhi_chu
    '
    Me.colGhi_chu.Caption = "Ghi chú"
    Me.colGhi_chu.FieldName = "Ghi_chu"
    Me.colGhi_chu.Name = "colGhi_chu"
    Me.colGhi_chu.OptionsColumn.ReadOnly = True
    Me.colGhi_chu.Visible = True
    Me.colGhi_chu.VisibleIndex = 17
    Me.colGhi_chu.Width = 79
    '
    'GridColumn9
    '
    Me.GridColumn9.Caption = "Đăng kí học tối"
    Me.GridColumn9.FieldName = "Dang_ki_hoc_toi"
    Me.GridColumn9.Name = "GridColumn9"
    Me.GridColumn9.Width = 109
    '
    'GridColumn10
    '
    Me.GridColumn10.Caption = "Người giới thiệu"
    Me.GridColumn10.FieldName = "Nguoi_gioi_thieu"
    Me.GridColumn10.Name = "GridColumn10"
    Me.GridColumn10.Visible = True
    Me.GridColumn10.VisibleIndex = 16
    '
    'cloMa_sv
    '
    Me.cloMa_sv.Caption = "Mã hồ sơ"
    Me.cloMa_sv.FieldName = "Ma_ho_so"
    Me.cloMa_sv.Name = "cloMa_sv"
    Me.cloMa_sv.Visible = True
    Me.cloMa_sv.VisibleIndex = 3
    '
    'colHo_ten
    '
    Me.colHo_ten.Caption = "Họ tên"
    Me.colHo_ten.FieldName = "Ho_ten"
    Me.colHo_ten.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
    Me.colHo_ten.Name = "colHo_ten"
    Me.colHo_ten.Visible = True
    Me.colHo_ten.VisibleIndex = 1
    '
    'colTrung_tuyen
    '
    Me.colTrung_tuyen.Caption = "Trúng tuyển"
    Me.colTrung_tuyen.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.colTrung_tuyen.FieldName = "Trung_tuyen"
    Me.colTrung_tuyen.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
    Me.colTrung_tuyen.Name = "colTrung_tuyen"
    Me.colTrung_tuyen.Visible = True
    Me.colTrung_tuyen.VisibleIndex = 2
    Me.colTrung_tuyen.Width = 80
    '
    'lookUpGioiTinh
    '
    Me.lookUpGioiTinh.AutoHeight = False
    Me.lookUpGioiTinh.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.lookUpGioiTinh.DisplayMember = "Gioi_tinh"
    Me.lookUpGioiTinh.Name = "lookUpGioiTinh"
    Me.lookUpGioiTinh.ValueMember = "ID_gioi_tinh"
    '
    'Label1
    '
    Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Label1.BackColor = System.Drawing.Color.Transparent
    Me.Label1.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label1.ForeColor = System.Drawing.Color.Black
    Me.Label1.Location = New System.Drawing.Point(138, -2)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(1116, 29)
    Me.Label1.TabIndex = 285
    Me.Label1.Text = "DANH SÁCH HỒ SƠ ĐĂNG KÝ TUYỂN SINH"
    Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'ImageList
    '
    Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
    Me.ImageList.TransparentColor = System.Drawing.Color.Transparent
    '
    'ErrorProvider1
    '
    Me.ErrorProvider1.ContainerControl = Me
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
    'cmdDelete
    '
    Me.cmdDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.cmdDelete.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cmdDelete.Appearance.Options.UseFont = True
    Me.cmdDelete.ImageIndex = 4
    Me.cmdDelete.ImageList = Me.ImgMain
    Me.cmdDelete.Location = New System.Drawing.Point(787, 526)
    Me.cmdDelete.Name = "cmdDelete"
    Me.cmdDelete.Size = New System.Drawing.Size(97, 28)
    Me.cmdDelete.TabIndex = 295
    Me.cmdDelete.Text = "Xóa"
    '
    'cmdIn
    '
    Me.cmdIn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.cmdIn.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cmdIn.Appearance.Options.UseFont = True
    Me.cmdIn.ImageIndex = 16
    Me.cmdIn.ImageList = Me.ImgMain
    Me.cmdIn.Location = New System.Drawing.Point(1025, 526)
    Me.cmdIn.Name = "cmdIn"
    Me.cmdIn.Size = New System.Drawing.Size(97, 28)
    Me.cmdIn.TabIndex = 296
    Me.cmdIn.Text = "In báo cáo"
    '
    'cmdBoSung_HoSo
    '
    Me.cmdBoSung_HoSo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.cmdBoSung_HoSo.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cmdBoSung_HoSo.Appearance.Options.UseFont = True
    Me.cmdBoSung_HoSo.ImageIndex = 3
    Me.cmdBoSung_HoSo.ImageList = Me.ImgMain
    Me.cmdBoSung_HoSo.Location = New System.Drawing.Point(581, 526)
    Me.cmdBoSung_HoSo.Name = "cmdBoSung_HoSo"
    Me.cmdBoSung_HoSo.Size = New System.Drawing.Size(97, 28)
    Me.cmdBoSung_HoSo.TabIndex = 293
    Me.cmdBoSung_HoSo.Text = "Thêm hồ sơ"
    '
    'cmdExit
    '
    Me.cmdExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.cmdExit.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cmdExit.Appearance.Options.UseFont = True
    Me.cmdExit.ImageIndex = 7
    Me.cmdExit.ImageList = Me.ImgMain
    Me.cmdExit.Location = New System.Drawing.Point(1233, 526)
    Me.cmdExit.Name = "cmdExit"
    Me.cmdExit.Size = New System.Drawing.Size(97, 28)
    Me.cmdExit.TabIndex = 292
    Me.cmdExit.Text = "Thoát"
    '
    'cmdLietKe
    '
    Me.cmdLietKe.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.cmdLietKe.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cmdLietKe.Appearance.Options.UseFont = True
    Me.cmdLietKe.ImageIndex = 10
    Me.cmdLietKe.ImageList = Me.ImgMain
    Me.cmdLietKe.Location = New System.Drawing.Point(478, 526)
    Me.cmdLietKe.Name = "cmdLietKe"
    Me.cmdLietKe.Size = New System.Drawing.Size(97, 28)
    Me.cmdLietKe.TabIndex = 294
    Me.cmdLietKe.Text = "Làm mới"
    '
    'txtNguoi_tiep_nhan
    '
    Me.txtNguoi_tiep_nhan.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
    Me.txtNguoi_tiep_nhan.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
    Me.txtNguoi_tiep_nhan.BackColor = System.Drawing.SystemColors.ControlLightLight
    Me.txtNguoi_tiep_nhan.Font = New System.Drawing.Font("Arial", 10.0!)
    Me.txtNguoi_tiep_nhan.ForeColor = System.Drawing.Color.Navy
    Me.txtNguoi_tiep_nhan.Location = New System.Drawing.Point(120, 30)
    Me.txtNguoi_tiep_nhan.MaxLength = 20
    Me.txtNguoi_tiep_nhan.Name = "txtNguoi_tiep_nhan"
    Me.txtNguoi_tiep_nhan.Size = New System.Drawing.Size(185, 23)
    Me.txtNguoi_tiep_nhan.TabIndex = 298
    '
    'Label25
    '
    Me.Label25.BackColor = System.Drawing.Color.Transparent
    Me.Label25.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label25.ForeColor = System.Drawing.Color.Black
    Me.Label25.Location = New System.Drawing.Point(12, 33)
    Me.Label25.Name = "Label25"
    Me.Label25.Size = New System.Drawing.Size(126, 16)
    Me.Label25.TabIndex = 299
    Me.Label25.Text = "Người giới thiệu:"
    Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'cmdSua_HoSo
    '
    Me.cmdSua_HoSo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.cmdSua_HoSo.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cmdSua_HoSo.Appearance.Options.UseFont = True
    Me.cmdSua_HoSo.ImageIndex = 1
    Me.cmdSua_HoSo.ImageList = Me.ImgMain
    Me.cmdSua_HoSo.Location = New System.Drawing.Point(684, 526)
    Me.cmdSua_HoSo.Name = "cmdSua_HoSo"
    Me.cmdSua_HoSo.Size = New System.Drawing.Size(97, 28)
    Me.cmdSua_HoSo.TabIndex = 300
    Me.cmdSua_HoSo.Text = "Sửa hồ sơ"
    '
    'Label3
    '
    Me.Label3.BackColor = System.Drawing.Color.Transparent
    Me.Label3.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label3.ForeColor = System.Drawing.Color.Black
    Me.Label3.Location = New System.Drawing.Point(342, 32)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(112, 23)
    Me.Label3.TabIndex = 302
    Me.Label3.Text = "Năm tuyển sinh"
    Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'cmdNguon_du_lieu
    '
    Me.cmdNguon_du_lieu.BackColor = System.Drawing.SystemColors.ControlLightLight
    Me.cmdNguon_du_lieu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cmdNguon_du_lieu.Font = New System.Drawing.Font("Arial", 10.0!)
    Me.cmdNguon_du_lieu.ForeColor = System.Drawing.Color.Navy
    Me.cmdNguon_du_lieu.ImeMode = System.Windows.Forms.ImeMode.[On]
    Me.cmdNguon_du_lieu.Items.AddRange(New Object() {"Dữ liệu cũ", "Tiếp nhận qua Cổng thông tin sinh viên", "Tiếp nhận trực tiếp", "Khác ..."})
    Me.cmdNguon_du_lieu.Location = New System.Drawing.Point(120, 55)
    Me.cmdNguon_du_lieu.MaxDropDownItems = 5
    Me.cmdNguon_du_lieu.MaxLength = 30
    Me.cmdNguon_du_lieu.Name = "cmdNguon_du_lieu"
    Me.cmdNguon_du_lieu.Size = New System.Drawing.Size(185, 24)
    Me.cmdNguon_du_lieu.TabIndex = 303
    '
    'Label2
    '
    Me.Label2.BackColor = System.Drawing.Color.Transparent
    Me.Label2.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label2.ForeColor = System.Drawing.Color.Black
    Me.Label2.Location = New System.Drawing.Point(-6, 55)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(120, 23)
    Me.Label2.TabIndex = 304
    Me.Label2.Text = "Nguồn dữ liệu"
    Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'btImportExcel
    '
    Me.btImportExcel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btImportExcel.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btImportExcel.Appearance.Options.UseFont = True
    Me.btImportExcel.ImageIndex = 0
    Me.btImportExcel.ImageList = Me.ImgMain
    Me.btImportExcel.Location = New System.Drawing.Point(315, 526)
    Me.btImportExcel.Name = "btImportExcel"
    Me.btImportExcel.Size = New System.Drawing.Size(154, 28)
    Me.btImportExcel.TabIndex = 307
    Me.btImportExcel.Text = "Thêm hồ sơ từ Excel"
    Me.btImportExcel.Visible = False
    '
    'Label5
    '
    Me.Label5.BackColor = System.Drawing.Color.Transparent
    Me.Label5.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label5.ForeColor = System.Drawing.Color.Black
    Me.Label5.Location = New System.Drawing.Point(334, 58)
    Me.Label5.Name = "Label5"
    Me.Label5.Size = New System.Drawing.Size(120, 23)
    Me.Label5.TabIndex = 302
    Me.Label5.Text = "Trình độ đào tạo"
    Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'cmbID_he
    '
    Me.cmbID_he.BackColor = System.Drawing.SystemColors.ControlLightLight
    Me.cmbID_he.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cmbID_he.Font = New System.Drawing.Font("Arial", 10.0!)
    Me.cmbID_he.ForeColor = System.Drawing.Color.Navy
    Me.cmbID_he.ImeMode = System.Windows.Forms.ImeMode.NoControl
    Me.cmbID_he.Items.AddRange(New Object() {"Tiếng Anh", "Tiếng Pháp", "Tiếng Nga", "Tiếng Trung", "Tiếng Nhật"})
    Me.cmbID_he.Location = New System.Drawing.Point(460, 56)
    Me.cmbID_he.MaxDropDownItems = 5
    Me.cmbID_he.MaxLength = 30
    Me.cmbID_he.Name = "cmbID_he"
    Me.cmbID_he.Size = New System.Drawing.Size(216, 24)
    Me.cmbID_he.TabIndex = 301
    '
    'cboNam_nhap_hoc
    '
    Me.cboNam_nhap_hoc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cboNam_nhap_hoc.FormattingEnabled = True
    Me.cboNam_nhap_hoc.Location = New System.Drawing.Point(460, 28)
    Me.cboNam_nhap_hoc.Name = "cboNam_nhap_hoc"
    Me.cboNam_nhap_hoc.Size = New System.Drawing.Size(215, 27)
    Me.cboNam_nhap_hoc.TabIndex = 308
    '
    'lbSoHoSo
    '
    Me.lbSoHoSo.AutoSize = True
    Me.lbSoHoSo.BackColor = System.Drawing.Color.Transparent
    Me.lbSoHoSo.ForeColor = System.Drawing.Color.Red
    Me.lbSoHoSo.Location = New System.Drawing.Point(1235, 59)
    Me.lbSoHoSo.Name = "lbSoHoSo"
    Me.lbSoHoSo.Size = New System.Drawing.Size(17, 19)
    Me.lbSoHoSo.TabIndex = 310
    Me.lbSoHoSo.Text = "6"
    '
    'Label4
    '
    Me.Label4.AutoSize = True
    Me.Label4.BackColor = System.Drawing.Color.Transparent
    Me.Label4.Location = New System.Drawing.Point(1161, 59)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(65, 19)
    Me.Label4.TabIndex = 309
    Me.Label4.Text = "Tổng số: "
    '
    'btnXuat_excel
    '
    Me.btnXuat_excel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnXuat_excel.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnXuat_excel.Appearance.Options.UseFont = True
    Me.btnXuat_excel.ImageIndex = 6
    Me.btnXuat_excel.ImageList = Me.ImgMain
    Me.btnXuat_excel.Location = New System.Drawing.Point(1129, 526)
    Me.btnXuat_excel.Name = "btnXuat_excel"
    Me.btnXuat_excel.Size = New System.Drawing.Size(97, 28)
    Me.btnXuat_excel.TabIndex = 311
    Me.btnXuat_excel.Text = "Xuất Excel"
    '
    'dtTuNgay
    '
    Me.dtTuNgay.Checked = False
    Me.dtTuNgay.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
    Me.dtTuNgay.Location = New System.Drawing.Point(779, 27)
    Me.dtTuNgay.Name = "dtTuNgay"
    Me.dtTuNgay.ShowCheckBox = True
    Me.dtTuNgay.Size = New System.Drawing.Size(130, 26)
    Me.dtTuNgay.TabIndex = 312
    '
    'Label6
    '
    Me.Label6.BackColor = System.Drawing.Color.Transparent
    Me.Label6.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label6.ForeColor = System.Drawing.Color.Black
    Me.Label6.Location = New System.Drawing.Point(686, 30)
    Me.Label6.Name = "Label6"
    Me.Label6.Size = New System.Drawing.Size(87, 23)
    Me.Label6.TabIndex = 302
    Me.Label6.Text = "Từ ngày:"
    Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'Label7
    '
    Me.Label7.BackColor = System.Drawing.Color.Transparent
    Me.Label7.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label7.ForeColor = System.Drawing.Color.Black
    Me.Label7.Location = New System.Drawing.Point(915, 30)
    Me.Label7.Name = "Label7"
    Me.Label7.Size = New System.Drawing.Size(77, 23)
    Me.Label7.TabIndex = 302
    Me.Label7.Text = "Đến ngày:"
    Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'dtDenNgay
    '
    Me.dtDenNgay.Checked = False
    Me.dtDenNgay.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
    Me.dtDenNgay.Location = New System.Drawing.Point(998, 27)
    Me.dtDenNgay.Name = "dtDenNgay"
    Me.dtDenNgay.ShowCheckBox = True
    Me.dtDenNgay.Size = New System.Drawing.Size(126, 26)
    Me.dtDenNgay.TabIndex = 312
    '
    'Label8
    '
    Me.Label8.BackColor = System.Drawing.Color.Transparent
    Me.Label8.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8.ForeColor = System.Drawing.Color.Black
    Me.Label8.Location = New System.Drawing.Point(682, 57)
    Me.Label8.Name = "Label8"
    Me.Label8.Size = New System.Drawing.Size(81, 23)
    Me.Label8.TabIndex = 302
    Me.Label8.Text = "Nghề: "
    Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'cmbChuyenNganh
    '
    Me.cmbChuyenNganh.BackColor = System.Drawing.SystemColors.ControlLightLight
    Me.cmbChuyenNganh.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cmbChuyenNganh.Font = New System.Drawing.Font("Arial", 10.0!)
    Me.cmbChuyenNganh.ForeColor = System.Drawing.Color.Navy
    Me.cmbChuyenNganh.ImeMode = System.Windows.Forms.ImeMode.NoControl
    Me.cmbChuyenNganh.Items.AddRange(New Object() {"Tiếng Anh", "Tiếng Pháp", "Tiếng Nga", "Tiếng Trung", "Tiếng Nhật"})
    Me.cmbChuyenNganh.Location = New System.Drawing.Point(779, 55)
    Me.cmbChuyenNganh.MaxDropDownItems = 5
    Me.cmbChuyenNganh.MaxLength = 30
    Me.cmbChuyenNganh.Name = "cmbChuyenNganh"
    Me.cmbChuyenNganh.Size = New System.Drawing.Size(345, 24)
    Me.cmbChuyenNganh.TabIndex = 301
    '
    'SimpleButton1
    '
    Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SimpleButton1.Appearance.Options.UseFont = True
    Me.SimpleButton1.Image = My.Resources.Resources.Print
    Me.SimpleButton1.ImageIndex = 16
    Me.SimpleButton1.Location = New System.Drawing.Point(890, 526)
    Me.SimpleButton1.Name = "SimpleButton1"
    Me.SimpleButton1.Size = New System.Drawing.Size(129, 28)
    Me.SimpleButton1.TabIndex = 296
    Me.SimpleButton1.Text = "In đơn  GDTX"
    '
    'frmDangKyTuyenSinh_List
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 19.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(241, Byte), Integer))
    Me.ClientSize = New System.Drawing.Size(1337, 562)
    Me.Controls.Add(Me.dtDenNgay)
    Me.Controls.Add(Me.dtTuNgay)
    Me.Controls.Add(Me.btnXuat_excel)
    Me.Controls.Add(Me.lbSoHoSo)
    Me.Controls.Add(Me.Label4)
    Me.Controls.Add(Me.cboNam_nhap_hoc)
    Me.Controls.Add(Me.btImportExcel)
    Me.Controls.Add(Me.cmdNguon_du_lieu)
    Me.Controls.Add(Me.Label2)
    Me.Controls.Add(Me.cmbChuyenNganh)
    Me.Controls.Add(Me.Label8)
    Me.Controls.Add(Me.cmbID_he)
    Me.Controls.Add(Me.Label5)
    Me.Controls.Add(Me.Label7)
    Me.Controls.Add(Me.Label6)
    Me.Controls.Add(Me.Label3)
    Me.Controls.Add(Me.cmdSua_HoSo)
    Me.Controls.Add(Me.txtNguoi_tiep_nhan)
    Me.Controls.Add(Me.Label25)
    Me.Controls.Add(Me.cmdDelete)
    Me.Controls.Add(Me.cmdBoSung_HoSo)
    Me.Controls.Add(Me.cmdExit)
    Me.Controls.Add(Me.cmdLietKe)
    Me.Controls.Add(Me.Label1)
    Me.Controls.Add(Me.grcDanhSach)
    Me.Controls.Add(Me.SimpleButton1)
    Me.Controls.Add(Me.cmdIn)
    Me.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Margin = New System.Windows.Forms.Padding(4)
    Me.Name = "frmDangKyTuyenSinh_List"
    Me.Text = "DANH SACH HO SO DANG KY TUYEN SINH"
    CType(Me.grcDanhSach, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.grvDanhSach, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lookUpGioiTinh, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ImgMain, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents grcDanhSach As DevExpress.XtraGrid.GridControl
  Friend WithEvents grvDanhSach As DevExpress.XtraGrid.Views.Grid.GridView
  Friend WithEvents colNgay_sinh As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colNoi_sinh As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents ImageList As System.Windows.Forms.ImageList
  Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
  Friend WithEvents ImgMain As DevExpress.Utils.ImageCollection
  Friend WithEvents cmdDelete As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents cmdIn As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents cmdBoSung_HoSo As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents cmdExit As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents cmdLietKe As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents txtNguoi_tiep_nhan As System.Windows.Forms.TextBox
  Friend WithEvents Label25 As System.Windows.Forms.Label
  Friend WithEvents cmdSua_HoSo As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents Label3 As System.Windows.Forms.Label
  Friend WithEvents cmdNguon_du_lieu As System.Windows.Forms.ComboBox
  Friend WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents ColumnID As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents lookUpGioiTinh As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
  Friend WithEvents btImportExcel As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents colDoi_tuong As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colTong_diem As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents cmbID_he As System.Windows.Forms.ComboBox
  Friend WithEvents Label5 As System.Windows.Forms.Label
  Friend WithEvents cboNam_nhap_hoc As System.Windows.Forms.ComboBox
  Friend WithEvents lbSoHoSo As System.Windows.Forms.Label
  Friend WithEvents Label4 As System.Windows.Forms.Label
  Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colGhi_chu As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents cloNV2 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colTen_truong_THPT As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colDiem1 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents btnXuat_excel As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents colGioi_tinh As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colDiem2 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colDiem3 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents dtDenNgay As System.Windows.Forms.DateTimePicker
  Friend WithEvents dtTuNgay As System.Windows.Forms.DateTimePicker
  Friend WithEvents Label7 As System.Windows.Forms.Label
  Friend WithEvents Label6 As System.Windows.Forms.Label
  Friend WithEvents cmbChuyenNganh As System.Windows.Forms.ComboBox
  Friend WithEvents Label8 As System.Windows.Forms.Label
  Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colChon As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents cloMa_sv As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colHo_ten As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents colTrung_tuyen As DevExpress.XtraGrid.Columns.GridColumn
End Class
