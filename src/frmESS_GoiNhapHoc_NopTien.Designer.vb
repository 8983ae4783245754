<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmESS_GoiNhapHoc_NopTien
    Inherits System.Windows.Forms.Form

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmESS_GoiNhapHoc_NopTien))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblSo_sv = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbNam_nhap_hoc = New System.Windows.Forms.ComboBox()
        Me.lblFont = New System.Windows.Forms.Label()
        Me.grcDanhSach = New DevExpress.XtraGrid.GridControl()
        Me.grvDanhSach = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSBD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Ma_HS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMa_sv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHo_ten = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNgay_sinh = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTong_diem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNgay_nhap_hoc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNguoi_thu = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Ten_he = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Nganh_tuyen_sinh = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDang_ky_hoc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDa_nhap_truong = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.optAll = New System.Windows.Forms.CheckBox()
        Me.chkIn_phieu = New System.Windows.Forms.CheckBox()
        Me.lblSoSV = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.dtpNgay_nhap_hoc = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cmdIn_tien2 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdIn_tien = New DevExpress.XtraEditors.SimpleButton()
        Me.ImgMain = New DevExpress.Utils.ImageCollection(Me.components)
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.grcKhoanNop = New DevExpress.XtraGrid.GridControl()
        Me.grvKhoanNop = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colChon2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTen_thu_chi = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSo_tien = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkAll2 = New System.Windows.Forms.CheckBox()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.cmdPrint1 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdSave = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdClose = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdPrint2 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdRefresh = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdDelete_SV = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupBox1.SuspendLayout()
        CType(Me.grcDanhSach, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grvDanhSach, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.ImgMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcKhoanNop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grvKhoanNop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.lblSo_sv)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.cmbNam_nhap_hoc)
        Me.GroupBox1.Controls.Add(Me.lblFont)
        Me.GroupBox1.Controls.Add(Me.grcDanhSach)
        Me.GroupBox1.Controls.Add(Me.optAll)
        Me.GroupBox1.Controls.Add(Me.chkIn_phieu)
        Me.GroupBox1.Controls.Add(Me.lblSoSV)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.dtpNgay_nhap_hoc)
        Me.GroupBox1.Location = New System.Drawing.Point(1, -2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(992, 272)
        Me.GroupBox1.TabIndex = 29
        Me.GroupBox1.TabStop = False
        '
        'lblSo_sv
        '
        Me.lblSo_sv.BackColor = System.Drawing.Color.Transparent
        Me.lblSo_sv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSo_sv.Location = New System.Drawing.Point(908, 13)
        Me.lblSo_sv.Name = "lblSo_sv"
        Me.lblSo_sv.Size = New System.Drawing.Size(84, 22)
        Me.lblSo_sv.TabIndex = 243
        Me.lblSo_sv.Text = "0"
        Me.lblSo_sv.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(796, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(107, 22)
        Me.Label1.TabIndex = 242
        Me.Label1.Text = "Số sinh viên"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbNam_nhap_hoc
        '
        Me.cmbNam_nhap_hoc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNam_nhap_hoc.Location = New System.Drawing.Point(543, 13)
        Me.cmbNam_nhap_hoc.Name = "cmbNam_nhap_hoc"
        Me.cmbNam_nhap_hoc.Size = New System.Drawing.Size(88, 24)
        Me.cmbNam_nhap_hoc.TabIndex = 241
        '
        'lblFont
        '
        Me.lblFont.BackColor = System.Drawing.Color.Transparent
        Me.lblFont.Location = New System.Drawing.Point(430, 14)
        Me.lblFont.Name = "lblFont"
        Me.lblFont.Size = New System.Drawing.Size(107, 22)
        Me.lblFont.TabIndex = 240
        Me.lblFont.Text = "Năm nhập học"
        Me.lblFont.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'grcDanhSach
        '
        Me.grcDanhSach.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grcDanhSach.Location = New System.Drawing.Point(4, 40)
        Me.grcDanhSach.MainView = Me.grvDanhSach
        Me.grcDanhSach.Name = "grcDanhSach"
        Me.grcDanhSach.Size = New System.Drawing.Size(985, 227)
        Me.grcDanhSach.TabIndex = 235
        Me.grcDanhSach.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvDanhSach})
        '
        'grvDanhSach
        '
        Me.grvDanhSach.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSBD, Me.Ma_HS, Me.colMa_sv, Me.colHo_ten, Me.colNgay_sinh, Me.colTong_diem, Me.colNgay_nhap_hoc, Me.colNguoi_thu, Me.GridColumn1, Me.Ten_he, Me.Nganh_tuyen_sinh, Me.colDang_ky_hoc, Me.colDa_nhap_truong})
        Me.grvDanhSach.GridControl = Me.grcDanhSach
        Me.grvDanhSach.Name = "grvDanhSach"
        Me.grvDanhSach.OptionsSelection.MultiSelect = True
        Me.grvDanhSach.OptionsView.ShowAutoFilterRow = True
        Me.grvDanhSach.OptionsView.ShowGroupPanel = False
        Me.grvDanhSach.OptionsView.ShowViewCaption = True
        Me.grvDanhSach.ViewCaption = "DANH SÁCH SINH VIÊN NHẬP HỌC"
        '
        'colSBD
        '
        Me.colSBD.Caption = "SBD"
        Me.colSBD.FieldName = "SBD"
        Me.colSBD.Name = "colSBD"
        Me.colSBD.Visible = True
        Me.colSBD.VisibleIndex = 0
        Me.colSBD.Width = 57
        '
        'Ma_HS
        '
        Me.Ma_HS.Caption = "Mã hồ sơ"
        Me.Ma_HS.FieldName = "Ma_ho_so"
        Me.Ma_HS.Name = "Ma_HS"
        Me.Ma_HS.Visible = True
        Me.Ma_HS.VisibleIndex = 1
        '
        'colMa_sv
        '
        Me.colMa_sv.Caption = "Mã SV"
        Me.colMa_sv.FieldName = "Ma_sv"
        Me.colMa_sv.Name = "colMa_sv"
        Me.colMa_sv.OptionsColumn.ReadOnly = True
        Me.colMa_sv.Visible = True
        Me.colMa_sv.VisibleIndex = 2
        Me.colMa_sv.Width = 88
        '
        'colHo_ten
        '
        Me.colHo_ten.Caption = "Họ tên"
        Me.colHo_ten.FieldName = "Ho_ten"
        Me.colHo_ten.Name = "colHo_ten"
        Me.colHo_ten.OptionsColumn.ReadOnly = True
        Me.colHo_ten.Visible = True
        Me.colHo_ten.VisibleIndex = 3
        Me.colHo_ten.Width = 130
        '
        'colNgay_sinh
        '
        Me.colNgay_sinh.Caption = "Ngày sinh"
        Me.colNgay_sinh.DisplayFormat.FormatString = "dd/MM/yyyy"
        Me.colNgay_sinh.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colNgay_sinh.FieldName = "Ngay_sinh"
        Me.colNgay_sinh.Name = "colNgay_sinh"
        Me.colNgay_sinh.Visible = True
        Me.colNgay_sinh.VisibleIndex = 4
        Me.colNgay_sinh.Width = 92
        '
        'colTong_diem
        '
        Me.colTong_diem.Caption = "Tổng điểm"
        Me.colTong_diem.FieldName = "Tong_diem"
        Me.colTong_diem.Name = "colTong_diem"
        Me.colTong_diem.Visible = True
        Me.colTong_diem.VisibleIndex = 5
        Me.colTong_diem.Width = 80
        '
        'colNgay_nhap_hoc
        '
        Me.colNgay_nhap_hoc.Caption = "Ngày nhập học"
        Me.colNgay_nhap_hoc.DisplayFormat.FormatString = "dd/MM/yyyy"
        Me.colNgay_nhap_hoc.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colNgay_nhap_hoc.FieldName = "Ngay_nhap_hoc"
        Me.colNgay_nhap_hoc.Name = "colNgay_nhap_hoc"
        Me.colNgay_nhap_hoc.OptionsColumn.ReadOnly = True
        Me.colNgay_nhap_hoc.Visible = True
        Me.colNgay_nhap_hoc.VisibleIndex = 6
        Me.colNgay_nhap_hoc.Width = 80
        '
        'colNguoi_thu
        '
        Me.colNguoi_thu.Caption = "Người thu tiền"
        Me.colNguoi_thu.FieldName = "nguoi_thu"
        Me.colNguoi_thu.Name = "colNguoi_thu"
        Me.colNguoi_thu.Visible = True
        Me.colNguoi_thu.VisibleIndex = 7
        Me.colNguoi_thu.Width = 110
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Số tiền"
        Me.GridColumn1.FieldName = "so_tien"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 8
        '
        'Ten_he
        '
        Me.Ten_he.Caption = "Tên hệ"
        Me.Ten_he.FieldName = "Ten_he"
        Me.Ten_he.Name = "Ten_he"
        Me.Ten_he.Visible = True
        Me.Ten_he.VisibleIndex = 9
        '
        'Nganh_tuyen_sinh
        '
        Me.Nganh_tuyen_sinh.Caption = "Ngành tuyển sinh"
        Me.Nganh_tuyen_sinh.FieldName = "Chuyen_nganh"
        Me.Nganh_tuyen_sinh.Name = "Nganh_tuyen_sinh"
        Me.Nganh_tuyen_sinh.Visible = True
        Me.Nganh_tuyen_sinh.VisibleIndex = 10
        '
        'colDang_ky_hoc
        '
        Me.colDang_ky_hoc.Caption = "Đã nhập học"
        Me.colDang_ky_hoc.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDang_ky_hoc.FieldName = "Dang_ky_hoc"
        Me.colDang_ky_hoc.Name = "colDang_ky_hoc"
        Me.colDang_ky_hoc.OptionsColumn.ReadOnly = True
        Me.colDang_ky_hoc.Width = 83
        '
        'colDa_nhap_truong
        '
        Me.colDa_nhap_truong.Caption = "Đã nhập trường"
        Me.colDa_nhap_truong.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDa_nhap_truong.FieldName = "Da_nhap_truong"
        Me.colDa_nhap_truong.Name = "colDa_nhap_truong"
        Me.colDa_nhap_truong.Visible = True
        Me.colDa_nhap_truong.VisibleIndex = 11
        '
        'optAll
        '
        Me.optAll.BackColor = System.Drawing.Color.Transparent
        Me.optAll.Location = New System.Drawing.Point(10, 16)
        Me.optAll.Name = "optAll"
        Me.optAll.Size = New System.Drawing.Size(103, 21)
        Me.optAll.TabIndex = 180
        Me.optAll.Text = "Chọn tất cả"
        Me.optAll.UseVisualStyleBackColor = False
        '
        'chkIn_phieu
        '
        Me.chkIn_phieu.BackColor = System.Drawing.Color.Transparent
        Me.chkIn_phieu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkIn_phieu.Checked = True
        Me.chkIn_phieu.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkIn_phieu.Location = New System.Drawing.Point(637, 14)
        Me.chkIn_phieu.Name = "chkIn_phieu"
        Me.chkIn_phieu.Size = New System.Drawing.Size(129, 24)
        Me.chkIn_phieu.TabIndex = 65
        Me.chkIn_phieu.Text = "In phiếu khi lưu"
        Me.chkIn_phieu.UseVisualStyleBackColor = False
        '
        'lblSoSV
        '
        Me.lblSoSV.BackColor = System.Drawing.Color.Transparent
        Me.lblSoSV.ForeColor = System.Drawing.Color.Red
        Me.lblSoSV.Location = New System.Drawing.Point(661, 47)
        Me.lblSoSV.Name = "lblSoSV"
        Me.lblSoSV.Size = New System.Drawing.Size(116, 24)
        Me.lblSoSV.TabIndex = 49
        Me.lblSoSV.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(159, 15)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(119, 23)
        Me.Label7.TabIndex = 58
        Me.Label7.Text = "Ngày thu tiền:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtpNgay_nhap_hoc
        '
        Me.dtpNgay_nhap_hoc.Checked = False
        Me.dtpNgay_nhap_hoc.CustomFormat = "dd/MM/yyyy"
        Me.dtpNgay_nhap_hoc.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpNgay_nhap_hoc.Location = New System.Drawing.Point(284, 15)
        Me.dtpNgay_nhap_hoc.Name = "dtpNgay_nhap_hoc"
        Me.dtpNgay_nhap_hoc.ShowCheckBox = True
        Me.dtpNgay_nhap_hoc.Size = New System.Drawing.Size(126, 23)
        Me.dtpNgay_nhap_hoc.TabIndex = 57
        Me.dtpNgay_nhap_hoc.Value = New Date(2011, 6, 18, 0, 0, 0, 0)
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.cmdIn_tien2)
        Me.GroupBox2.Controls.Add(Me.cmdIn_tien)
        Me.GroupBox2.Controls.Add(Me.LinkLabel1)
        Me.GroupBox2.Controls.Add(Me.grcKhoanNop)
        Me.GroupBox2.Controls.Add(Me.chkAll2)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 272)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(987, 264)
        Me.GroupBox2.TabIndex = 52
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Thông tin nhập học"
        '
        'cmdIn_tien2
        '
        Me.cmdIn_tien2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdIn_tien2.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdIn_tien2.Appearance.Options.UseFont = True
        Me.cmdIn_tien2.ImageIndex = 4
        Me.cmdIn_tien2.Location = New System.Drawing.Point(787, 22)
        Me.cmdIn_tien2.Name = "cmdIn_tien2"
        Me.cmdIn_tien2.Size = New System.Drawing.Size(97, 25)
        Me.cmdIn_tien2.TabIndex = 231
        Me.cmdIn_tien2.Text = "Xóa"
        Me.cmdIn_tien2.Visible = False
        '
        'cmdIn_tien
        '
        Me.cmdIn_tien.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdIn_tien.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdIn_tien.Appearance.Options.UseFont = True
        Me.cmdIn_tien.ImageIndex = 4
        Me.cmdIn_tien.ImageList = Me.ImgMain
        Me.cmdIn_tien.Location = New System.Drawing.Point(667, 22)
        Me.cmdIn_tien.Name = "cmdIn_tien"
        Me.cmdIn_tien.Size = New System.Drawing.Size(97, 25)
        Me.cmdIn_tien.TabIndex = 231
        Me.cmdIn_tien.Text = "Xóa"
        Me.cmdIn_tien.Visible = False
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
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(403, 24)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(178, 16)
        Me.LinkLabel1.TabIndex = 238
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Định nghĩa khoản phải nộp"
        '
        'grcKhoanNop
        '
        Me.grcKhoanNop.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grcKhoanNop.Location = New System.Drawing.Point(6, 50)
        Me.grcKhoanNop.MainView = Me.grvKhoanNop
        Me.grcKhoanNop.Name = "grcKhoanNop"
        Me.grcKhoanNop.Size = New System.Drawing.Size(975, 209)
        Me.grcKhoanNop.TabIndex = 237
        Me.grcKhoanNop.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvKhoanNop})
        '
        'grvKhoanNop
        '
        Me.grvKhoanNop.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colChon2, Me.colTen_thu_chi, Me.colSo_tien})
        Me.grvKhoanNop.GridControl = Me.grcKhoanNop
        Me.grvKhoanNop.Name = "grvKhoanNop"
        Me.grvKhoanNop.OptionsSelection.MultiSelect = True
        Me.grvKhoanNop.OptionsView.ShowGroupPanel = False
        Me.grvKhoanNop.OptionsView.ShowViewCaption = True
        Me.grvKhoanNop.ViewCaption = "CÁC KHOẢN LỆ PHÍ SINH VIÊN NỘP "
        '
        'colChon2
        '
        Me.colChon2.Caption = "Chọn"
        Me.colChon2.FieldName = "Chon"
        Me.colChon2.Name = "colChon2"
        Me.colChon2.Visible = True
        Me.colChon2.VisibleIndex = 0
        Me.colChon2.Width = 50
        '
        'colTen_thu_chi
        '
        Me.colTen_thu_chi.Caption = "Khoản nộp"
        Me.colTen_thu_chi.FieldName = "Ten_thu_chi"
        Me.colTen_thu_chi.Name = "colTen_thu_chi"
        Me.colTen_thu_chi.Visible = True
        Me.colTen_thu_chi.VisibleIndex = 1
        Me.colTen_thu_chi.Width = 203
        '
        'colSo_tien
        '
        Me.colSo_tien.Caption = "Số tiền"
        Me.colSo_tien.FieldName = "So_tien"
        Me.colSo_tien.Name = "colSo_tien"
        Me.colSo_tien.Visible = True
        Me.colSo_tien.VisibleIndex = 2
        Me.colSo_tien.Width = 264
        '
        'chkAll2
        '
        Me.chkAll2.BackColor = System.Drawing.Color.Transparent
        Me.chkAll2.Location = New System.Drawing.Point(7, 24)
        Me.chkAll2.Name = "chkAll2"
        Me.chkAll2.Size = New System.Drawing.Size(104, 20)
        Me.chkAll2.TabIndex = 64
        Me.chkAll2.Text = "Chọn tất cả"
        Me.chkAll2.UseVisualStyleBackColor = False
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'cmdPrint1
        '
        Me.cmdPrint1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdPrint1.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrint1.Appearance.Options.UseFont = True
        Me.cmdPrint1.ImageIndex = 16
        Me.cmdPrint1.ImageList = Me.ImgMain
        Me.cmdPrint1.Location = New System.Drawing.Point(525, 537)
        Me.cmdPrint1.Name = "cmdPrint1"
        Me.cmdPrint1.Size = New System.Drawing.Size(97, 25)
        Me.cmdPrint1.TabIndex = 228
        Me.cmdPrint1.Text = "In phiếu thu"
        '
        'cmdSave
        '
        Me.cmdSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSave.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSave.Appearance.Options.UseFont = True
        Me.cmdSave.ImageIndex = 10
        Me.cmdSave.ImageList = Me.ImgMain
        Me.cmdSave.Location = New System.Drawing.Point(422, 537)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(97, 25)
        Me.cmdSave.TabIndex = 229
        Me.cmdSave.Text = "Lưu"
        '
        'cmdClose
        '
        Me.cmdClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdClose.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.Appearance.Options.UseFont = True
        Me.cmdClose.ImageIndex = 7
        Me.cmdClose.ImageList = Me.ImgMain
        Me.cmdClose.Location = New System.Drawing.Point(893, 540)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(97, 25)
        Me.cmdClose.TabIndex = 227
        Me.cmdClose.Text = "Thoát"
        '
        'cmdDelete
        '
        Me.cmdDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdDelete.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDelete.Appearance.Options.UseFont = True
        Me.cmdDelete.ImageIndex = 4
        Me.cmdDelete.ImageList = Me.ImgMain
        Me.cmdDelete.Location = New System.Drawing.Point(207, 537)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(97, 25)
        Me.cmdDelete.TabIndex = 228
        Me.cmdDelete.Text = "Xóa"
        Me.cmdDelete.Visible = False
        '
        'cmdPrint2
        '
        Me.cmdPrint2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdPrint2.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrint2.Appearance.Options.UseFont = True
        Me.cmdPrint2.ImageIndex = 16
        Me.cmdPrint2.ImageList = Me.ImgMain
        Me.cmdPrint2.Location = New System.Drawing.Point(626, 537)
        Me.cmdPrint2.Name = "cmdPrint2"
        Me.cmdPrint2.Size = New System.Drawing.Size(97, 25)
        Me.cmdPrint2.TabIndex = 229
        Me.cmdPrint2.Text = "In danh sách"
        '
        'cmdRefresh
        '
        Me.cmdRefresh.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdRefresh.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRefresh.Appearance.Options.UseFont = True
        Me.cmdRefresh.ImageIndex = 15
        Me.cmdRefresh.ImageList = Me.ImgMain
        Me.cmdRefresh.Location = New System.Drawing.Point(319, 537)
        Me.cmdRefresh.Name = "cmdRefresh"
        Me.cmdRefresh.Size = New System.Drawing.Size(97, 25)
        Me.cmdRefresh.TabIndex = 229
        Me.cmdRefresh.Text = "Refresh"
        '
        'cmdDelete_SV
        '
        Me.cmdDelete_SV.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdDelete_SV.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDelete_SV.Appearance.Options.UseFont = True
        Me.cmdDelete_SV.ImageIndex = 4
        Me.cmdDelete_SV.ImageList = Me.ImgMain
        Me.cmdDelete_SV.Location = New System.Drawing.Point(81, 540)
        Me.cmdDelete_SV.Name = "cmdDelete_SV"
        Me.cmdDelete_SV.Size = New System.Drawing.Size(97, 25)
        Me.cmdDelete_SV.TabIndex = 228
        Me.cmdDelete_SV.Text = "Xóa SV"
        Me.cmdDelete_SV.Visible = False
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.ImageIndex = 10
        Me.SimpleButton1.ImageList = Me.ImgMain
        Me.SimpleButton1.Location = New System.Drawing.Point(729, 537)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(158, 25)
        Me.SimpleButton1.TabIndex = 230
        Me.SimpleButton1.Text = "Tổng hợp các khoản thu"
        '
        'frmESS_GoiNhapHoc_NopTien
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.ClientSize = New System.Drawing.Size(995, 566)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.cmdDelete_SV)
        Me.Controls.Add(Me.cmdDelete)
        Me.Controls.Add(Me.cmdPrint2)
        Me.Controls.Add(Me.cmdPrint1)
        Me.Controls.Add(Me.cmdRefresh)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.KeyPreview = True
        Me.Name = "frmESS_GoiNhapHoc_NopTien"
        Me.Text = "GOI NHAP HOC"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.grcDanhSach, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grvDanhSach, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.ImgMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcKhoanNop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grvKhoanNop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents dtpNgay_nhap_hoc As System.Windows.Forms.DateTimePicker
    Friend WithEvents chkAll2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkIn_phieu As System.Windows.Forms.CheckBox
    Friend WithEvents lblSoSV As System.Windows.Forms.Label
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents optAll As System.Windows.Forms.CheckBox
    Friend WithEvents cmdPrint1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ImgMain As DevExpress.Utils.ImageCollection
    Friend WithEvents cmdSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdDelete_SV As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdPrint2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdRefresh As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grcDanhSach As DevExpress.XtraGrid.GridControl
    Friend WithEvents grvDanhSach As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colMa_sv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHo_ten As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNgay_sinh As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSBD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTong_diem As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNgay_nhap_hoc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDang_ky_hoc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents grcKhoanNop As DevExpress.XtraGrid.GridControl
    Friend WithEvents grvKhoanNop As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colChon2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTen_thu_chi As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSo_tien As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNguoi_thu As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents cmbNam_nhap_hoc As System.Windows.Forms.ComboBox
    Friend WithEvents lblFont As System.Windows.Forms.Label
    Friend WithEvents Ten_he As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Nganh_tuyen_sinh As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblSo_sv As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Ma_HS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDa_nhap_truong As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdIn_tien As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdIn_tien2 As DevExpress.XtraEditors.SimpleButton
End Class
