<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEDU_XetHocBong
    Inherits System.Windows.Forms.Form

    ' State of the screen shared by the handlers.
    Private Loader As Boolean = False
    Private Filled_CmbID_phan_bo As Boolean = False
    Private dsID_lop As String = "0"
    Private dtDSSV As DataTable
    Private dtDiem As DataTable
    Private dtDaXet As DataTable
    Private dtChuaXet As DataTable
    Private dtDuDK As DataTable
    Private mQuy_hb As New ESS.Entity.Entity.QuyHocBongPhanBo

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.cmbHoc_ky = New System.Windows.Forms.ComboBox()
        Me.cmbNam_hoc = New System.Windows.Forms.ComboBox()
        Me.cmbID_he = New System.Windows.Forms.ComboBox()
        Me.cmbID_khoa = New System.Windows.Forms.ComboBox()
        Me.cmbID_quy = New System.Windows.Forms.ComboBox()
        Me.cmbID_quy_hb = New System.Windows.Forms.ComboBox()
        Me.txtSo_tc = New System.Windows.Forms.TextBox()
        Me.txtTong_soxuat = New System.Windows.Forms.TextBox()
        Me.txtSoxuat_con = New System.Windows.Forms.TextBox()
        Me.txtSo_sv = New System.Windows.Forms.TextBox()
        Me.lbTongTienPB = New System.Windows.Forms.Label()
        Me.lbTongChi = New System.Windows.Forms.Label()
        Me.lbSoXS = New System.Windows.Forms.Label()
        Me.lbSoGioi = New System.Windows.Forms.Label()
        Me.lbSoKha = New System.Windows.Forms.Label()
        Me.lbGhiChu = New System.Windows.Forms.Label()
        Me.lblNum_sv = New System.Windows.Forms.Label()
        Me.optDa_xet = New System.Windows.Forms.RadioButton()
        Me.optChua_xet = New System.Windows.Forms.RadioButton()
        Me.opt_DuDK = New System.Windows.Forms.RadioButton()
        Me.radThang4 = New System.Windows.Forms.RadioButton()
        Me.radThang5 = New System.Windows.Forms.RadioButton()
        Me.grpDanhSach = New System.Windows.Forms.GroupBox()
        Me.grpThang = New System.Windows.Forms.GroupBox()
        Me.grdView = New System.Windows.Forms.DataGridView()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.cmdProcess = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdXetHB_ThuCong = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdXoa = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdExport = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintAll = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdClose = New DevExpress.XtraEditors.SimpleButton()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.btnDanhSach = New DevExpress.XtraBars.BarButtonItem()
        Me.btnThongKeSL = New DevExpress.XtraBars.BarButtonItem()
        Me.btnBangThanhToan = New DevExpress.XtraBars.BarButtonItem()
        Me.Chon = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Ma_sv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ho_ten = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ngay_sinh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ten_lop = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ma_dt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Xep_loai_HT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Xep_loai_RL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Xep_loai_HB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBCHT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Diem_thuong = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBCHT_HB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBCHT10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBCHT10_HB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tong_diem_rl = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colSoMonDiemTPDuoi5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colSoMonDiemThiDuoi5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Dat_tien_do = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Xu_ly_ky_luat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.So_mon_no = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tong_so_tin_chi_dk = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.So_tien = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HB_CS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tong_tien = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.grdView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpDanhSach.SuspendLayout()
        Me.grpThang.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = False
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 21)
        Me.Label1.Text = "Học kỳ:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbHoc_ky
        '
        Me.cmbHoc_ky.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHoc_ky.Location = New System.Drawing.Point(70, 12)
        Me.cmbHoc_ky.Name = "cmbHoc_ky"
        Me.cmbHoc_ky.Size = New System.Drawing.Size(60, 21)
        Me.cmbHoc_ky.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = False
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(145, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 21)
        Me.Label2.Text = "Năm học:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbNam_hoc
        '
        Me.cmbNam_hoc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNam_hoc.Location = New System.Drawing.Point(208, 12)
        Me.cmbNam_hoc.Name = "cmbNam_hoc"
        Me.cmbNam_hoc.Size = New System.Drawing.Size(100, 21)
        Me.cmbNam_hoc.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = False
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(325, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 21)
        Me.Label3.Text = "Hệ:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbID_he
        '
        Me.cmbID_he.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbID_he.Location = New System.Drawing.Point(362, 12)
        Me.cmbID_he.Name = "cmbID_he"
        Me.cmbID_he.Size = New System.Drawing.Size(150, 21)
        Me.cmbID_he.TabIndex = 2
        '
        'Label9
        '
        Me.Label9.AutoSize = False
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(528, 12)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(45, 21)
        Me.Label9.Text = "Khoa:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbID_khoa
        '
        Me.cmbID_khoa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbID_khoa.Location = New System.Drawing.Point(575, 12)
        Me.cmbID_khoa.Name = "cmbID_khoa"
        Me.cmbID_khoa.Size = New System.Drawing.Size(180, 21)
        Me.cmbID_khoa.TabIndex = 3
        '
        'Label11
        '
        Me.Label11.AutoSize = False
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(772, 12)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(65, 21)
        Me.Label11.Text = "Loại quỹ:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbID_quy
        '
        Me.cmbID_quy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbID_quy.Location = New System.Drawing.Point(840, 12)
        Me.cmbID_quy.Name = "cmbID_quy"
        Me.cmbID_quy.Size = New System.Drawing.Size(200, 21)
        Me.cmbID_quy.TabIndex = 4
        '
        'Label13
        '
        Me.Label13.AutoSize = False
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Location = New System.Drawing.Point(12, 42)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(90, 21)
        Me.Label13.Text = "Quỹ học bổng:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbID_quy_hb
        '
        Me.cmbID_quy_hb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbID_quy_hb.Location = New System.Drawing.Point(105, 42)
        Me.cmbID_quy_hb.Name = "cmbID_quy_hb"
        Me.cmbID_quy_hb.Size = New System.Drawing.Size(450, 21)
        Me.cmbID_quy_hb.TabIndex = 5
        '
        'Label14
        '
        Me.Label14.AutoSize = False
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Location = New System.Drawing.Point(572, 42)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(70, 21)
        Me.Label14.Text = "Số tín chỉ:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSo_tc
        '
        Me.txtSo_tc.Location = New System.Drawing.Point(645, 42)
        Me.txtSo_tc.Name = "txtSo_tc"
        Me.txtSo_tc.Size = New System.Drawing.Size(50, 21)
        Me.txtSo_tc.TabIndex = 6
        Me.txtSo_tc.Text = "0"
        '
        'Label15
        '
        Me.Label15.AutoSize = False
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Location = New System.Drawing.Point(712, 42)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(85, 21)
        Me.Label15.Text = "Tổng số suất:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTong_soxuat
        '
        Me.txtTong_soxuat.Location = New System.Drawing.Point(800, 42)
        Me.txtTong_soxuat.Name = "txtTong_soxuat"
        Me.txtTong_soxuat.Size = New System.Drawing.Size(50, 21)
        Me.txtTong_soxuat.TabIndex = 7
        Me.txtTong_soxuat.Text = ""
        '
        'Label16
        '
        Me.Label16.AutoSize = False
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Location = New System.Drawing.Point(865, 42)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(40, 21)
        Me.Label16.Text = "Còn:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSoxuat_con
        '
        Me.txtSoxuat_con.Location = New System.Drawing.Point(905, 42)
        Me.txtSoxuat_con.Name = "txtSoxuat_con"
        Me.txtSoxuat_con.Size = New System.Drawing.Size(50, 21)
        Me.txtSoxuat_con.TabIndex = 8
        Me.txtSoxuat_con.Text = ""
        Me.txtSoxuat_con.ReadOnly = True
        '
        'Label4
        '
        Me.Label4.AutoSize = False
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(12, 72)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 21)
        Me.Label4.Text = "Ngân sách:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbTongTienPB
        '
        Me.lbTongTienPB.AutoSize = False
        Me.lbTongTienPB.BackColor = System.Drawing.Color.Transparent
        Me.lbTongTienPB.Location = New System.Drawing.Point(85, 72)
        Me.lbTongTienPB.Name = "lbTongTienPB"
        Me.lbTongTienPB.Size = New System.Drawing.Size(110, 21)
        Me.lbTongTienPB.Text = "0"
        Me.lbTongTienPB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbTongTienPB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lbTongTienPB.ForeColor = System.Drawing.Color.Maroon
        '
        'Label5
        '
        Me.Label5.AutoSize = False
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(200, 72)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(50, 21)
        Me.Label5.Text = "Đã chi:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbTongChi
        '
        Me.lbTongChi.AutoSize = False
        Me.lbTongChi.BackColor = System.Drawing.Color.Transparent
        Me.lbTongChi.Location = New System.Drawing.Point(252, 72)
        Me.lbTongChi.Name = "lbTongChi"
        Me.lbTongChi.Size = New System.Drawing.Size(110, 21)
        Me.lbTongChi.Text = "0"
        Me.lbTongChi.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbTongChi.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lbTongChi.ForeColor = System.Drawing.Color.Maroon
        '
        'Label6
        '
        Me.Label6.AutoSize = False
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(370, 72)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 21)
        Me.Label6.Text = "Xuất sắc:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbSoXS
        '
        Me.lbSoXS.AutoSize = False
        Me.lbSoXS.BackColor = System.Drawing.Color.Transparent
        Me.lbSoXS.Location = New System.Drawing.Point(432, 72)
        Me.lbSoXS.Name = "lbSoXS"
        Me.lbSoXS.Size = New System.Drawing.Size(40, 21)
        Me.lbSoXS.Text = "0"
        Me.lbSoXS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbSoXS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lbSoXS.ForeColor = System.Drawing.Color.Maroon
        '
        'Label7
        '
        Me.Label7.AutoSize = False
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(478, 72)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 21)
        Me.Label7.Text = "Giỏi:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbSoGioi
        '
        Me.lbSoGioi.AutoSize = False
        Me.lbSoGioi.BackColor = System.Drawing.Color.Transparent
        Me.lbSoGioi.Location = New System.Drawing.Point(520, 72)
        Me.lbSoGioi.Name = "lbSoGioi"
        Me.lbSoGioi.Size = New System.Drawing.Size(40, 21)
        Me.lbSoGioi.Text = "0"
        Me.lbSoGioi.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbSoGioi.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lbSoGioi.ForeColor = System.Drawing.Color.Maroon
        '
        'Label8
        '
        Me.Label8.AutoSize = False
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(566, 72)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(35, 21)
        Me.Label8.Text = "Khá:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbSoKha
        '
        Me.lbSoKha.AutoSize = False
        Me.lbSoKha.BackColor = System.Drawing.Color.Transparent
        Me.lbSoKha.Location = New System.Drawing.Point(603, 72)
        Me.lbSoKha.Name = "lbSoKha"
        Me.lbSoKha.Size = New System.Drawing.Size(40, 21)
        Me.lbSoKha.Text = "0"
        Me.lbSoKha.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbSoKha.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lbSoKha.ForeColor = System.Drawing.Color.Maroon
        '
        'Label10
        '
        Me.Label10.AutoSize = False
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(650, 72)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(45, 21)
        Me.Label10.Text = "Số SV:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSo_sv
        '
        Me.txtSo_sv.Location = New System.Drawing.Point(697, 72)
        Me.txtSo_sv.Name = "txtSo_sv"
        Me.txtSo_sv.Size = New System.Drawing.Size(50, 21)
        Me.txtSo_sv.TabIndex = 9
        Me.txtSo_sv.Text = ""
        Me.txtSo_sv.ReadOnly = True
        '
        'Label12
        '
        Me.Label12.AutoSize = False
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(760, 72)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(55, 21)
        Me.Label12.Text = "Số dòng:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNum_sv
        '
        Me.lblNum_sv.AutoSize = False
        Me.lblNum_sv.BackColor = System.Drawing.Color.Transparent
        Me.lblNum_sv.Location = New System.Drawing.Point(817, 72)
        Me.lblNum_sv.Name = "lblNum_sv"
        Me.lblNum_sv.Size = New System.Drawing.Size(50, 21)
        Me.lblNum_sv.Text = "0"
        Me.lblNum_sv.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNum_sv.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblNum_sv.ForeColor = System.Drawing.Color.Maroon
        '
        'lbGhiChu
        '
        Me.lbGhiChu.AutoSize = False
        Me.lbGhiChu.BackColor = System.Drawing.Color.Transparent
        Me.lbGhiChu.Location = New System.Drawing.Point(875, 72)
        Me.lbGhiChu.Name = "lbGhiChu"
        Me.lbGhiChu.Size = New System.Drawing.Size(180, 21)
        Me.lbGhiChu.Text = ""
        Me.lbGhiChu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grpDanhSach
        '
        Me.grpDanhSach.BackColor = System.Drawing.Color.Transparent
        Me.grpDanhSach.Controls.Add(Me.optDa_xet)
        Me.grpDanhSach.Controls.Add(Me.optChua_xet)
        Me.grpDanhSach.Controls.Add(Me.opt_DuDK)
        Me.grpDanhSach.Location = New System.Drawing.Point(12, 98)
        Me.grpDanhSach.Name = "grpDanhSach"
        Me.grpDanhSach.Size = New System.Drawing.Size(420, 42)
        Me.grpDanhSach.TabStop = False
        Me.grpDanhSach.Text = "Danh sách"
        '
        'optDa_xet
        '
        Me.optDa_xet.Checked = True
        Me.optDa_xet.Location = New System.Drawing.Point(10, 16)
        Me.optDa_xet.Name = "optDa_xet"
        Me.optDa_xet.Size = New System.Drawing.Size(125, 20)
        Me.optDa_xet.Text = "Đạt học bổng"
        '
        'optChua_xet
        '
        Me.optChua_xet.Checked = False
        Me.optChua_xet.Location = New System.Drawing.Point(150, 16)
        Me.optChua_xet.Name = "optChua_xet"
        Me.optChua_xet.Size = New System.Drawing.Size(125, 20)
        Me.optChua_xet.Text = "Chưa đạt"
        '
        'opt_DuDK
        '
        Me.opt_DuDK.Checked = False
        Me.opt_DuDK.Location = New System.Drawing.Point(280, 16)
        Me.opt_DuDK.Name = "opt_DuDK"
        Me.opt_DuDK.Size = New System.Drawing.Size(125, 20)
        Me.opt_DuDK.Text = "Đủ điều kiện"
        '
        'grpThang
        '
        Me.grpThang.BackColor = System.Drawing.Color.Transparent
        Me.grpThang.Controls.Add(Me.radThang4)
        Me.grpThang.Controls.Add(Me.radThang5)
        Me.grpThang.Location = New System.Drawing.Point(440, 98)
        Me.grpThang.Name = "grpThang"
        Me.grpThang.Size = New System.Drawing.Size(240, 42)
        Me.grpThang.TabStop = False
        Me.grpThang.Text = "Sắp xếp theo"
        '
        'radThang4
        '
        Me.radThang4.Checked = False
        Me.radThang4.Location = New System.Drawing.Point(10, 16)
        Me.radThang4.Name = "radThang4"
        Me.radThang4.Size = New System.Drawing.Size(105, 20)
        Me.radThang4.Text = "Điểm hệ 4"
        '
        'radThang5
        '
        Me.radThang5.Checked = True
        Me.radThang5.Location = New System.Drawing.Point(120, 16)
        Me.radThang5.Name = "radThang5"
        Me.radThang5.Size = New System.Drawing.Size(105, 20)
        Me.radThang5.Text = "Điểm hệ 10"
        '
        'grdView
        '
        Me.grdView.AllowUserToAddRows = False
        Me.grdView.AllowUserToDeleteRows = False
        Me.grdView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdView.BackgroundColor = System.Drawing.Color.White
        Me.grdView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Chon, Me.Ma_sv, Me.Ho_ten, Me.Ngay_sinh, Me.Ten_lop, Me.Ma_dt, Me.Xep_loai_HT, Me.Xep_loai_RL, Me.Xep_loai_HB, Me.TBCHT, Me.Diem_thuong, Me.TBCHT_HB, Me.TBCHT10, Me.TBCHT10_HB, Me.Tong_diem_rl, Me.colSoMonDiemTPDuoi5, Me.colSoMonDiemThiDuoi5, Me.Dat_tien_do, Me.Xu_ly_ky_luat, Me.So_mon_no, Me.Tong_so_tin_chi_dk, Me.So_tien, Me.HB_CS, Me.Tong_tien})
        Me.grdView.Location = New System.Drawing.Point(12, 146)
        Me.grdView.Name = "grdView"
        Me.grdView.ReadOnly = True
        Me.grdView.Size = New System.Drawing.Size(1056, 430)
        Me.grdView.TabIndex = 10
        '
        'Chon
        '
        Me.Chon.DataPropertyName = "Chon"
        Me.Chon.HeaderText = "Chọn"
        Me.Chon.Name = "Chon"
        Me.Chon.Width = 40
        Me.Chon.Visible = False
        '
        'Ma_sv
        '
        Me.Ma_sv.DataPropertyName = "Ma_sv"
        Me.Ma_sv.HeaderText = "Mã SV"
        Me.Ma_sv.Name = "Ma_sv"
        Me.Ma_sv.Width = 80
        '
        'Ho_ten
        '
        Me.Ho_ten.DataPropertyName = "Ho_ten"
        Me.Ho_ten.HeaderText = "Họ tên"
        Me.Ho_ten.Name = "Ho_ten"
        Me.Ho_ten.Width = 160
        '
        'Ngay_sinh
        '
        Me.Ngay_sinh.DataPropertyName = "Ngay_sinh"
        Me.Ngay_sinh.HeaderText = "Ngày sinh"
        Me.Ngay_sinh.Name = "Ngay_sinh"
        Me.Ngay_sinh.Width = 80
        Me.Ngay_sinh.DefaultCellStyle.Format = "dd/MM/yyyy"
        '
        'Ten_lop
        '
        Me.Ten_lop.DataPropertyName = "Ten_lop"
        Me.Ten_lop.HeaderText = "Lớp"
        Me.Ten_lop.Name = "Ten_lop"
        Me.Ten_lop.Width = 90
        '
        'Ma_dt
        '
        Me.Ma_dt.DataPropertyName = "Ma_dt"
        Me.Ma_dt.HeaderText = "Đối tượng"
        Me.Ma_dt.Name = "Ma_dt"
        Me.Ma_dt.Width = 90
        '
        'Xep_loai_HT
        '
        Me.Xep_loai_HT.DataPropertyName = "Xep_loai_HT"
        Me.Xep_loai_HT.HeaderText = "XL học tập"
        Me.Xep_loai_HT.Name = "Xep_loai_HT"
        Me.Xep_loai_HT.Width = 80
        '
        'Xep_loai_RL
        '
        Me.Xep_loai_RL.DataPropertyName = "Xep_loai_RL"
        Me.Xep_loai_RL.HeaderText = "XL rèn luyện"
        Me.Xep_loai_RL.Name = "Xep_loai_RL"
        Me.Xep_loai_RL.Width = 80
        '
        'Xep_loai_HB
        '
        Me.Xep_loai_HB.DataPropertyName = "Xep_loai_HB"
        Me.Xep_loai_HB.HeaderText = "Loại HB"
        Me.Xep_loai_HB.Name = "Xep_loai_HB"
        Me.Xep_loai_HB.Width = 70
        '
        'TBCHT
        '
        Me.TBCHT.DataPropertyName = "TBCHT"
        Me.TBCHT.HeaderText = "TBCHT"
        Me.TBCHT.Name = "TBCHT"
        Me.TBCHT.Width = 60
        Me.TBCHT.Visible = False
        '
        'Diem_thuong
        '
        Me.Diem_thuong.DataPropertyName = "Diem_thuong"
        Me.Diem_thuong.HeaderText = "Điểm thưởng"
        Me.Diem_thuong.Name = "Diem_thuong"
        Me.Diem_thuong.Width = 60
        Me.Diem_thuong.Visible = False
        '
        'TBCHT_HB
        '
        Me.TBCHT_HB.DataPropertyName = "TBCHT_HB"
        Me.TBCHT_HB.HeaderText = "TBCHT HB"
        Me.TBCHT_HB.Name = "TBCHT_HB"
        Me.TBCHT_HB.Width = 60
        Me.TBCHT_HB.Visible = False
        '
        'TBCHT10
        '
        Me.TBCHT10.DataPropertyName = "TBCHT10"
        Me.TBCHT10.HeaderText = "TBC học tập"
        Me.TBCHT10.Name = "TBCHT10"
        Me.TBCHT10.Width = 70
        '
        'TBCHT10_HB
        '
        Me.TBCHT10_HB.DataPropertyName = "TBCHT10_HB"
        Me.TBCHT10_HB.HeaderText = "TBCHT10 HB"
        Me.TBCHT10_HB.Name = "TBCHT10_HB"
        Me.TBCHT10_HB.Width = 60
        Me.TBCHT10_HB.Visible = False
        '
        'Tong_diem_rl
        '
        Me.Tong_diem_rl.DataPropertyName = "Tong_diem_rl"
        Me.Tong_diem_rl.HeaderText = "Điểm RL"
        Me.Tong_diem_rl.Name = "Tong_diem_rl"
        Me.Tong_diem_rl.Width = 60
        '
        'colSoMonDiemTPDuoi5
        '
        Me.colSoMonDiemTPDuoi5.DataPropertyName = "So_mon_diem_TP_duoi5"
        Me.colSoMonDiemTPDuoi5.HeaderText = "Số môn điểm KT < 5"
        Me.colSoMonDiemTPDuoi5.Name = "colSoMonDiemTPDuoi5"
        Me.colSoMonDiemTPDuoi5.Width = 60
        Me.colSoMonDiemTPDuoi5.Visible = False
        '
        'colSoMonDiemThiDuoi5
        '
        Me.colSoMonDiemThiDuoi5.DataPropertyName = "So_mon_diem_thi_duoi5"
        Me.colSoMonDiemThiDuoi5.HeaderText = "Số môn điểm thi < 5"
        Me.colSoMonDiemThiDuoi5.Name = "colSoMonDiemThiDuoi5"
        Me.colSoMonDiemThiDuoi5.Width = 60
        Me.colSoMonDiemThiDuoi5.Visible = False
        '
        'Dat_tien_do
        '
        Me.Dat_tien_do.DataPropertyName = "Dat_tien_do"
        Me.Dat_tien_do.HeaderText = "Đạt tiến độ"
        Me.Dat_tien_do.Name = "Dat_tien_do"
        Me.Dat_tien_do.Width = 60
        Me.Dat_tien_do.Visible = False
        '
        'Xu_ly_ky_luat
        '
        Me.Xu_ly_ky_luat.DataPropertyName = "Xu_ly_ky_luat"
        Me.Xu_ly_ky_luat.HeaderText = "Kỷ luật"
        Me.Xu_ly_ky_luat.Name = "Xu_ly_ky_luat"
        Me.Xu_ly_ky_luat.Width = 80
        Me.Xu_ly_ky_luat.Visible = False
        '
        'So_mon_no
        '
        Me.So_mon_no.DataPropertyName = "So_mon_no"
        Me.So_mon_no.HeaderText = "Số môn nợ"
        Me.So_mon_no.Name = "So_mon_no"
        Me.So_mon_no.Width = 60
        Me.So_mon_no.Visible = False
        '
        'Tong_so_tin_chi_dk
        '
        Me.Tong_so_tin_chi_dk.DataPropertyName = "Tong_so_tin_chi_dk"
        Me.Tong_so_tin_chi_dk.HeaderText = "Số TC"
        Me.Tong_so_tin_chi_dk.Name = "Tong_so_tin_chi_dk"
        Me.Tong_so_tin_chi_dk.Width = 50
        Me.Tong_so_tin_chi_dk.Visible = False
        '
        'So_tien
        '
        Me.So_tien.DataPropertyName = "So_tien"
        Me.So_tien.HeaderText = "Số tiền HB"
        Me.So_tien.Name = "So_tien"
        Me.So_tien.Width = 90
        Me.So_tien.DefaultCellStyle.Format = "#,##0"
        '
        'HB_CS
        '
        Me.HB_CS.DataPropertyName = "HB_CS"
        Me.HB_CS.HeaderText = "HB chính sách"
        Me.HB_CS.Name = "HB_CS"
        Me.HB_CS.Width = 80
        Me.HB_CS.DefaultCellStyle.Format = "#,##0"
        Me.HB_CS.Visible = False
        '
        'Tong_tien
        '
        Me.Tong_tien.DataPropertyName = "Tong_tien"
        Me.Tong_tien.HeaderText = "Tổng tiền"
        Me.Tong_tien.Name = "Tong_tien"
        Me.Tong_tien.Width = 90
        Me.Tong_tien.DefaultCellStyle.Format = "#,##0"
        Me.Tong_tien.Visible = False
        Dim btnAnchor As System.Windows.Forms.AnchorStyles = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        '
        'cmdProcess
        '
        Me.cmdProcess.Location = New System.Drawing.Point(478, 585)
        Me.cmdProcess.Name = "cmdProcess"
        Me.cmdProcess.Size = New System.Drawing.Size(110, 28)
        Me.cmdProcess.TabIndex = 11
        Me.cmdProcess.Text = "Xét học bổng"
        '
        'cmdXetHB_ThuCong
        '
        Me.cmdXetHB_ThuCong.Location = New System.Drawing.Point(360, 585)
        Me.cmdXetHB_ThuCong.Name = "cmdXetHB_ThuCong"
        Me.cmdXetHB_ThuCong.Size = New System.Drawing.Size(110, 28)
        Me.cmdXetHB_ThuCong.TabIndex = 12
        Me.cmdXetHB_ThuCong.Text = "Xét thủ công"
        Me.cmdXetHB_ThuCong.Visible = False
        '
        'cmdXoa
        '
        Me.cmdXoa.Location = New System.Drawing.Point(300, 585)
        Me.cmdXoa.Name = "cmdXoa"
        Me.cmdXoa.Size = New System.Drawing.Size(50, 28)
        Me.cmdXoa.TabIndex = 13
        Me.cmdXoa.Text = "Xóa"
        Me.cmdXoa.Visible = False
        '
        'cmdExport
        '
        Me.cmdExport.Location = New System.Drawing.Point(596, 585)
        Me.cmdExport.Name = "cmdExport"
        Me.cmdExport.Size = New System.Drawing.Size(110, 28)
        Me.cmdExport.TabIndex = 14
        Me.cmdExport.Text = "Xuất Excel"
        '
        'btnPrintAll
        '
        Me.btnPrintAll.Location = New System.Drawing.Point(714, 585)
        Me.btnPrintAll.Name = "btnPrintAll"
        Me.btnPrintAll.Size = New System.Drawing.Size(110, 28)
        Me.btnPrintAll.TabIndex = 15
        Me.btnPrintAll.Text = "In danh sách"
        '
        'cmdClose
        '
        Me.cmdClose.Location = New System.Drawing.Point(958, 585)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(110, 28)
        Me.cmdClose.TabIndex = 16
        Me.cmdClose.Text = "Thoát"
        Me.cmdProcess.Anchor = btnAnchor
        Me.cmdXetHB_ThuCong.Anchor = btnAnchor
        Me.cmdXoa.Anchor = btnAnchor
        Me.cmdExport.Anchor = btnAnchor
        Me.btnPrintAll.Anchor = btnAnchor
        Me.cmdClose.Anchor = btnAnchor
        '
        'BarManager1
        '
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnDanhSach, Me.btnThongKeSL, Me.btnBangThanhToan})
        Me.BarManager1.MaxItemId = 3
        '
        'btnDanhSach
        '
        Me.btnDanhSach.Caption = "Danh sách đạt học bổng"
        Me.btnDanhSach.Id = 0
        Me.btnDanhSach.Name = "btnDanhSach"
        '
        'btnThongKeSL
        '
        Me.btnThongKeSL.Caption = "Thống kê số lượng"
        Me.btnThongKeSL.Id = 1
        Me.btnThongKeSL.Name = "btnThongKeSL"
        '
        'btnBangThanhToan
        '
        Me.btnBangThanhToan.Caption = "Bảng thanh toán"
        Me.btnBangThanhToan.Id = 2
        Me.btnBangThanhToan.Name = "btnBangThanhToan"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'frmEDU_XetHocBong
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1080, 622)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.cmbHoc_ky)
        Me.Controls.Add(Me.cmbNam_hoc)
        Me.Controls.Add(Me.cmbID_he)
        Me.Controls.Add(Me.cmbID_khoa)
        Me.Controls.Add(Me.cmbID_quy)
        Me.Controls.Add(Me.cmbID_quy_hb)
        Me.Controls.Add(Me.txtSo_tc)
        Me.Controls.Add(Me.txtTong_soxuat)
        Me.Controls.Add(Me.txtSoxuat_con)
        Me.Controls.Add(Me.txtSo_sv)
        Me.Controls.Add(Me.lbTongTienPB)
        Me.Controls.Add(Me.lbTongChi)
        Me.Controls.Add(Me.lbSoXS)
        Me.Controls.Add(Me.lbSoGioi)
        Me.Controls.Add(Me.lbSoKha)
        Me.Controls.Add(Me.lbGhiChu)
        Me.Controls.Add(Me.lblNum_sv)
        Me.Controls.Add(Me.grpDanhSach)
        Me.Controls.Add(Me.grpThang)
        Me.Controls.Add(Me.grdView)
        Me.Controls.Add(Me.cmdProcess)
        Me.Controls.Add(Me.cmdXetHB_ThuCong)
        Me.Controls.Add(Me.cmdXoa)
        Me.Controls.Add(Me.cmdExport)
        Me.Controls.Add(Me.btnPrintAll)
        Me.Controls.Add(Me.cmdClose)
        Me.KeyPreview = True
        Me.Name = "frmEDU_XetHocBong"
        Me.Text = "Xét học bổng"
        CType(Me.grdView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpDanhSach.ResumeLayout(False)
        Me.grpThang.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cmbHoc_ky As System.Windows.Forms.ComboBox
    Friend WithEvents cmbNam_hoc As System.Windows.Forms.ComboBox
    Friend WithEvents cmbID_he As System.Windows.Forms.ComboBox
    Friend WithEvents cmbID_khoa As System.Windows.Forms.ComboBox
    Friend WithEvents cmbID_quy As System.Windows.Forms.ComboBox
    Friend WithEvents cmbID_quy_hb As System.Windows.Forms.ComboBox
    Friend WithEvents txtTong_soxuat As System.Windows.Forms.TextBox
    Friend WithEvents txtSoxuat_con As System.Windows.Forms.TextBox
    Friend WithEvents txtSo_sv As System.Windows.Forms.TextBox
    Friend WithEvents lbSoXS As System.Windows.Forms.Label
    Friend WithEvents lbSoGioi As System.Windows.Forms.Label
    Friend WithEvents lbSoKha As System.Windows.Forms.Label
    Friend WithEvents lblNum_sv As System.Windows.Forms.Label
    Friend WithEvents optDa_xet As System.Windows.Forms.RadioButton
    Friend WithEvents optChua_xet As System.Windows.Forms.RadioButton
    Friend WithEvents opt_DuDK As System.Windows.Forms.RadioButton
    Friend WithEvents radThang4 As System.Windows.Forms.RadioButton
    Friend WithEvents radThang5 As System.Windows.Forms.RadioButton
    Friend WithEvents grpDanhSach As System.Windows.Forms.GroupBox
    Friend WithEvents grpThang As System.Windows.Forms.GroupBox
    Friend WithEvents grdView As System.Windows.Forms.DataGridView
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents cmdProcess As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdXetHB_ThuCong As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdXoa As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdExport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
End Class
