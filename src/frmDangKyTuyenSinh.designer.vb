Partial Class frmDangKyTuyenSinh
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDangKyTuyenSinh))
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ImgMain = New DevExpress.Utils.ImageCollection(Me.components)
        Me.txtDia_chi_THPT = New System.Windows.Forms.TextBox()
        Me.txtMa_ho_so = New System.Windows.Forms.TextBox()
        Me.txtM3 = New System.Windows.Forms.TextBox()
        Me.txtDia_chi_bao_tin = New System.Windows.Forms.TextBox()
        Me.txtM2 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtNguoi_tiep_nhan = New System.Windows.Forms.TextBox()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtSDT_Me = New System.Windows.Forms.TextBox()
        Me.txtHT_me = New System.Windows.Forms.TextBox()
        Me.txtHT_cha = New System.Windows.Forms.TextBox()
        Me.txtSDT_cha = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txtTen_truong_THPT = New System.Windows.Forms.TextBox()
        Me.dtpNgay_dang_ky = New System.Windows.Forms.DateTimePicker()
        Me.txtGhiChu = New System.Windows.Forms.TextBox()
        Me.txtDoi_tuong_TS = New System.Windows.Forms.ComboBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtToan = New System.Windows.Forms.TextBox()
        Me.txtLy = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.cmdExit = New DevExpress.XtraEditors.SimpleButton()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.cmbNamTN = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.cmdRefresh = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdSave = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.ckbCo_so = New System.Windows.Forms.CheckBox()
        Me.ckbDangkihoctoi = New System.Windows.Forms.CheckBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.cbId_he = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbID_nganh = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cmbID_khoa = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.ckBan_Sao = New System.Windows.Forms.CheckBox()
        Me.cmbId_nganh_NV2 = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtNoiCap = New System.Windows.Forms.TextBox()
        Me.txtEmail = New System.Windows.Forms.TextBox()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.txtTenFB = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cmdFile = New DevExpress.XtraEditors.SimpleButton()
        Me.pcAnh = New System.Windows.Forms.PictureBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.lblHo_ten = New System.Windows.Forms.Label()
        Me.cmbXa_ns = New System.Windows.Forms.ComboBox()
        Me.cmbXa = New System.Windows.Forms.ComboBox()
        Me.cmbDan_toc = New System.Windows.Forms.ComboBox()
        Me.txtHo_ten = New System.Windows.Forms.TextBox()
        Me.txtDienThoaiCaNhan = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.lblNgay_sinh = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.dtmNgay_sinh = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.optNu = New System.Windows.Forms.RadioButton()
        Me.cmbID_Noi_sinh = New System.Windows.Forms.ComboBox()
        Me.cmbID_tinh = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.cmbNoiCap = New System.Windows.Forms.ComboBox()
        Me.dtmNgay_cap = New System.Windows.Forms.DateTimePicker()
        Me.optNam = New System.Windows.Forms.RadioButton()
        Me.Label171 = New System.Windows.Forms.Label()
        Me.lblGioi_tinh = New System.Windows.Forms.Label()
        Me.txtCMND = New System.Windows.Forms.TextBox()
        Me.lblTinh = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtDia_chi_ns = New System.Windows.Forms.TextBox()
        Me.txtDia_chi = New System.Windows.Forms.TextBox()
        Me.Label170 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.cmbID_huyen_ns = New System.Windows.Forms.ComboBox()
        Me.lblDia_chi = New System.Windows.Forms.Label()
        Me.cmbID_huyen = New System.Windows.Forms.ComboBox()
        Me.lblHuyen = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.txtTonGiao = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.dtmNgay_dang = New System.Windows.Forms.DateTimePicker()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.cmbID_khu_vuc = New System.Windows.Forms.ComboBox()
        Me.cmbID_doi_tuong_TS = New System.Windows.Forms.ComboBox()
        Me.dtmNgay_doan = New System.Windows.Forms.DateTimePicker()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.lblNoi_sinh = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.lblMa_sv = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbNam = New System.Windows.Forms.ComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.cmdNguon_du_lieu = New System.Windows.Forms.ComboBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lblXa_phuong = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtM4 = New System.Windows.Forms.TextBox()
        Me.txtTong_diem_TN = New System.Windows.Forms.TextBox()
        Me.txtDiem_quy_doi_TN = New System.Windows.Forms.TextBox()
        Me.txtPhuong = New System.Windows.Forms.ComboBox()
        Me.btThemXaPhuong = New DevExpress.XtraEditors.SimpleButton()
        Me.FolderBrowser = New System.Windows.Forms.FolderBrowserDialog()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.cmbGiao_vien = New System.Windows.Forms.ComboBox()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.cbChon_tat_ca_Giay_to = New System.Windows.Forms.CheckBox()
        Me.grcGiayTo = New DevExpress.XtraGrid.GridControl()
        Me.grvGiayTo = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colChon1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTenGiayTo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBan_chinh = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBan_sao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGhi_chu_nop = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colId_giay_to = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSo_luong = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.txtHoa = New System.Windows.Forms.TextBox()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImgMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.pcAnh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.grcGiayTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grvGiayTo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'txtDia_chi_THPT
        '
        Me.txtDia_chi_THPT.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtDia_chi_THPT.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.txtDia_chi_THPT.ForeColor = System.Drawing.Color.Navy
        Me.txtDia_chi_THPT.Location = New System.Drawing.Point(130, 112)
        Me.txtDia_chi_THPT.MaxLength = 200
        Me.txtDia_chi_THPT.Name = "txtDia_chi_THPT"
        Me.txtDia_chi_THPT.Size = New System.Drawing.Size(330, 23)
        Me.txtDia_chi_THPT.TabIndex = 3
        '
        'txtMa_ho_so
        '
        Me.txtMa_ho_so.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtMa_ho_so.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.txtMa_ho_so.ForeColor = System.Drawing.Color.Navy
        Me.txtMa_ho_so.Location = New System.Drawing.Point(96, 47)
        Me.txtMa_ho_so.MaxLength = 20
        Me.txtMa_ho_so.Name = "txtMa_ho_so"
        Me.txtMa_ho_so.Size = New System.Drawing.Size(123, 23)
        Me.txtMa_ho_so.TabIndex = 341
        '
        'txtM3
        '
        Me.txtM3.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtM3.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.txtM3.ForeColor = System.Drawing.Color.Navy
        Me.txtM3.Location = New System.Drawing.Point(1176, 286)
        Me.txtM3.MaxLength = 4
        Me.txtM3.Name = "txtM3"
        Me.txtM3.Size = New System.Drawing.Size(67, 23)
        Me.txtM3.TabIndex = 32
        Me.txtM3.Visible = False
        '
        'txtDia_chi_bao_tin
        '
        Me.txtDia_chi_bao_tin.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtDia_chi_bao_tin.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.txtDia_chi_bao_tin.ForeColor = System.Drawing.Color.Navy
        Me.txtDia_chi_bao_tin.Location = New System.Drawing.Point(157, 97)
        Me.txtDia_chi_bao_tin.MaxLength = 100
        Me.txtDia_chi_bao_tin.Multiline = True
        Me.txtDia_chi_bao_tin.Name = "txtDia_chi_bao_tin"
        Me.txtDia_chi_bao_tin.Size = New System.Drawing.Size(403, 26)
        Me.txtDia_chi_bao_tin.TabIndex = 8
        '
        'txtM2
        '
        Me.txtM2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtM2.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.txtM2.ForeColor = System.Drawing.Color.Navy
        Me.txtM2.Location = New System.Drawing.Point(1176, 248)
        Me.txtM2.MaxLength = 4
        Me.txtM2.Name = "txtM2"
        Me.txtM2.Size = New System.Drawing.Size(67, 23)
        Me.txtM2.TabIndex = 31
        Me.txtM2.Visible = False
        '
        'Label26
        '
        Me.Label26.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label26.ForeColor = System.Drawing.Color.Red
        Me.Label26.Location = New System.Drawing.Point(427, 28)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(27, 23)
        Me.Label26.TabIndex = 341
        Me.Label26.Text = "(*)"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label28.ForeColor = System.Drawing.Color.Red
        Me.Label28.Location = New System.Drawing.Point(427, 96)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(27, 23)
        Me.Label28.TabIndex = 343
        Me.Label28.Text = "(*)"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label27.ForeColor = System.Drawing.Color.Red
        Me.Label27.Location = New System.Drawing.Point(427, 60)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(27, 23)
        Me.Label27.TabIndex = 342
        Me.Label27.Text = "(*)"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label24.ForeColor = System.Drawing.Color.Red
        Me.Label24.Location = New System.Drawing.Point(222, 46)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(25, 23)
        Me.Label24.TabIndex = 351
        Me.Label24.Text = "(*)"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(1042, 19)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(56, 16)
        Me.Label10.TabIndex = 328
        Me.Label10.Text = "Lớp 12"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label10.Visible = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(68, 100)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 16)
        Me.Label4.TabIndex = 319
        Me.Label4.Text = "Địa chỉ"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(1028, 17)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(59, 21)
        Me.Label8.TabIndex = 326
        Me.Label8.Text = "Lớp 11"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label8.Visible = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(38, 145)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(83, 18)
        Me.Label7.TabIndex = 324
        Me.Label7.Text = "Điểm TBCN"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtNguoi_tiep_nhan
        '
        Me.txtNguoi_tiep_nhan.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNguoi_tiep_nhan.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtNguoi_tiep_nhan.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.txtNguoi_tiep_nhan.ForeColor = System.Drawing.Color.Navy
        Me.txtNguoi_tiep_nhan.Location = New System.Drawing.Point(130, 227)
        Me.txtNguoi_tiep_nhan.MaxLength = 100
        Me.txtNguoi_tiep_nhan.Name = "txtNguoi_tiep_nhan"
        Me.txtNguoi_tiep_nhan.ReadOnly = True
        Me.txtNguoi_tiep_nhan.Size = New System.Drawing.Size(288, 23)
        Me.txtNguoi_tiep_nhan.TabIndex = 9
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.Label20)
        Me.GroupControl3.Controls.Add(Me.Label18)
        Me.GroupControl3.Controls.Add(Me.Label19)
        Me.GroupControl3.Controls.Add(Me.Label17)
        Me.GroupControl3.Controls.Add(Me.Label4)
        Me.GroupControl3.Controls.Add(Me.txtDia_chi_bao_tin)
        Me.GroupControl3.Controls.Add(Me.txtSDT_Me)
        Me.GroupControl3.Controls.Add(Me.txtHT_me)
        Me.GroupControl3.Controls.Add(Me.txtHT_cha)
        Me.GroupControl3.Controls.Add(Me.txtSDT_cha)
        Me.GroupControl3.Location = New System.Drawing.Point(9, 498)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(641, 128)
        Me.GroupControl3.TabIndex = 2
        Me.GroupControl3.Text = "Người thân"
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(358, 67)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(59, 23)
        Me.Label20.TabIndex = 350
        Me.Label20.Text = "SĐT:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(358, 37)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(59, 23)
        Me.Label18.TabIndex = 350
        Me.Label18.Text = "SĐT:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(72, 67)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(81, 23)
        Me.Label19.TabIndex = 350
        Me.Label19.Text = "Họ tên mẹ:"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(70, 33)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(81, 23)
        Me.Label17.TabIndex = 350
        Me.Label17.Text = "Họ tên cha:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSDT_Me
        '
        Me.txtSDT_Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtSDT_Me.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.txtSDT_Me.ForeColor = System.Drawing.Color.Navy
        Me.txtSDT_Me.Location = New System.Drawing.Point(418, 67)
        Me.txtSDT_Me.MaxLength = 200
        Me.txtSDT_Me.Name = "txtSDT_Me"
        Me.txtSDT_Me.Size = New System.Drawing.Size(142, 23)
        Me.txtSDT_Me.TabIndex = 3
        '
        'txtHT_me
        '
        Me.txtHT_me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtHT_me.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.txtHT_me.ForeColor = System.Drawing.Color.Navy
        Me.txtHT_me.Location = New System.Drawing.Point(157, 67)
        Me.txtHT_me.MaxLength = 200
        Me.txtHT_me.Name = "txtHT_me"
        Me.txtHT_me.Size = New System.Drawing.Size(194, 23)
        Me.txtHT_me.TabIndex = 2
        '
        'txtHT_cha
        '
        Me.txtHT_cha.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtHT_cha.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.txtHT_cha.ForeColor = System.Drawing.Color.Navy
        Me.txtHT_cha.Location = New System.Drawing.Point(157, 37)
        Me.txtHT_cha.MaxLength = 200
        Me.txtHT_cha.Name = "txtHT_cha"
        Me.txtHT_cha.Size = New System.Drawing.Size(194, 23)
        Me.txtHT_cha.TabIndex = 0
        '
        'txtSDT_cha
        '
        Me.txtSDT_cha.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtSDT_cha.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.txtSDT_cha.ForeColor = System.Drawing.Color.Navy
        Me.txtSDT_cha.Location = New System.Drawing.Point(418, 37)
        Me.txtSDT_cha.MaxLength = 200
        Me.txtSDT_cha.Name = "txtSDT_cha"
        Me.txtSDT_cha.Size = New System.Drawing.Size(142, 23)
        Me.txtSDT_cha.TabIndex = 1
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(4, 114)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(120, 23)
        Me.Label34.TabIndex = 351
        Me.Label34.Text = "Địa chỉ trường"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(4, 83)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(120, 23)
        Me.Label33.TabIndex = 350
        Me.Label33.Text = "Tên trường"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(46, 261)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(78, 23)
        Me.Label36.TabIndex = 361
        Me.Label36.Text = "Ghi chú"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label32
        '
        Me.Label32.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label32.ForeColor = System.Drawing.Color.Red
        Me.Label32.Location = New System.Drawing.Point(430, 226)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(25, 23)
        Me.Label32.TabIndex = 358
        Me.Label32.Text = "(*)"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTen_truong_THPT
        '
        Me.txtTen_truong_THPT.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtTen_truong_THPT.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.txtTen_truong_THPT.ForeColor = System.Drawing.Color.Navy
        Me.txtTen_truong_THPT.Location = New System.Drawing.Point(130, 83)
        Me.txtTen_truong_THPT.MaxLength = 200
        Me.txtTen_truong_THPT.Name = "txtTen_truong_THPT"
        Me.txtTen_truong_THPT.Size = New System.Drawing.Size(330, 23)
        Me.txtTen_truong_THPT.TabIndex = 2
        '
        'dtpNgay_dang_ky
        '
        Me.dtpNgay_dang_ky.CalendarMonthBackground = System.Drawing.SystemColors.HighlightText
        Me.dtpNgay_dang_ky.CalendarTrailingForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.dtpNgay_dang_ky.CustomFormat = "dd/MM/yyyy"
        Me.dtpNgay_dang_ky.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.dtpNgay_dang_ky.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpNgay_dang_ky.Location = New System.Drawing.Point(130, 170)
        Me.dtpNgay_dang_ky.Name = "dtpNgay_dang_ky"
        Me.dtpNgay_dang_ky.ShowCheckBox = True
        Me.dtpNgay_dang_ky.Size = New System.Drawing.Size(123, 23)
        Me.dtpNgay_dang_ky.TabIndex = 8
        Me.dtpNgay_dang_ky.Value = New Date(2012, 3, 20, 0, 0, 0, 0)
        '
        'txtGhiChu
        '
        Me.txtGhiChu.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGhiChu.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtGhiChu.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.txtGhiChu.ForeColor = System.Drawing.Color.Navy
        Me.txtGhiChu.Location = New System.Drawing.Point(130, 256)
        Me.txtGhiChu.MaxLength = 1000
        Me.txtGhiChu.Multiline = True
        Me.txtGhiChu.Name = "txtGhiChu"
        Me.txtGhiChu.Size = New System.Drawing.Size(288, 48)
        Me.txtGhiChu.TabIndex = 10
        '
        'txtDoi_tuong_TS
        '
        Me.txtDoi_tuong_TS.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtDoi_tuong_TS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txtDoi_tuong_TS.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.txtDoi_tuong_TS.ForeColor = System.Drawing.Color.Navy
        Me.txtDoi_tuong_TS.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtDoi_tuong_TS.Items.AddRange(New Object() {"Tốt nghiệp THPT", "Chưa tốt nghiệp THPT", "Tốt nghiệp THCS", "Tốt nghiệp Cao đẳng", "Tốt nghiệp Trung cấp"})
        Me.txtDoi_tuong_TS.Location = New System.Drawing.Point(130, 20)
        Me.txtDoi_tuong_TS.MaxDropDownItems = 5
        Me.txtDoi_tuong_TS.MaxLength = 31
        Me.txtDoi_tuong_TS.Name = "txtDoi_tuong_TS"
        Me.txtDoi_tuong_TS.Size = New System.Drawing.Size(299, 24)
        Me.txtDoi_tuong_TS.TabIndex = 0
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(3, 171)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(119, 16)
        Me.Label31.TabIndex = 356
        Me.Label31.Text = "Ngày đăng kí"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(4, 21)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(120, 23)
        Me.Label15.TabIndex = 325
        Me.Label15.Text = "Trình độ đào tạo"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtToan
        '
        Me.txtToan.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtToan.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.txtToan.ForeColor = System.Drawing.Color.Navy
        Me.txtToan.Location = New System.Drawing.Point(200, 142)
        Me.txtToan.MaxLength = 4
        Me.txtToan.Name = "txtToan"
        Me.txtToan.Size = New System.Drawing.Size(54, 23)
        Me.txtToan.TabIndex = 4
        Me.txtToan.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLy
        '
        Me.txtLy.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtLy.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.txtLy.ForeColor = System.Drawing.Color.Navy
        Me.txtLy.Location = New System.Drawing.Point(364, 140)
        Me.txtLy.MaxLength = 4
        Me.txtLy.Name = "txtLy"
        Me.txtLy.Size = New System.Drawing.Size(56, 23)
        Me.txtLy.TabIndex = 5
        Me.txtLy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(267, 144)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(106, 18)
        Me.Label39.TabIndex = 324
        Me.Label39.Text = "Điểm môn xét:"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(131, 145)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(67, 18)
        Me.Label38.TabIndex = 324
        Me.Label38.Text = "Điểm HL:"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Location = New System.Drawing.Point(20, 52)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(108, 23)
        Me.Label47.TabIndex = 353
        Me.Label47.Text = "Năm tốt nghiệp"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdExit
        '
        Me.cmdExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdExit.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.Appearance.Options.UseFont = True
        Me.cmdExit.Image = My.Resources.Resources.Cancel
        Me.cmdExit.ImageIndex = 7
        Me.cmdExit.Location = New System.Drawing.Point(1028, 595)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(97, 31)
        Me.cmdExit.TabIndex = 13
        Me.cmdExit.Text = "Thoát"
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label48.ForeColor = System.Drawing.Color.Black
        Me.Label48.Location = New System.Drawing.Point(5, 198)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(119, 23)
        Me.Label48.TabIndex = 347
        Me.Label48.Text = "Người giới thiệu:"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbNamTN
        '
        Me.cmbNamTN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNamTN.FormattingEnabled = True
        Me.cmbNamTN.Location = New System.Drawing.Point(130, 50)
        Me.cmbNamTN.Name = "cmbNamTN"
        Me.cmbNamTN.Size = New System.Drawing.Size(121, 21)
        Me.cmbNamTN.TabIndex = 1
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(5, 226)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(119, 23)
        Me.Label11.TabIndex = 347
        Me.Label11.Text = "Người nhập liệu:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmdRefresh
        '
        Me.cmdRefresh.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdRefresh.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRefresh.Appearance.Options.UseFont = True
        Me.cmdRefresh.Image = My.Resources.Resources.ChuyenLop
        Me.cmdRefresh.ImageIndex = 10
        Me.cmdRefresh.Location = New System.Drawing.Point(921, 595)
        Me.cmdRefresh.Name = "cmdRefresh"
        Me.cmdRefresh.Size = New System.Drawing.Size(97, 31)
        Me.cmdRefresh.TabIndex = 12
        Me.cmdRefresh.Text = "Làm mới"
        '
        'cmdSave
        '
        Me.cmdSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSave.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSave.Appearance.Options.UseFont = True
        Me.cmdSave.Image = My.Resources.Resources.Save
        Me.cmdSave.ImageIndex = 10
        Me.cmdSave.Location = New System.Drawing.Point(814, 595)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(97, 31)
        Me.cmdSave.TabIndex = 11
        Me.cmdSave.Text = "Lưu"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.ckbCo_so)
        Me.GroupControl2.Controls.Add(Me.ckbDangkihoctoi)
        Me.GroupControl2.Controls.Add(Me.Label50)
        Me.GroupControl2.Controls.Add(Me.Label46)
        Me.GroupControl2.Controls.Add(Me.Label28)
        Me.GroupControl2.Controls.Add(Me.cbId_he)
        Me.GroupControl2.Controls.Add(Me.Label2)
        Me.GroupControl2.Controls.Add(Me.Label27)
        Me.GroupControl2.Controls.Add(Me.cmbID_nganh)
        Me.GroupControl2.Controls.Add(Me.Label9)
        Me.GroupControl2.Controls.Add(Me.Label26)
        Me.GroupControl2.Controls.Add(Me.cmbID_khoa)
        Me.GroupControl2.Controls.Add(Me.Label16)
        Me.GroupControl2.Location = New System.Drawing.Point(656, 75)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(470, 152)
        Me.GroupControl2.TabIndex = 0
        Me.GroupControl2.Text = "Đăng kí xét tuyển"
        '
        'ckbCo_so
        '
        Me.ckbCo_so.AutoSize = True
        Me.ckbCo_so.Location = New System.Drawing.Point(93, 130)
        Me.ckbCo_so.Name = "ckbCo_so"
        Me.ckbCo_so.Size = New System.Drawing.Size(15, 14)
        Me.ckbCo_so.TabIndex = 395
        Me.ckbCo_so.UseVisualStyleBackColor = True
        '
        'ckbDangkihoctoi
        '
        Me.ckbDangkihoctoi.AutoSize = True
        Me.ckbDangkihoctoi.Location = New System.Drawing.Point(366, 130)
        Me.ckbDangkihoctoi.Name = "ckbDangkihoctoi"
        Me.ckbDangkihoctoi.Size = New System.Drawing.Size(15, 14)
        Me.ckbDangkihoctoi.TabIndex = 3
        Me.ckbDangkihoctoi.UseVisualStyleBackColor = True
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Location = New System.Drawing.Point(-52, 123)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(138, 29)
        Me.Label50.TabIndex = 396
        Me.Label50.Text = "Cơ sở :"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(199, 123)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(156, 29)
        Me.Label46.TabIndex = 357
        Me.Label46.Text = "Đăng kí học buổi tối :"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbId_he
        '
        Me.cbId_he.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.cbId_he.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbId_he.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.cbId_he.ForeColor = System.Drawing.Color.Navy
        Me.cbId_he.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbId_he.Location = New System.Drawing.Point(91, 28)
        Me.cbId_he.MaxDropDownItems = 5
        Me.cbId_he.MaxLength = 30
        Me.cbId_he.Name = "cbId_he"
        Me.cbId_he.Size = New System.Drawing.Size(330, 24)
        Me.cbId_he.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(3, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 23)
        Me.Label2.TabIndex = 325
        Me.Label2.Text = "Trình độ : "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbID_nganh
        '
        Me.cmbID_nganh.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.cmbID_nganh.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbID_nganh.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.cmbID_nganh.ForeColor = System.Drawing.Color.Navy
        Me.cmbID_nganh.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbID_nganh.Location = New System.Drawing.Point(91, 95)
        Me.cmbID_nganh.MaxDropDownItems = 5
        Me.cmbID_nganh.MaxLength = 30
        Me.cmbID_nganh.Name = "cmbID_nganh"
        Me.cmbID_nganh.Size = New System.Drawing.Size(330, 24)
        Me.cmbID_nganh.TabIndex = 2
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(3, 95)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(86, 23)
        Me.Label9.TabIndex = 322
        Me.Label9.Text = "Nghề ĐK : "
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbID_khoa
        '
        Me.cmbID_khoa.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.cmbID_khoa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbID_khoa.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.cmbID_khoa.ForeColor = System.Drawing.Color.Navy
        Me.cmbID_khoa.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbID_khoa.Location = New System.Drawing.Point(91, 60)
        Me.cmbID_khoa.MaxDropDownItems = 5
        Me.cmbID_khoa.MaxLength = 30
        Me.cmbID_khoa.Name = "cmbID_khoa"
        Me.cmbID_khoa.Size = New System.Drawing.Size(330, 24)
        Me.cmbID_khoa.TabIndex = 1
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(9, 60)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(80, 23)
        Me.Label16.TabIndex = 321
        Me.Label16.Text = "Khoa : "
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ckBan_Sao
        '
        Me.ckBan_Sao.AutoSize = True
        Me.ckBan_Sao.Checked = True
        Me.ckBan_Sao.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckBan_Sao.Location = New System.Drawing.Point(62, 663)
        Me.ckBan_Sao.Name = "ckBan_Sao"
        Me.ckBan_Sao.Size = New System.Drawing.Size(173, 23)
        Me.ckBan_Sao.TabIndex = 361
        Me.ckBan_Sao.Text = "Bản sao bằng tốt nghiệp"
        Me.ckBan_Sao.UseVisualStyleBackColor = True
        Me.ckBan_Sao.Visible = False
        '
        'cmbId_nganh_NV2
        '
        Me.cmbId_nganh_NV2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.cmbId_nganh_NV2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbId_nganh_NV2.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.cmbId_nganh_NV2.ForeColor = System.Drawing.Color.Navy
        Me.cmbId_nganh_NV2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbId_nganh_NV2.Location = New System.Drawing.Point(82, 665)
        Me.cmbId_nganh_NV2.MaxDropDownItems = 5
        Me.cmbId_nganh_NV2.MaxLength = 30
        Me.cmbId_nganh_NV2.Name = "cmbId_nganh_NV2"
        Me.cmbId_nganh_NV2.Size = New System.Drawing.Size(328, 24)
        Me.cmbId_nganh_NV2.TabIndex = 3
        Me.cmbId_nganh_NV2.Visible = False
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(-25, 665)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(101, 23)
        Me.Label23.TabIndex = 322
        Me.Label23.Text = "NV2 : "
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label23.Visible = False
        '
        'txtNoiCap
        '
        Me.txtNoiCap.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtNoiCap.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.txtNoiCap.ForeColor = System.Drawing.Color.Navy
        Me.txtNoiCap.Location = New System.Drawing.Point(82, 666)
        Me.txtNoiCap.MaxLength = 30
        Me.txtNoiCap.Name = "txtNoiCap"
        Me.txtNoiCap.Size = New System.Drawing.Size(70, 23)
        Me.txtNoiCap.TabIndex = 11
        Me.txtNoiCap.Visible = False
        '
        'txtEmail
        '
        Me.txtEmail.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtEmail.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtEmail.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.txtEmail.ForeColor = System.Drawing.Color.Navy
        Me.txtEmail.Location = New System.Drawing.Point(1160, 315)
        Me.txtEmail.MaxLength = 100
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(85, 23)
        Me.txtEmail.TabIndex = 14
        Me.txtEmail.Visible = False
        '
        'Label165
        '
        Me.Label165.BackColor = System.Drawing.Color.Transparent
        Me.Label165.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label165.ForeColor = System.Drawing.Color.Black
        Me.Label165.Location = New System.Drawing.Point(1041, 9)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(57, 23)
        Me.Label165.TabIndex = 327
        Me.Label165.Text = "Email"
        Me.Label165.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label165.Visible = False
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.txtTenFB)
        Me.GroupControl1.Controls.Add(Me.Label5)
        Me.GroupControl1.Controls.Add(Me.cmdFile)
        Me.GroupControl1.Controls.Add(Me.pcAnh)
        Me.GroupControl1.Controls.Add(Me.Label35)
        Me.GroupControl1.Controls.Add(Me.lblHo_ten)
        Me.GroupControl1.Controls.Add(Me.cmbXa_ns)
        Me.GroupControl1.Controls.Add(Me.cmbXa)
        Me.GroupControl1.Controls.Add(Me.cmbDan_toc)
        Me.GroupControl1.Controls.Add(Me.txtHo_ten)
        Me.GroupControl1.Controls.Add(Me.txtDienThoaiCaNhan)
        Me.GroupControl1.Controls.Add(Me.Label44)
        Me.GroupControl1.Controls.Add(Me.lblNgay_sinh)
        Me.GroupControl1.Controls.Add(Me.Label21)
        Me.GroupControl1.Controls.Add(Me.dtmNgay_sinh)
        Me.GroupControl1.Controls.Add(Me.Label6)
        Me.GroupControl1.Controls.Add(Me.optNu)
        Me.GroupControl1.Controls.Add(Me.cmbID_Noi_sinh)
        Me.GroupControl1.Controls.Add(Me.cmbID_tinh)
        Me.GroupControl1.Controls.Add(Me.Label25)
        Me.GroupControl1.Controls.Add(Me.cmbNoiCap)
        Me.GroupControl1.Controls.Add(Me.dtmNgay_cap)
        Me.GroupControl1.Controls.Add(Me.optNam)
        Me.GroupControl1.Controls.Add(Me.Label171)
        Me.GroupControl1.Controls.Add(Me.lblGioi_tinh)
        Me.GroupControl1.Controls.Add(Me.txtCMND)
        Me.GroupControl1.Controls.Add(Me.lblTinh)
        Me.GroupControl1.Controls.Add(Me.Label14)
        Me.GroupControl1.Controls.Add(Me.txtDia_chi_ns)
        Me.GroupControl1.Controls.Add(Me.txtDia_chi)
        Me.GroupControl1.Controls.Add(Me.Label170)
        Me.GroupControl1.Controls.Add(Me.Label49)
        Me.GroupControl1.Controls.Add(Me.cmbID_huyen_ns)
        Me.GroupControl1.Controls.Add(Me.lblDia_chi)
        Me.GroupControl1.Controls.Add(Me.cmbID_huyen)
        Me.GroupControl1.Controls.Add(Me.lblHuyen)
        Me.GroupControl1.Controls.Add(Me.Label30)
        Me.GroupControl1.Controls.Add(Me.Label37)
        Me.GroupControl1.Controls.Add(Me.txtTonGiao)
        Me.GroupControl1.Controls.Add(Me.Label45)
        Me.GroupControl1.Controls.Add(Me.dtmNgay_dang)
        Me.GroupControl1.Controls.Add(Me.SimpleButton3)
        Me.GroupControl1.Controls.Add(Me.SimpleButton2)
        Me.GroupControl1.Controls.Add(Me.Label42)
        Me.GroupControl1.Controls.Add(Me.cmbID_khu_vuc)
        Me.GroupControl1.Controls.Add(Me.cmbID_doi_tuong_TS)
        Me.GroupControl1.Controls.Add(Me.dtmNgay_doan)
        Me.GroupControl1.Controls.Add(Me.Label41)
        Me.GroupControl1.Controls.Add(Me.lblNoi_sinh)
        Me.GroupControl1.Controls.Add(Me.Label43)
        Me.GroupControl1.Location = New System.Drawing.Point(9, 75)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(641, 417)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = " Thông tin sinh viên"
        '
        'txtTenFB
        '
        Me.txtTenFB.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.txtTenFB.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtTenFB.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtTenFB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTenFB.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.txtTenFB.ForeColor = System.Drawing.Color.Navy
        Me.txtTenFB.Location = New System.Drawing.Point(36, 235)
        Me.txtTenFB.MaxLength = 100
        Me.txtTenFB.Name = "txtTenFB"
        Me.txtTenFB.Size = New System.Drawing.Size(71, 23)
        Me.txtTenFB.TabIndex = 393
        Me.txtTenFB.Text = "Không"
        Me.txtTenFB.Visible = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(-7, 239)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 16)
        Me.Label5.TabIndex = 394
        Me.Label5.Text = "FB/Zalo:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label5.Visible = False
        '
        'cmdFile
        '
        Me.cmdFile.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFile.Appearance.Options.UseFont = True
        Me.cmdFile.Location = New System.Drawing.Point(32, 203)
        Me.cmdFile.Name = "cmdFile"
        Me.cmdFile.Size = New System.Drawing.Size(75, 23)
        Me.cmdFile.TabIndex = 390
        Me.cmdFile.Text = "Thư mục"
        '
        'pcAnh
        '
        Me.pcAnh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pcAnh.Location = New System.Drawing.Point(14, 25)
        Me.pcAnh.Name = "pcAnh"
        Me.pcAnh.Size = New System.Drawing.Size(119, 162)
        Me.pcAnh.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pcAnh.TabIndex = 389
        Me.pcAnh.TabStop = False
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(436, 28)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(36, 17)
        Me.Label35.TabIndex = 392
        Me.Label35.Text = "DT"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHo_ten
        '
        Me.lblHo_ten.BackColor = System.Drawing.Color.Transparent
        Me.lblHo_ten.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.lblHo_ten.ForeColor = System.Drawing.Color.Black
        Me.lblHo_ten.Location = New System.Drawing.Point(144, 28)
        Me.lblHo_ten.Name = "lblHo_ten"
        Me.lblHo_ten.Size = New System.Drawing.Size(72, 23)
        Me.lblHo_ten.TabIndex = 377
        Me.lblHo_ten.Text = "Họ và tên"
        Me.lblHo_ten.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbXa_ns
        '
        Me.cmbXa_ns.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.cmbXa_ns.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbXa_ns.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.cmbXa_ns.ForeColor = System.Drawing.Color.Navy
        Me.cmbXa_ns.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbXa_ns.Location = New System.Drawing.Point(478, 148)
        Me.cmbXa_ns.MaxDropDownItems = 9
        Me.cmbXa_ns.MaxLength = 30
        Me.cmbXa_ns.Name = "cmbXa_ns"
        Me.cmbXa_ns.Size = New System.Drawing.Size(155, 24)
        Me.cmbXa_ns.TabIndex = 1
        '
        'cmbXa
        '
        Me.cmbXa.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.cmbXa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbXa.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.cmbXa.ForeColor = System.Drawing.Color.Navy
        Me.cmbXa.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbXa.Location = New System.Drawing.Point(225, 149)
        Me.cmbXa.MaxDropDownItems = 9
        Me.cmbXa.MaxLength = 30
        Me.cmbXa.Name = "cmbXa"
        Me.cmbXa.Size = New System.Drawing.Size(161, 24)
        Me.cmbXa.TabIndex = 1
        '
        'cmbDan_toc
        '
        Me.cmbDan_toc.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.cmbDan_toc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDan_toc.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.cmbDan_toc.ForeColor = System.Drawing.Color.Navy
        Me.cmbDan_toc.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbDan_toc.Location = New System.Drawing.Point(478, 26)
        Me.cmbDan_toc.MaxDropDownItems = 9
        Me.cmbDan_toc.MaxLength = 30
        Me.cmbDan_toc.Name = "cmbDan_toc"
        Me.cmbDan_toc.Size = New System.Drawing.Size(155, 24)
        Me.cmbDan_toc.TabIndex = 1
        '
        'txtHo_ten
        '
        Me.txtHo_ten.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtHo_ten.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtHo_ten.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.txtHo_ten.ForeColor = System.Drawing.Color.Navy
        Me.txtHo_ten.Location = New System.Drawing.Point(225, 26)
        Me.txtHo_ten.MaxLength = 30
        Me.txtHo_ten.Name = "txtHo_ten"
        Me.txtHo_ten.Size = New System.Drawing.Size(162, 23)
        Me.txtHo_ten.TabIndex = 0
        '
        'txtDienThoaiCaNhan
        '
        Me.txtDienThoaiCaNhan.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtDienThoaiCaNhan.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.txtDienThoaiCaNhan.ForeColor = System.Drawing.Color.Navy
        Me.txtDienThoaiCaNhan.Location = New System.Drawing.Point(477, 268)
        Me.txtDienThoaiCaNhan.MaxLength = 100
        Me.txtDienThoaiCaNhan.Name = "txtDienThoaiCaNhan"
        Me.txtDienThoaiCaNhan.Size = New System.Drawing.Size(161, 23)
        Me.txtDienThoaiCaNhan.TabIndex = 11
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(406, 148)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(67, 23)
        Me.Label44.TabIndex = 391
        Me.Label44.Text = "Xã NS"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNgay_sinh
        '
        Me.lblNgay_sinh.BackColor = System.Drawing.Color.Transparent
        Me.lblNgay_sinh.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.lblNgay_sinh.ForeColor = System.Drawing.Color.Black
        Me.lblNgay_sinh.Location = New System.Drawing.Point(133, 58)
        Me.lblNgay_sinh.Name = "lblNgay_sinh"
        Me.lblNgay_sinh.Size = New System.Drawing.Size(82, 23)
        Me.lblNgay_sinh.TabIndex = 378
        Me.lblNgay_sinh.Text = "Ngày sinh"
        Me.lblNgay_sinh.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(148, 149)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(67, 23)
        Me.Label21.TabIndex = 391
        Me.Label21.Text = "Xã TT"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtmNgay_sinh
        '
        Me.dtmNgay_sinh.CalendarMonthBackground = System.Drawing.SystemColors.HighlightText
        Me.dtmNgay_sinh.CalendarTrailingForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.dtmNgay_sinh.CustomFormat = "dd/MM/yyyy"
        Me.dtmNgay_sinh.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.dtmNgay_sinh.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtmNgay_sinh.Location = New System.Drawing.Point(225, 58)
        Me.dtmNgay_sinh.Name = "dtmNgay_sinh"
        Me.dtmNgay_sinh.ShowCheckBox = True
        Me.dtmNgay_sinh.Size = New System.Drawing.Size(162, 23)
        Me.dtmNgay_sinh.TabIndex = 2
        Me.dtmNgay_sinh.Value = New Date(1993, 1, 1, 0, 0, 0, 0)
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(415, 271)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 16)
        Me.Label6.TabIndex = 383
        Me.Label6.Text = "ĐTDD"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'optNu
        '
        Me.optNu.BackColor = System.Drawing.Color.Transparent
        Me.optNu.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.optNu.ForeColor = System.Drawing.Color.Black
        Me.optNu.Location = New System.Drawing.Point(579, 58)
        Me.optNu.Name = "optNu"
        Me.optNu.Size = New System.Drawing.Size(47, 23)
        Me.optNu.TabIndex = 367
        Me.optNu.Text = "Nữ"
        Me.optNu.UseVisualStyleBackColor = False
        '
        'cmbID_Noi_sinh
        '
        Me.cmbID_Noi_sinh.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.cmbID_Noi_sinh.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbID_Noi_sinh.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.cmbID_Noi_sinh.ForeColor = System.Drawing.Color.Navy
        Me.cmbID_Noi_sinh.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbID_Noi_sinh.Location = New System.Drawing.Point(478, 85)
        Me.cmbID_Noi_sinh.MaxDropDownItems = 9
        Me.cmbID_Noi_sinh.Name = "cmbID_Noi_sinh"
        Me.cmbID_Noi_sinh.Size = New System.Drawing.Size(155, 24)
        Me.cmbID_Noi_sinh.TabIndex = 3
        '
        'cmbID_tinh
        '
        Me.cmbID_tinh.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.cmbID_tinh.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbID_tinh.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.cmbID_tinh.ForeColor = System.Drawing.Color.Navy
        Me.cmbID_tinh.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbID_tinh.Location = New System.Drawing.Point(225, 87)
        Me.cmbID_tinh.MaxDropDownItems = 9
        Me.cmbID_tinh.MaxLength = 30
        Me.cmbID_tinh.Name = "cmbID_tinh"
        Me.cmbID_tinh.Size = New System.Drawing.Size(161, 24)
        Me.cmbID_tinh.TabIndex = 4
        '
        'Label25
        '
        Me.Label25.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label25.ForeColor = System.Drawing.Color.Red
        Me.Label25.Location = New System.Drawing.Point(405, 25)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(25, 23)
        Me.Label25.TabIndex = 387
        Me.Label25.Text = "(*)"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbNoiCap
        '
        Me.cmbNoiCap.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.cmbNoiCap.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNoiCap.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.cmbNoiCap.ForeColor = System.Drawing.Color.Navy
        Me.cmbNoiCap.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbNoiCap.Location = New System.Drawing.Point(477, 239)
        Me.cmbNoiCap.MaxDropDownItems = 9
        Me.cmbNoiCap.MaxLength = 30
        Me.cmbNoiCap.Name = "cmbNoiCap"
        Me.cmbNoiCap.Size = New System.Drawing.Size(161, 24)
        Me.cmbNoiCap.TabIndex = 9
        '
        'dtmNgay_cap
        '
        Me.dtmNgay_cap.CalendarMonthBackground = System.Drawing.SystemColors.HighlightText
        Me.dtmNgay_cap.CalendarTrailingForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.dtmNgay_cap.Checked = False
        Me.dtmNgay_cap.CustomFormat = "dd/MM/yyyy"
        Me.dtmNgay_cap.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.dtmNgay_cap.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtmNgay_cap.Location = New System.Drawing.Point(225, 268)
        Me.dtmNgay_cap.Name = "dtmNgay_cap"
        Me.dtmNgay_cap.ShowCheckBox = True
        Me.dtmNgay_cap.Size = New System.Drawing.Size(143, 23)
        Me.dtmNgay_cap.TabIndex = 10
        Me.dtmNgay_cap.Value = New Date(2008, 1, 1, 0, 0, 0, 0)
        '
        'optNam
        '
        Me.optNam.BackColor = System.Drawing.Color.Transparent
        Me.optNam.Checked = True
        Me.optNam.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.optNam.Location = New System.Drawing.Point(499, 60)
        Me.optNam.Name = "optNam"
        Me.optNam.Size = New System.Drawing.Size(62, 23)
        Me.optNam.TabIndex = 366
        Me.optNam.TabStop = True
        Me.optNam.Text = "Nam"
        Me.optNam.UseVisualStyleBackColor = False
        '
        'Label171
        '
        Me.Label171.BackColor = System.Drawing.Color.Transparent
        Me.Label171.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label171.ForeColor = System.Drawing.Color.Black
        Me.Label171.Location = New System.Drawing.Point(137, 268)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(77, 23)
        Me.Label171.TabIndex = 386
        Me.Label171.Text = "Ngày cấp"
        Me.Label171.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblGioi_tinh
        '
        Me.lblGioi_tinh.BackColor = System.Drawing.Color.Transparent
        Me.lblGioi_tinh.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.lblGioi_tinh.ForeColor = System.Drawing.Color.Black
        Me.lblGioi_tinh.Location = New System.Drawing.Point(412, 60)
        Me.lblGioi_tinh.Name = "lblGioi_tinh"
        Me.lblGioi_tinh.Size = New System.Drawing.Size(65, 23)
        Me.lblGioi_tinh.TabIndex = 379
        Me.lblGioi_tinh.Text = "Giới tính"
        Me.lblGioi_tinh.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCMND
        '
        Me.txtCMND.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtCMND.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.txtCMND.ForeColor = System.Drawing.Color.Navy
        Me.txtCMND.Location = New System.Drawing.Point(225, 239)
        Me.txtCMND.MaxLength = 30
        Me.txtCMND.Name = "txtCMND"
        Me.txtCMND.Size = New System.Drawing.Size(143, 23)
        Me.txtCMND.TabIndex = 8
        '
        'lblTinh
        '
        Me.lblTinh.BackColor = System.Drawing.Color.Transparent
        Me.lblTinh.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTinh.ForeColor = System.Drawing.Color.Black
        Me.lblTinh.Location = New System.Drawing.Point(139, 89)
        Me.lblTinh.Name = "lblTinh"
        Me.lblTinh.Size = New System.Drawing.Size(77, 16)
        Me.lblTinh.TabIndex = 381
        Me.lblTinh.Text = "Tỉnh TT"
        Me.lblTinh.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(139, 239)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(76, 23)
        Me.Label14.TabIndex = 385
        Me.Label14.Text = "Số CMND"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtDia_chi_ns
        '
        Me.txtDia_chi_ns.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtDia_chi_ns.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDia_chi_ns.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.txtDia_chi_ns.ForeColor = System.Drawing.Color.Navy
        Me.txtDia_chi_ns.Location = New System.Drawing.Point(225, 209)
        Me.txtDia_chi_ns.MaxLength = 100
        Me.txtDia_chi_ns.Name = "txtDia_chi_ns"
        Me.txtDia_chi_ns.Size = New System.Drawing.Size(413, 23)
        Me.txtDia_chi_ns.TabIndex = 7
        '
        'txtDia_chi
        '
        Me.txtDia_chi.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtDia_chi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDia_chi.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.txtDia_chi.ForeColor = System.Drawing.Color.Navy
        Me.txtDia_chi.Location = New System.Drawing.Point(225, 180)
        Me.txtDia_chi.MaxLength = 100
        Me.txtDia_chi.Name = "txtDia_chi"
        Me.txtDia_chi.Size = New System.Drawing.Size(413, 23)
        Me.txtDia_chi.TabIndex = 7
        '
        'Label170
        '
        Me.Label170.BackColor = System.Drawing.Color.Transparent
        Me.Label170.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label170.ForeColor = System.Drawing.Color.Black
        Me.Label170.Location = New System.Drawing.Point(412, 239)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(63, 23)
        Me.Label170.TabIndex = 384
        Me.Label170.Text = "Nơi cấp"
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Location = New System.Drawing.Point(135, 212)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(80, 16)
        Me.Label49.TabIndex = 380
        Me.Label49.Text = "Địa chỉ NS"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbID_huyen_ns
        '
        Me.cmbID_huyen_ns.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbID_huyen_ns.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.cmbID_huyen_ns.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbID_huyen_ns.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.cmbID_huyen_ns.ForeColor = System.Drawing.Color.Navy
        Me.cmbID_huyen_ns.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbID_huyen_ns.Location = New System.Drawing.Point(478, 118)
        Me.cmbID_huyen_ns.MaxDropDownItems = 5
        Me.cmbID_huyen_ns.MaxLength = 30
        Me.cmbID_huyen_ns.Name = "cmbID_huyen_ns"
        Me.cmbID_huyen_ns.Size = New System.Drawing.Size(155, 24)
        Me.cmbID_huyen_ns.TabIndex = 5
        '
        'lblDia_chi
        '
        Me.lblDia_chi.BackColor = System.Drawing.Color.Transparent
        Me.lblDia_chi.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.lblDia_chi.ForeColor = System.Drawing.Color.Black
        Me.lblDia_chi.Location = New System.Drawing.Point(135, 183)
        Me.lblDia_chi.Name = "lblDia_chi"
        Me.lblDia_chi.Size = New System.Drawing.Size(80, 16)
        Me.lblDia_chi.TabIndex = 380
        Me.lblDia_chi.Text = "Địa chỉ TT"
        Me.lblDia_chi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbID_huyen
        '
        Me.cmbID_huyen.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbID_huyen.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.cmbID_huyen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbID_huyen.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.cmbID_huyen.ForeColor = System.Drawing.Color.Navy
        Me.cmbID_huyen.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbID_huyen.Location = New System.Drawing.Point(225, 119)
        Me.cmbID_huyen.MaxDropDownItems = 5
        Me.cmbID_huyen.MaxLength = 30
        Me.cmbID_huyen.Name = "cmbID_huyen"
        Me.cmbID_huyen.Size = New System.Drawing.Size(161, 24)
        Me.cmbID_huyen.TabIndex = 5
        '
        'lblHuyen
        '
        Me.lblHuyen.BackColor = System.Drawing.Color.Transparent
        Me.lblHuyen.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.lblHuyen.ForeColor = System.Drawing.Color.Black
        Me.lblHuyen.Location = New System.Drawing.Point(136, 118)
        Me.lblHuyen.Name = "lblHuyen"
        Me.lblHuyen.Size = New System.Drawing.Size(80, 23)
        Me.lblHuyen.TabIndex = 382
        Me.lblHuyen.Text = "Huyện TT"
        Me.lblHuyen.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(147, 324)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(67, 23)
        Me.Label30.TabIndex = 321
        Me.Label30.Text = "Khu vực"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(148, 295)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(67, 23)
        Me.Label37.TabIndex = 321
        Me.Label37.Text = "ĐTƯT"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTonGiao
        '
        Me.txtTonGiao.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.txtTonGiao.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtTonGiao.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtTonGiao.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTonGiao.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.txtTonGiao.ForeColor = System.Drawing.Color.Navy
        Me.txtTonGiao.Location = New System.Drawing.Point(225, 389)
        Me.txtTonGiao.MaxLength = 100
        Me.txtTonGiao.Name = "txtTonGiao"
        Me.txtTonGiao.Size = New System.Drawing.Size(412, 23)
        Me.txtTonGiao.TabIndex = 15
        Me.txtTonGiao.Text = "Không"
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(131, 392)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(80, 16)
        Me.Label45.TabIndex = 315
        Me.Label45.Text = "Tôn giáo"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtmNgay_dang
        '
        Me.dtmNgay_dang.CalendarMonthBackground = System.Drawing.SystemColors.HighlightText
        Me.dtmNgay_dang.CalendarTrailingForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.dtmNgay_dang.Checked = False
        Me.dtmNgay_dang.CustomFormat = "dd/MM/yyyy"
        Me.dtmNgay_dang.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.dtmNgay_dang.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtmNgay_dang.Location = New System.Drawing.Point(477, 356)
        Me.dtmNgay_dang.Name = "dtmNgay_dang"
        Me.dtmNgay_dang.ShowCheckBox = True
        Me.dtmNgay_dang.Size = New System.Drawing.Size(160, 23)
        Me.dtmNgay_dang.TabIndex = 14
        Me.dtmNgay_dang.Value = New Date(2008, 1, 1, 0, 0, 0, 0)
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.Image = My.Resources.Resources.Cancel
        Me.SimpleButton3.ImageIndex = 10
        Me.SimpleButton3.Location = New System.Drawing.Point(600, 325)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(26, 25)
        Me.SimpleButton3.TabIndex = 15
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Image = My.Resources.Resources.Cancel
        Me.SimpleButton2.ImageIndex = 10
        Me.SimpleButton2.Location = New System.Drawing.Point(599, 297)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(27, 25)
        Me.SimpleButton2.TabIndex = 15
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(396, 352)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(72, 40)
        Me.Label42.TabIndex = 329
        Me.Label42.Text = "Ngày vào đảng"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbID_khu_vuc
        '
        Me.cmbID_khu_vuc.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbID_khu_vuc.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.cmbID_khu_vuc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbID_khu_vuc.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.cmbID_khu_vuc.ForeColor = System.Drawing.Color.Navy
        Me.cmbID_khu_vuc.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbID_khu_vuc.Location = New System.Drawing.Point(225, 325)
        Me.cmbID_khu_vuc.MaxDropDownItems = 5
        Me.cmbID_khu_vuc.MaxLength = 30
        Me.cmbID_khu_vuc.Name = "cmbID_khu_vuc"
        Me.cmbID_khu_vuc.Size = New System.Drawing.Size(368, 24)
        Me.cmbID_khu_vuc.TabIndex = 12
        '
        'cmbID_doi_tuong_TS
        '
        Me.cmbID_doi_tuong_TS.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbID_doi_tuong_TS.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.cmbID_doi_tuong_TS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbID_doi_tuong_TS.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.cmbID_doi_tuong_TS.ForeColor = System.Drawing.Color.Navy
        Me.cmbID_doi_tuong_TS.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbID_doi_tuong_TS.Location = New System.Drawing.Point(225, 296)
        Me.cmbID_doi_tuong_TS.MaxDropDownItems = 5
        Me.cmbID_doi_tuong_TS.MaxLength = 30
        Me.cmbID_doi_tuong_TS.Name = "cmbID_doi_tuong_TS"
        Me.cmbID_doi_tuong_TS.Size = New System.Drawing.Size(368, 24)
        Me.cmbID_doi_tuong_TS.TabIndex = 12
        '
        'dtmNgay_doan
        '
        Me.dtmNgay_doan.CalendarMonthBackground = System.Drawing.SystemColors.HighlightText
        Me.dtmNgay_doan.CalendarTrailingForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.dtmNgay_doan.Checked = False
        Me.dtmNgay_doan.CustomFormat = "dd/MM/yyyy"
        Me.dtmNgay_doan.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.dtmNgay_doan.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtmNgay_doan.Location = New System.Drawing.Point(225, 356)
        Me.dtmNgay_doan.Name = "dtmNgay_doan"
        Me.dtmNgay_doan.ShowCheckBox = True
        Me.dtmNgay_doan.Size = New System.Drawing.Size(143, 23)
        Me.dtmNgay_doan.TabIndex = 13
        Me.dtmNgay_doan.Value = New Date(2008, 1, 1, 0, 0, 0, 0)
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(140, 349)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(72, 40)
        Me.Label41.TabIndex = 329
        Me.Label41.Text = "Ngày vào đoàn"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNoi_sinh
        '
        Me.lblNoi_sinh.BackColor = System.Drawing.Color.Transparent
        Me.lblNoi_sinh.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.lblNoi_sinh.ForeColor = System.Drawing.Color.Black
        Me.lblNoi_sinh.Location = New System.Drawing.Point(396, 86)
        Me.lblNoi_sinh.Name = "lblNoi_sinh"
        Me.lblNoi_sinh.Size = New System.Drawing.Size(78, 23)
        Me.lblNoi_sinh.TabIndex = 388
        Me.lblNoi_sinh.Text = "Tỉnh NS"
        Me.lblNoi_sinh.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Location = New System.Drawing.Point(393, 117)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(80, 23)
        Me.Label43.TabIndex = 382
        Me.Label43.Text = "Huyện NS"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMa_sv
        '
        Me.lblMa_sv.BackColor = System.Drawing.Color.Transparent
        Me.lblMa_sv.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.lblMa_sv.ForeColor = System.Drawing.Color.Black
        Me.lblMa_sv.Location = New System.Drawing.Point(2, 47)
        Me.lblMa_sv.Name = "lblMa_sv"
        Me.lblMa_sv.Size = New System.Drawing.Size(88, 23)
        Me.lblMa_sv.TabIndex = 340
        Me.lblMa_sv.Text = "Mã hồ sơ"
        Me.lblMa_sv.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(181, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(747, 29)
        Me.Label1.TabIndex = 342
        Me.Label1.Text = "NHẬP THÔNG TIN SINH VIÊN ĐĂNG KÝ TUYỂN SINH"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbNam
        '
        Me.cmbNam.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNam.FormattingEnabled = True
        Me.cmbNam.Location = New System.Drawing.Point(491, 42)
        Me.cmbNam.Name = "cmbNam"
        Me.cmbNam.Size = New System.Drawing.Size(121, 27)
        Me.cmbNam.TabIndex = 352
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(376, 44)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(108, 23)
        Me.Label22.TabIndex = 353
        Me.Label22.Text = "Năm tuyển sinh"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdNguon_du_lieu
        '
        Me.cmdNguon_du_lieu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmdNguon_du_lieu.FormattingEnabled = True
        Me.cmdNguon_du_lieu.Items.AddRange(New Object() {"Dữ liệu cũ", "Tiếp nhận qua cổng thông tin sinh viên", "Tiếp nhận trực tiếp", "Khác"})
        Me.cmdNguon_du_lieu.Location = New System.Drawing.Point(755, 43)
        Me.cmdNguon_du_lieu.Name = "cmdNguon_du_lieu"
        Me.cmdNguon_du_lieu.Size = New System.Drawing.Size(256, 27)
        Me.cmdNguon_du_lieu.TabIndex = 354
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(637, 45)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(108, 23)
        Me.Label29.TabIndex = 355
        Me.Label29.Text = "Nguồn dữ liệu"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Image = My.Resources.Resources.ChuyenLop
        Me.SimpleButton1.ImageIndex = 10
        Me.SimpleButton1.Location = New System.Drawing.Point(253, 45)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(81, 25)
        Me.SimpleButton1.TabIndex = 359
        Me.SimpleButton1.Text = "Sinh mã"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(206, 665)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(216, 23)
        Me.Label13.TabIndex = 330
        Me.Label13.Text = "Điểm TB các môn cả năm Lớp 9:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label13.Visible = False
        '
        'lblXa_phuong
        '
        Me.lblXa_phuong.BackColor = System.Drawing.Color.Transparent
        Me.lblXa_phuong.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.lblXa_phuong.ForeColor = System.Drawing.Color.Black
        Me.lblXa_phuong.Location = New System.Drawing.Point(10, 654)
        Me.lblXa_phuong.Name = "lblXa_phuong"
        Me.lblXa_phuong.Size = New System.Drawing.Size(95, 23)
        Me.lblXa_phuong.TabIndex = 317
        Me.lblXa_phuong.Text = "Xã/Phường"
        Me.lblXa_phuong.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblXa_phuong.Visible = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(346, 665)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(216, 23)
        Me.Label3.TabIndex = 330
        Me.Label3.Text = "Tổng điểm tốt nghiệp"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label3.Visible = False
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(71, 665)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(216, 23)
        Me.Label12.TabIndex = 330
        Me.Label12.Text = "Điểm quy đổi tốt nghiệp"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label12.Visible = False
        '
        'txtM4
        '
        Me.txtM4.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtM4.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.txtM4.ForeColor = System.Drawing.Color.Navy
        Me.txtM4.Location = New System.Drawing.Point(568, 666)
        Me.txtM4.MaxLength = 4
        Me.txtM4.Name = "txtM4"
        Me.txtM4.Size = New System.Drawing.Size(67, 23)
        Me.txtM4.TabIndex = 30
        Me.txtM4.Visible = False
        '
        'txtTong_diem_TN
        '
        Me.txtTong_diem_TN.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtTong_diem_TN.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.txtTong_diem_TN.ForeColor = System.Drawing.Color.Navy
        Me.txtTong_diem_TN.Location = New System.Drawing.Point(636, 665)
        Me.txtTong_diem_TN.MaxLength = 4
        Me.txtTong_diem_TN.Name = "txtTong_diem_TN"
        Me.txtTong_diem_TN.Size = New System.Drawing.Size(67, 23)
        Me.txtTong_diem_TN.TabIndex = 30
        Me.txtTong_diem_TN.Visible = False
        '
        'txtDiem_quy_doi_TN
        '
        Me.txtDiem_quy_doi_TN.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtDiem_quy_doi_TN.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.txtDiem_quy_doi_TN.ForeColor = System.Drawing.Color.Navy
        Me.txtDiem_quy_doi_TN.Location = New System.Drawing.Point(417, 666)
        Me.txtDiem_quy_doi_TN.MaxLength = 4
        Me.txtDiem_quy_doi_TN.Name = "txtDiem_quy_doi_TN"
        Me.txtDiem_quy_doi_TN.Size = New System.Drawing.Size(67, 23)
        Me.txtDiem_quy_doi_TN.TabIndex = 30
        Me.txtDiem_quy_doi_TN.Visible = False
        '
        'txtPhuong
        '
        Me.txtPhuong.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txtPhuong.FormattingEnabled = True
        Me.txtPhuong.Location = New System.Drawing.Point(62, 652)
        Me.txtPhuong.Name = "txtPhuong"
        Me.txtPhuong.Size = New System.Drawing.Size(127, 27)
        Me.txtPhuong.TabIndex = 9
        Me.txtPhuong.Visible = False
        '
        'btThemXaPhuong
        '
        Me.btThemXaPhuong.Location = New System.Drawing.Point(195, 654)
        Me.btThemXaPhuong.Name = "btThemXaPhuong"
        Me.btThemXaPhuong.Size = New System.Drawing.Size(27, 23)
        Me.btThemXaPhuong.TabIndex = 344
        Me.btThemXaPhuong.Text = "..."
        Me.btThemXaPhuong.Visible = False
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.XtraTabControl1.Appearance.Options.UseBackColor = True
        Me.XtraTabControl1.Location = New System.Drawing.Point(656, 234)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.PaintStyleName = "Flat"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(470, 343)
        Me.XtraTabControl1.TabIndex = 362
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Appearance.PageClient.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.XtraTabPage1.Appearance.PageClient.Options.UseBackColor = True
        Me.XtraTabPage1.Controls.Add(Me.txtLy)
        Me.XtraTabPage1.Controls.Add(Me.Label32)
        Me.XtraTabPage1.Controls.Add(Me.Label34)
        Me.XtraTabPage1.Controls.Add(Me.Label33)
        Me.XtraTabPage1.Controls.Add(Me.Label51)
        Me.XtraTabPage1.Controls.Add(Me.Label15)
        Me.XtraTabPage1.Controls.Add(Me.Label36)
        Me.XtraTabPage1.Controls.Add(Me.txtTen_truong_THPT)
        Me.XtraTabPage1.Controls.Add(Me.Label11)
        Me.XtraTabPage1.Controls.Add(Me.dtpNgay_dang_ky)
        Me.XtraTabPage1.Controls.Add(Me.cmbNamTN)
        Me.XtraTabPage1.Controls.Add(Me.txtGhiChu)
        Me.XtraTabPage1.Controls.Add(Me.Label48)
        Me.XtraTabPage1.Controls.Add(Me.txtDoi_tuong_TS)
        Me.XtraTabPage1.Controls.Add(Me.Label31)
        Me.XtraTabPage1.Controls.Add(Me.txtNguoi_tiep_nhan)
        Me.XtraTabPage1.Controls.Add(Me.txtDia_chi_THPT)
        Me.XtraTabPage1.Controls.Add(Me.Label7)
        Me.XtraTabPage1.Controls.Add(Me.txtToan)
        Me.XtraTabPage1.Controls.Add(Me.Label47)
        Me.XtraTabPage1.Controls.Add(Me.Label38)
        Me.XtraTabPage1.Controls.Add(Me.cmbGiao_vien)
        Me.XtraTabPage1.Controls.Add(Me.Label39)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(466, 317)
        Me.XtraTabPage1.Text = "Thông tin học bạ"
        '
        'Label51
        '
        Me.Label51.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label51.ForeColor = System.Drawing.Color.Red
        Me.Label51.Location = New System.Drawing.Point(435, 20)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(27, 23)
        Me.Label51.TabIndex = 343
        Me.Label51.Text = "(*)"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbGiao_vien
        '
        Me.cmbGiao_vien.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.cmbGiao_vien.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.cmbGiao_vien.ForeColor = System.Drawing.Color.Navy
        Me.cmbGiao_vien.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbGiao_vien.Location = New System.Drawing.Point(130, 197)
        Me.cmbGiao_vien.MaxDropDownItems = 9
        Me.cmbGiao_vien.MaxLength = 30
        Me.cmbGiao_vien.Name = "cmbGiao_vien"
        Me.cmbGiao_vien.Size = New System.Drawing.Size(288, 24)
        Me.cmbGiao_vien.TabIndex = 9
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Appearance.PageClient.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.XtraTabPage2.Appearance.PageClient.Options.UseBackColor = True
        Me.XtraTabPage2.Controls.Add(Me.cbChon_tat_ca_Giay_to)
        Me.XtraTabPage2.Controls.Add(Me.grcGiayTo)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(466, 317)
        Me.XtraTabPage2.Text = "Giấy tờ nộp"
        '
        'cbChon_tat_ca_Giay_to
        '
        Me.cbChon_tat_ca_Giay_to.AutoSize = True
        Me.cbChon_tat_ca_Giay_to.Location = New System.Drawing.Point(2, 5)
        Me.cbChon_tat_ca_Giay_to.Name = "cbChon_tat_ca_Giay_to"
        Me.cbChon_tat_ca_Giay_to.Size = New System.Drawing.Size(82, 17)
        Me.cbChon_tat_ca_Giay_to.TabIndex = 8
        Me.cbChon_tat_ca_Giay_to.Text = "Chọn tất cả"
        Me.cbChon_tat_ca_Giay_to.UseVisualStyleBackColor = True
        '
        'grcGiayTo
        '
        Me.grcGiayTo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grcGiayTo.Location = New System.Drawing.Point(0, 28)
        Me.grcGiayTo.MainView = Me.grvGiayTo
        Me.grcGiayTo.Name = "grcGiayTo"
        Me.grcGiayTo.Size = New System.Drawing.Size(466, 301)
        Me.grcGiayTo.TabIndex = 7
        Me.grcGiayTo.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvGiayTo})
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
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(918, 19)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(68, 18)
        Me.Label40.TabIndex = 6
        Me.Label40.Text = "Điểm kv:"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label40.Visible = False
        '
        'txtHoa
        '
        Me.txtHoa.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtHoa.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.txtHoa.ForeColor = System.Drawing.Color.Navy
        Me.txtHoa.Location = New System.Drawing.Point(984, 14)
        Me.txtHoa.MaxLength = 4
        Me.txtHoa.Name = "txtHoa"
        Me.txtHoa.Size = New System.Drawing.Size(32, 23)
        Me.txtHoa.TabIndex = 7
        Me.txtHoa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtHoa.Visible = False
        '
        'frmDangKyTuyenSinh
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1129, 635)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.ckBan_Sao)
        Me.Controls.Add(Me.btThemXaPhuong)
        Me.Controls.Add(Me.txtPhuong)
        Me.Controls.Add(Me.txtM3)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.cmdRefresh)
        Me.Controls.Add(Me.txtM2)
        Me.Controls.Add(Me.txtEmail)
        Me.Controls.Add(Me.cmbId_nganh_NV2)
        Me.Controls.Add(Me.Label165)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.txtDiem_quy_doi_TN)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.lblMa_sv)
        Me.Controls.Add(Me.txtMa_ho_so)
        Me.Controls.Add(Me.cmdNguon_du_lieu)
        Me.Controls.Add(Me.txtHoa)
        Me.Controls.Add(Me.txtTong_diem_TN)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.txtNoiCap)
        Me.Controls.Add(Me.txtM4)
        Me.Controls.Add(Me.cmbNam)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblXa_phuong)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmDangKyTuyenSinh"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TIẾP NHẬN HỒ SƠ TUYỂN SINH"
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImgMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.pcAnh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage2.PerformLayout()
        CType(Me.grcGiayTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grvGiayTo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
