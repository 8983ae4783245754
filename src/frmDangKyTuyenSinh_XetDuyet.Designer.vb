<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDangKyTuyenSinh_XetDuyet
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDangKyTuyenSinh_XetDuyet))
        Me.grcDanhSach = New DevExpress.XtraGrid.GridControl()
        Me.grvDanhSach = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colChon = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colMa_ho_so = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHo_ten = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNgay_sinh = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colChuyen_nganh = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDia_chi = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDoi_tuong = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTong_diem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGhi_chu = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNV2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDan_toc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNgay_dang_ky = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDang_ki_hoc_toi = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDiem1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDiem2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDiem3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colChon1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNgay_dang_ky_ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ckChon1 = New System.Windows.Forms.CheckBox()
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ImgMain = New DevExpress.Utils.ImageCollection(Me.components)
        Me.cmdDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdIn = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdSave = New DevExpress.XtraEditors.SimpleButton()
        Me.cmbNam = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtTongDiem = New System.Windows.Forms.TextBox()
        Me.btLoc = New DevExpress.XtraEditors.SimpleButton()
        Me.btLoc_giai_doan = New DevExpress.XtraEditors.SimpleButton()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lbTong_SV1 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.cboID_he = New System.Windows.Forms.ComboBox()
        Me.cmbID_he = New System.Windows.Forms.Label()
        Me.cmbNganh = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ckNV2 = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lbTong_SV = New System.Windows.Forms.Label()
        Me.cmdPrintList = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.btnNV1 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNV2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.BarDockControl1 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl2 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl3 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl4 = New DevExpress.XtraBars.BarDockControl()
        Me.ckTrung_NV2 = New System.Windows.Forms.CheckBox()
        Me.dtmTu_ngay_ = New System.Windows.Forms.DateTimePicker()
        Me.dtmTu_ngay = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dtmDen_ngay_ = New System.Windows.Forms.DateTimePicker()
        Me.btnSua_ho_so = New DevExpress.XtraEditors.SimpleButton()
        Me.cmbNgheTS = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.grcDanhSach, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grvDanhSach, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImgMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grcDanhSach
        '
        Me.grcDanhSach.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grcDanhSach.Location = New System.Drawing.Point(5, 92)
        Me.grcDanhSach.MainView = Me.grvDanhSach
        Me.grcDanhSach.Name = "grcDanhSach"
        Me.grcDanhSach.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.grcDanhSach.Size = New System.Drawing.Size(1246, 220)
        Me.grcDanhSach.TabIndex = 13
        Me.grcDanhSach.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvDanhSach})
        '
        'grvDanhSach
        '
        Me.grvDanhSach.Appearance.HeaderPanel.Font = New System.Drawing.Font("Times New Roman", 11.25!)
        Me.grvDanhSach.Appearance.HeaderPanel.Options.UseFont = True
        Me.grvDanhSach.Appearance.Row.Font = New System.Drawing.Font("Times New Roman", 11.25!)
        Me.grvDanhSach.Appearance.Row.Options.UseFont = True
        Me.grvDanhSach.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colChon, Me.colMa_ho_so, Me.colHo_ten, Me.colNgay_sinh, Me.colChuyen_nganh, Me.colDia_chi, Me.colDoi_tuong, Me.colKV, Me.colTong_diem, Me.colGhi_chu, Me.colNV2, Me.colDan_toc, Me.colNgay_dang_ky, Me.colDang_ki_hoc_toi, Me.colDiem1, Me.colDiem2, Me.colDiem3})
        Me.grvDanhSach.GridControl = Me.grcDanhSach
        Me.grvDanhSach.IndicatorWidth = 50
        Me.grvDanhSach.Name = "grvDanhSach"
        Me.grvDanhSach.OptionsSelection.MultiSelect = True
        Me.grvDanhSach.OptionsView.ShowAutoFilterRow = True
        Me.grvDanhSach.OptionsView.ShowGroupPanel = False
        '
        'colChon
        '
        Me.colChon.Caption = "Chọn"
        Me.colChon.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.colChon.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colChon.FieldName = "Chon"
        Me.colChon.Name = "colChon"
        Me.colChon.Visible = True
        Me.colChon.VisibleIndex = 0
        Me.colChon.Width = 34
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Caption = ""
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'colMa_ho_so
        '
        Me.colMa_ho_so.Caption = "Mã hồ sơ"
        Me.colMa_ho_so.FieldName = "Ma_ho_so"
        Me.colMa_ho_so.Name = "colMa_ho_so"
        Me.colMa_ho_so.Visible = True
        Me.colMa_ho_so.VisibleIndex = 1
        Me.colMa_ho_so.Width = 39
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
        Me.colHo_ten.Width = 46
        '
        'colNgay_sinh
        '
        Me.colNgay_sinh.Caption = "Ngày sinh"
        Me.colNgay_sinh.DisplayFormat.FormatString = "dd/MM/yyyy"
        Me.colNgay_sinh.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colNgay_sinh.FieldName = "Ngay_sinh"
        Me.colNgay_sinh.Name = "colNgay_sinh"
        Me.colNgay_sinh.OptionsColumn.AllowEdit = False
        Me.colNgay_sinh.Visible = True
        Me.colNgay_sinh.VisibleIndex = 3
        Me.colNgay_sinh.Width = 41
        '
        'colChuyen_nganh
        '
        Me.colChuyen_nganh.Caption = "NV1"
        Me.colChuyen_nganh.FieldName = "Chuyen_nganh"
        Me.colChuyen_nganh.Name = "colChuyen_nganh"
        Me.colChuyen_nganh.Visible = True
        Me.colChuyen_nganh.VisibleIndex = 12
        Me.colChuyen_nganh.Width = 46
        '
        'colDia_chi
        '
        Me.colDia_chi.Caption = "Địa chỉ"
        Me.colDia_chi.FieldName = "Dia_chi_tt"
        Me.colDia_chi.Name = "colDia_chi"
        Me.colDia_chi.Visible = True
        Me.colDia_chi.VisibleIndex = 4
        Me.colDia_chi.Width = 44
        '
        'colDoi_tuong
        '
        Me.colDoi_tuong.Caption = "Đối tượng"
        Me.colDoi_tuong.FieldName = "Ten_dt"
        Me.colDoi_tuong.Name = "colDoi_tuong"
        Me.colDoi_tuong.Visible = True
        Me.colDoi_tuong.VisibleIndex = 6
        Me.colDoi_tuong.Width = 44
        '
        'colKV
        '
        Me.colKV.Caption = "Khu vực"
        Me.colKV.FieldName = "Ten_kv"
        Me.colKV.Name = "colKV"
        Me.colKV.OptionsColumn.ReadOnly = True
        Me.colKV.Visible = True
        Me.colKV.VisibleIndex = 7
        Me.colKV.Width = 53
        '
        'colTong_diem
        '
        Me.colTong_diem.Caption = "Tổng điểm"
        Me.colTong_diem.FieldName = "Tong_diem"
        Me.colTong_diem.Name = "colTong_diem"
        Me.colTong_diem.Visible = True
        Me.colTong_diem.VisibleIndex = 11
        Me.colTong_diem.Width = 44
        '
        'colGhi_chu
        '
        Me.colGhi_chu.Caption = "Ghi chú"
        Me.colGhi_chu.FieldName = "Ghi_chu"
        Me.colGhi_chu.Name = "colGhi_chu"
        Me.colGhi_chu.Visible = True
        Me.colGhi_chu.VisibleIndex = 14
        Me.colGhi_chu.Width = 59
        '
        'colNV2
        '
        Me.colNV2.Caption = "NV2"
        Me.colNV2.FieldName = "Ten_nganh2"
        Me.colNV2.Name = "colNV2"
        Me.colNV2.OptionsColumn.ReadOnly = True
        Me.colNV2.Width = 136
        '
        'colDan_toc
        '
        Me.colDan_toc.Caption = "Dân tộc"
        Me.colDan_toc.FieldName = "Dan_toc"
        Me.colDan_toc.Name = "colDan_toc"
        Me.colDan_toc.OptionsColumn.AllowEdit = False
        Me.colDan_toc.Visible = True
        Me.colDan_toc.VisibleIndex = 5
        Me.colDan_toc.Width = 36
        '
        'colNgay_dang_ky
        '
        Me.colNgay_dang_ky.Caption = "Ngày đăng ký"
        Me.colNgay_dang_ky.FieldName = "Ngay_dang_ky"
        Me.colNgay_dang_ky.Name = "colNgay_dang_ky"
        Me.colNgay_dang_ky.Visible = True
        Me.colNgay_dang_ky.VisibleIndex = 13
        Me.colNgay_dang_ky.Width = 44
        '
        'colDang_ki_hoc_toi
        '
        Me.colDang_ki_hoc_toi.Caption = "Đăng kí học tối"
        Me.colDang_ki_hoc_toi.FieldName = "Dang_ki_hoc_toi"
        Me.colDang_ki_hoc_toi.Name = "colDang_ki_hoc_toi"
        Me.colDang_ki_hoc_toi.Width = 66
        '
        'colDiem1
        '
        Me.colDiem1.Caption = "Điểm HL"
        Me.colDiem1.FieldName = "Diem_hl"
        Me.colDiem1.Name = "colDiem1"
        Me.colDiem1.Visible = True
        Me.colDiem1.VisibleIndex = 8
        Me.colDiem1.Width = 36
        '
        'colDiem2
        '
        Me.colDiem2.Caption = "Điểm môn xét"
        Me.colDiem2.FieldName = "Diem_mon_xet"
        Me.colDiem2.Name = "colDiem2"
        Me.colDiem2.Visible = True
        Me.colDiem2.VisibleIndex = 9
        Me.colDiem2.Width = 55
        '
        'colDiem3
        '
        Me.colDiem3.Caption = "Điểm ƯT"
        Me.colDiem3.FieldName = "Diem4"
        Me.colDiem3.Name = "colDiem3"
        Me.colDiem3.Visible = True
        Me.colDiem3.VisibleIndex = 10
        Me.colDiem3.Width = 41
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.Location = New System.Drawing.Point(5, 344)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1246, 228)
        Me.GridControl1.TabIndex = 20
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Times New Roman", 11.25!)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Times New Roman", 11.25!)
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colChon1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn5, Me.GridColumn15, Me.GridColumn21, Me.GridColumn13, Me.GridColumn1, Me.GridColumn12, Me.GridColumn6, Me.GridColumn4, Me.GridColumn7, Me.GridColumn8, Me.colNgay_dang_ky_, Me.GridColumn9})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.IndicatorWidth = 50
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.MultiSelect = True
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colChon1
        '
        Me.colChon1.Caption = "Chọn"
        Me.colChon1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colChon1.FieldName = "Chon1"
        Me.colChon1.Name = "colChon1"
        Me.colChon1.Visible = True
        Me.colChon1.VisibleIndex = 0
        Me.colChon1.Width = 35
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Mã hồ sơ"
        Me.GridColumn2.FieldName = "Ma_ho_so"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.ReadOnly = True
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 39
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Họ tên"
        Me.GridColumn3.FieldName = "Ho_ten"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.OptionsColumn.ReadOnly = True
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn3.Width = 84
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Ngày sinh"
        Me.GridColumn5.DisplayFormat.FormatString = "dd/MM/yyyy"
        Me.GridColumn5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn5.FieldName = "Ngay_sinh"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 3
        Me.GridColumn5.Width = 58
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Địa chỉ"
        Me.GridColumn15.FieldName = "Dia_chi_tt"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 4
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "NV1"
        Me.GridColumn21.FieldName = "Chuyen_nganh"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 7
        Me.GridColumn21.Width = 53
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "Ghi chú"
        Me.GridColumn13.FieldName = "Ghi_chu"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 9
        Me.GridColumn13.Width = 50
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Đối tượng"
        Me.GridColumn1.FieldName = "Ten_dt"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 6
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "Tổng điểm"
        Me.GridColumn12.FieldName = "Tong_diem"
        Me.GridColumn12.Name = "GridColumn12"
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Khu vực"
        Me.GridColumn6.FieldName = "Ma_kv"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.ReadOnly = True
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "NV2"
        Me.GridColumn4.FieldName = "Ten_nganh2"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.ReadOnly = True
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Dân tộc"
        Me.GridColumn7.FieldName = "Dan_toc"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.AllowEdit = False
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 5
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Đạt NV2"
        Me.GridColumn8.FieldName = "NV2"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.AllowEdit = False
        '
        'colNgay_dang_ky_
        '
        Me.colNgay_dang_ky_.Caption = "Ngày đăng ký"
        Me.colNgay_dang_ky_.FieldName = "Ngay_dang_ky"
        Me.colNgay_dang_ky_.Name = "colNgay_dang_ky_"
        Me.colNgay_dang_ky_.Visible = True
        Me.colNgay_dang_ky_.VisibleIndex = 8
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Đăng kí học tối"
        Me.GridColumn9.FieldName = "Dang_ki_hoc_toi"
        Me.GridColumn9.Name = "GridColumn9"
        '
        'ckChon1
        '
        Me.ckChon1.BackColor = System.Drawing.Color.Transparent
        Me.ckChon1.Location = New System.Drawing.Point(7, 318)
        Me.ckChon1.Name = "ckChon1"
        Me.ckChon1.Size = New System.Drawing.Size(103, 21)
        Me.ckChon1.TabIndex = 22
        Me.ckChon1.Text = "Chọn tất cả"
        Me.ckChon1.UseVisualStyleBackColor = False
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
        Me.cmdDelete.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDelete.Appearance.Options.UseFont = True
        Me.cmdDelete.ImageIndex = 4
        Me.cmdDelete.ImageList = Me.ImgMain
        Me.cmdDelete.Location = New System.Drawing.Point(333, 316)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(97, 25)
        Me.cmdDelete.TabIndex = 7
        Me.cmdDelete.Text = "Hủy duyệt"
        Me.cmdDelete.ToolTip = "Hủy bỏ duyệt những sinh viên không được chọn"
        '
        'cmdIn
        '
        Me.cmdIn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdIn.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdIn.Appearance.Options.UseFont = True
        Me.cmdIn.ImageIndex = 18
        Me.cmdIn.ImageList = Me.ImgMain
        Me.cmdIn.Location = New System.Drawing.Point(506, 576)
        Me.cmdIn.Name = "cmdIn"
        Me.cmdIn.Size = New System.Drawing.Size(163, 25)
        Me.cmdIn.TabIndex = 12
        Me.cmdIn.Text = "In danh sách xét duyệt"
        '
        'cmdSave
        '
        Me.cmdSave.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSave.Appearance.Options.UseFont = True
        Me.cmdSave.ImageIndex = 10
        Me.cmdSave.ImageList = Me.ImgMain
        Me.cmdSave.Location = New System.Drawing.Point(230, 316)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(97, 25)
        Me.cmdSave.TabIndex = 6
        Me.cmdSave.Text = "Xét duyệt"
        Me.cmdSave.ToolTip = "Duyệt những sinh viên được chọn"
        '
        'cmbNam
        '
        Me.cmbNam.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNam.FormattingEnabled = True
        Me.cmbNam.Location = New System.Drawing.Point(16, 31)
        Me.cmbNam.Name = "cmbNam"
        Me.cmbNam.Size = New System.Drawing.Size(132, 27)
        Me.cmbNam.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(4, 33)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(95, 19)
        Me.Label4.TabIndex = 299
        Me.Label4.Text = "Tổng điểm >="
        '
        'txtTongDiem
        '
        Me.txtTongDiem.Location = New System.Drawing.Point(115, 27)
        Me.txtTongDiem.Name = "txtTongDiem"
        Me.txtTongDiem.Size = New System.Drawing.Size(86, 26)
        Me.txtTongDiem.TabIndex = 0
        Me.txtTongDiem.Text = "0"
        '
        'btLoc
        '
        Me.btLoc.Image = CType(resources.GetObject("btLoc.Image"), System.Drawing.Image)
        Me.btLoc.Location = New System.Drawing.Point(108, 316)
        Me.btLoc.Name = "btLoc"
        Me.btLoc.Size = New System.Drawing.Size(116, 25)
        Me.btLoc.TabIndex = 5
        Me.btLoc.Text = "Lọc dữ liệu"
        '
        'btLoc_giai_doan
        '
        Me.btLoc_giai_doan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btLoc_giai_doan.Image = CType(resources.GetObject("btLoc_giai_doan.Image"), System.Drawing.Image)
        Me.btLoc_giai_doan.Location = New System.Drawing.Point(414, 576)
        Me.btLoc_giai_doan.Name = "btLoc_giai_doan"
        Me.btLoc_giai_doan.Size = New System.Drawing.Size(85, 25)
        Me.btLoc_giai_doan.TabIndex = 11
        Me.btLoc_giai_doan.Text = "Lọc"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(1049, 70)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(116, 19)
        Me.Label8.TabIndex = 312
        Me.Label8.Text = "Tổng số sinh viên:"
        '
        'lbTong_SV1
        '
        Me.lbTong_SV1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbTong_SV1.AutoSize = True
        Me.lbTong_SV1.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.lbTong_SV1.ForeColor = System.Drawing.Color.Red
        Me.lbTong_SV1.Location = New System.Drawing.Point(1171, 318)
        Me.lbTong_SV1.Name = "lbTong_SV1"
        Me.lbTong_SV1.Size = New System.Drawing.Size(17, 19)
        Me.lbTong_SV1.TabIndex = 315
        Me.lbTong_SV1.Text = "0"
        Me.lbTong_SV1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(1029, 320)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(116, 19)
        Me.Label9.TabIndex = 360
        Me.Label9.Text = "Tổng số sinh viên:"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.Image = CType(resources.GetObject("SimpleButton2.Image"), System.Drawing.Image)
        Me.SimpleButton2.Location = New System.Drawing.Point(974, 576)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(104, 25)
        Me.SimpleButton2.TabIndex = 13
        Me.SimpleButton2.Text = "Thoát"
        '
        'CheckBox1
        '
        Me.CheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox1.Location = New System.Drawing.Point(11, 63)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(103, 24)
        Me.CheckBox1.TabIndex = 4
        Me.CheckBox1.Text = "Chọn tất cả"
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(12, 8)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(46, 19)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Năm :"
        '
        'cboID_he
        '
        Me.cboID_he.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboID_he.FormattingEnabled = True
        Me.cboID_he.Location = New System.Drawing.Point(284, 5)
        Me.cboID_he.Name = "cboID_he"
        Me.cboID_he.Size = New System.Drawing.Size(280, 27)
        Me.cboID_he.TabIndex = 2
        '
        'cmbID_he
        '
        Me.cmbID_he.AutoSize = True
        Me.cmbID_he.BackColor = System.Drawing.Color.Transparent
        Me.cmbID_he.Location = New System.Drawing.Point(166, 11)
        Me.cmbID_he.Name = "cmbID_he"
        Me.cmbID_he.Size = New System.Drawing.Size(112, 19)
        Me.cmbID_he.TabIndex = 299
        Me.cmbID_he.Text = "Trình độ đào tạo:"
        '
        'cmbNganh
        '
        Me.cmbNganh.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNganh.FormattingEnabled = True
        Me.cmbNganh.Location = New System.Drawing.Point(322, 25)
        Me.cmbNganh.Name = "cmbNganh"
        Me.cmbNganh.Size = New System.Drawing.Size(294, 27)
        Me.cmbNganh.TabIndex = 1
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Location = New System.Drawing.Point(207, 30)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(108, 19)
        Me.Label13.TabIndex = 299
        Me.Label13.Text = "Nghề tuyển sinh:"
        '
        'ckNV2
        '
        Me.ckNV2.AutoSize = True
        Me.ckNV2.Location = New System.Drawing.Point(622, 27)
        Me.ckNV2.Name = "ckNV2"
        Me.ckNV2.Size = New System.Drawing.Size(59, 23)
        Me.ckNV2.TabIndex = 369
        Me.ckNV2.Text = "NV2"
        Me.ckNV2.UseVisualStyleBackColor = True
        Me.ckNV2.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtTongDiem)
        Me.GroupBox1.Controls.Add(Me.ckNV2)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.cmbNganh)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Location = New System.Drawing.Point(570, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(680, 60)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Tiêu chí xét tuyển"
        Me.GroupBox1.Visible = False
        '
        'lbTong_SV
        '
        Me.lbTong_SV.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbTong_SV.AutoSize = True
        Me.lbTong_SV.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.lbTong_SV.ForeColor = System.Drawing.Color.Red
        Me.lbTong_SV.Location = New System.Drawing.Point(1171, 70)
        Me.lbTong_SV.Name = "lbTong_SV"
        Me.lbTong_SV.Size = New System.Drawing.Size(17, 19)
        Me.lbTong_SV.TabIndex = 312
        Me.lbTong_SV.Text = "0"
        '
        'cmdPrintList
        '
        Me.cmdPrintList.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdPrintList.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrintList.Appearance.Options.UseFont = True
        Me.cmdPrintList.DropDownControl = Me.PopupMenu1
        Me.cmdPrintList.ImageIndex = 16
        Me.cmdPrintList.ImageList = Me.ImgMain
        Me.cmdPrintList.Location = New System.Drawing.Point(1138, 576)
        Me.cmdPrintList.Name = "cmdPrintList"
        Me.cmdPrintList.Size = New System.Drawing.Size(106, 26)
        Me.cmdPrintList.TabIndex = 15
        Me.cmdPrintList.Text = "In báo cáo"
        Me.cmdPrintList.Visible = False
        '
        'PopupMenu1
        '
        Me.PopupMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnNV1), New DevExpress.XtraBars.LinkPersistInfo(Me.btnNV2)})
        Me.PopupMenu1.Manager = Me.BarManager1
        Me.PopupMenu1.Name = "PopupMenu1"
        '
        'btnNV1
        '
        Me.btnNV1.Caption = "Danh sách trúng tuyển NV1"
        Me.btnNV1.Id = 8
        Me.btnNV1.Name = "btnNV1"
        '
        'btnNV2
        '
        Me.btnNV2.Caption = "Danh sách trúng tuyển NV2"
        Me.btnNV2.Id = 9
        Me.btnNV2.Name = "btnNV2"
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.BarDockControl1)
        Me.BarManager1.DockControls.Add(Me.BarDockControl2)
        Me.BarManager1.DockControls.Add(Me.BarDockControl3)
        Me.BarManager1.DockControls.Add(Me.BarDockControl4)
        Me.BarManager1.DockWindowTabFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarManager1.Form = Me
        Me.BarManager1.Images = Me.ImgMain
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnNV1, Me.btnNV2})
        Me.BarManager1.MaxItemId = 10
        '
        'BarDockControl1
        '
        Me.BarDockControl1.CausesValidation = False
        Me.BarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.BarDockControl1.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl1.Size = New System.Drawing.Size(1256, 0)
        '
        'BarDockControl2
        '
        Me.BarDockControl2.CausesValidation = False
        Me.BarDockControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BarDockControl2.Location = New System.Drawing.Point(0, 605)
        Me.BarDockControl2.Size = New System.Drawing.Size(1256, 0)
        '
        'BarDockControl3
        '
        Me.BarDockControl3.CausesValidation = False
        Me.BarDockControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.BarDockControl3.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl3.Size = New System.Drawing.Size(0, 605)
        '
        'BarDockControl4
        '
        Me.BarDockControl4.CausesValidation = False
        Me.BarDockControl4.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl4.Location = New System.Drawing.Point(1256, 0)
        Me.BarDockControl4.Size = New System.Drawing.Size(0, 605)
        '
        'ckTrung_NV2
        '
        Me.ckTrung_NV2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ckTrung_NV2.BackColor = System.Drawing.Color.Transparent
        Me.ckTrung_NV2.Location = New System.Drawing.Point(570, 318)
        Me.ckTrung_NV2.Name = "ckTrung_NV2"
        Me.ckTrung_NV2.Size = New System.Drawing.Size(201, 21)
        Me.ckTrung_NV2.TabIndex = 14
        Me.ckTrung_NV2.Text = "In DS trúng tuyển NV2"
        Me.ckTrung_NV2.UseVisualStyleBackColor = False
        Me.ckTrung_NV2.Visible = False
        '
        'dtmTu_ngay_
        '
        Me.dtmTu_ngay_.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dtmTu_ngay_.CalendarMonthBackground = System.Drawing.SystemColors.HighlightText
        Me.dtmTu_ngay_.CalendarTrailingForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.dtmTu_ngay_.CustomFormat = "dd/MM/yyyy"
        Me.dtmTu_ngay_.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.dtmTu_ngay_.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtmTu_ngay_.Location = New System.Drawing.Point(75, 577)
        Me.dtmTu_ngay_.Name = "dtmTu_ngay_"
        Me.dtmTu_ngay_.ShowCheckBox = True
        Me.dtmTu_ngay_.Size = New System.Drawing.Size(123, 23)
        Me.dtmTu_ngay_.TabIndex = 9
        Me.dtmTu_ngay_.Value = New Date(1993, 1, 1, 0, 0, 0, 0)
        '
        'dtmTu_ngay
        '
        Me.dtmTu_ngay.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dtmTu_ngay.BackColor = System.Drawing.Color.Transparent
        Me.dtmTu_ngay.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.dtmTu_ngay.ForeColor = System.Drawing.Color.Black
        Me.dtmTu_ngay.Location = New System.Drawing.Point(8, 576)
        Me.dtmTu_ngay.Name = "dtmTu_ngay"
        Me.dtmTu_ngay.Size = New System.Drawing.Size(61, 23)
        Me.dtmTu_ngay.TabIndex = 386
        Me.dtmTu_ngay.Text = "Từ ngày"
        Me.dtmTu_ngay.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(204, 576)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 23)
        Me.Label1.TabIndex = 386
        Me.Label1.Text = "Đến ngày"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtmDen_ngay_
        '
        Me.dtmDen_ngay_.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dtmDen_ngay_.CalendarMonthBackground = System.Drawing.SystemColors.HighlightText
        Me.dtmDen_ngay_.CalendarTrailingForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.dtmDen_ngay_.CustomFormat = "dd/MM/yyyy"
        Me.dtmDen_ngay_.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.dtmDen_ngay_.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtmDen_ngay_.Location = New System.Drawing.Point(280, 577)
        Me.dtmDen_ngay_.Name = "dtmDen_ngay_"
        Me.dtmDen_ngay_.ShowCheckBox = True
        Me.dtmDen_ngay_.Size = New System.Drawing.Size(123, 23)
        Me.dtmDen_ngay_.TabIndex = 10
        Me.dtmDen_ngay_.Value = New Date(1993, 1, 1, 0, 0, 0, 0)
        '
        'btnSua_ho_so
        '
        Me.btnSua_ho_so.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSua_ho_so.Image = My.Resources.Resources.Edit
        Me.btnSua_ho_so.Location = New System.Drawing.Point(885, 576)
        Me.btnSua_ho_so.Name = "btnSua_ho_so"
        Me.btnSua_ho_so.Size = New System.Drawing.Size(85, 25)
        Me.btnSua_ho_so.TabIndex = 391
        Me.btnSua_ho_so.Text = "Sửa hồ sơ"
        '
        'cmbNgheTS
        '
        Me.cmbNgheTS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNgheTS.FormattingEnabled = True
        Me.cmbNgheTS.Location = New System.Drawing.Point(284, 36)
        Me.cmbNgheTS.Name = "cmbNgheTS"
        Me.cmbNgheTS.Size = New System.Drawing.Size(280, 27)
        Me.cmbNgheTS.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(167, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 19)
        Me.Label2.TabIndex = 299
        Me.Label2.Text = "Nghề tuyển sinh: "
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Image = My.Resources.Resources.DanhMuc
        Me.SimpleButton1.ImageIndex = 18
        Me.SimpleButton1.Location = New System.Drawing.Point(676, 576)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(203, 25)
        Me.SimpleButton1.TabIndex = 12
        Me.SimpleButton1.Text = "In danh sách chưa xét duyệt"
        '
        'frmDangKyTuyenSinh_XetDuyet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1256, 605)
        Me.Controls.Add(Me.btnSua_ho_so)
        Me.Controls.Add(Me.dtmDen_ngay_)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.dtmTu_ngay_)
        Me.Controls.Add(Me.dtmTu_ngay)
        Me.Controls.Add(Me.ckTrung_NV2)
        Me.Controls.Add(Me.cmdPrintList)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.cmdIn)
        Me.Controls.Add(Me.lbTong_SV1)
        Me.Controls.Add(Me.lbTong_SV)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.btLoc_giai_doan)
        Me.Controls.Add(Me.btLoc)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmbID_he)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.cmbNgheTS)
        Me.Controls.Add(Me.cboID_he)
        Me.Controls.Add(Me.cmbNam)
        Me.Controls.Add(Me.cmdDelete)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.grcDanhSach)
        Me.Controls.Add(Me.ckChon1)
        Me.Controls.Add(Me.BarDockControl3)
        Me.Controls.Add(Me.BarDockControl4)
        Me.Controls.Add(Me.BarDockControl2)
        Me.Controls.Add(Me.BarDockControl1)
        Me.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmDangKyTuyenSinh_XetDuyet"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "XÉT DUYỆT HỒ SƠ TUYỂN SINH"
        CType(Me.grcDanhSach, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grvDanhSach, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImgMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grcDanhSach As DevExpress.XtraGrid.GridControl
    Friend WithEvents grvDanhSach As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colChon As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHo_ten As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNgay_sinh As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colChon1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ckChon1 As System.Windows.Forms.CheckBox
    Friend WithEvents ImageList As System.Windows.Forms.ImageList
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ImgMain As DevExpress.Utils.ImageCollection
    Friend WithEvents cmdDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdIn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmbNam As System.Windows.Forms.ComboBox
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents txtTongDiem As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btLoc As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btLoc_giai_doan As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lbTong_SV1 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents colGhi_chu As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colChuyen_nganh As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMa_ho_so As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colDia_chi As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDoi_tuong As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTong_diem As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents cmbID_he As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cboID_he As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents cmbNganh As System.Windows.Forms.ComboBox
    Friend WithEvents ckNV2 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lbTong_SV As System.Windows.Forms.Label
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNV2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDan_toc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmdPrintList As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents PopupMenu1 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents BarDockControl1 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl2 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl3 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl4 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents btnNV1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnNV2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ckTrung_NV2 As System.Windows.Forms.CheckBox
    Friend WithEvents colNgay_dang_ky As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNgay_dang_ky_ As DevExpress.XtraGrid.Columns.GridColumn
    Public WithEvents dtmDen_ngay_ As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents dtmTu_ngay_ As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtmTu_ngay As System.Windows.Forms.Label
    Friend WithEvents btnSua_ho_so As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbNgheTS As System.Windows.Forms.ComboBox
    Friend WithEvents colDang_ki_hoc_toi As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDiem1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDiem2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDiem3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
End Class
