<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTongHopQuyetDinhThoiHoc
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.pnKhoa = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cbxKhoa = New System.Windows.Forms.ComboBox()
        Me.pnKhoaDT = New System.Windows.Forms.Panel()
        Me.cbxKhoaDT = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.pnSQD = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtSQD = New System.Windows.Forms.TextBox()
        Me.pnThoiGian = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.dtpDenNgay = New System.Windows.Forms.DateTimePicker()
        Me.dtpTuNgay = New System.Windows.Forms.DateTimePicker()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cbxHocKy = New System.Windows.Forms.ComboBox()
        Me.cbxNamHoc = New System.Windows.Forms.ComboBox()
        Me.cbxHinhThuc = New System.Windows.Forms.ComboBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnThoat = New DevExpress.XtraEditors.SimpleButton()
        Me.btnThongKeDL = New DevExpress.XtraEditors.SimpleButton()
        Me.btnInDS = New DevExpress.XtraEditors.SimpleButton()
        Me.btnTongHop = New DevExpress.XtraEditors.SimpleButton()
        Me.grcDanhSach = New DevExpress.XtraGrid.GridControl()
        Me.grvDanhSach = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ID_sv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Ma_sv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Ho_ten = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Ten_lop = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Khoa_hoc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Ngay_qd = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Hoc_ky = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Nam_hoc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.So_qd = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Loai_qd = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Ly_do = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chklistLoaiKiLuat = New System.Windows.Forms.CheckedListBox()
        Me.GroupBox1.SuspendLayout()
        Me.pnKhoa.SuspendLayout()
        Me.pnKhoaDT.SuspendLayout()
        Me.pnSQD.SuspendLayout()
        Me.pnThoiGian.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.grcDanhSach, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grvDanhSach, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chklistLoaiKiLuat)
        Me.GroupBox1.Controls.Add(Me.pnKhoa)
        Me.GroupBox1.Controls.Add(Me.pnKhoaDT)
        Me.GroupBox1.Controls.Add(Me.pnSQD)
        Me.GroupBox1.Controls.Add(Me.pnThoiGian)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.cbxHocKy)
        Me.GroupBox1.Controls.Add(Me.cbxNamHoc)
        Me.GroupBox1.Controls.Add(Me.cbxHinhThuc)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1226, 96)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Tổng hợp theo"
        '
        'pnKhoa
        '
        Me.pnKhoa.Controls.Add(Me.Label2)
        Me.pnKhoa.Controls.Add(Me.cbxKhoa)
        Me.pnKhoa.Location = New System.Drawing.Point(304, 52)
        Me.pnKhoa.Name = "pnKhoa"
        Me.pnKhoa.Size = New System.Drawing.Size(297, 32)
        Me.pnKhoa.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(3, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Khoa: "
        '
        'cbxKhoa
        '
        Me.cbxKhoa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxKhoa.FormattingEnabled = True
        Me.cbxKhoa.Location = New System.Drawing.Point(70, 0)
        Me.cbxKhoa.Name = "cbxKhoa"
        Me.cbxKhoa.Size = New System.Drawing.Size(224, 24)
        Me.cbxKhoa.TabIndex = 0
        '
        'pnKhoaDT
        '
        Me.pnKhoaDT.Controls.Add(Me.cbxKhoaDT)
        Me.pnKhoaDT.Controls.Add(Me.Label3)
        Me.pnKhoaDT.Location = New System.Drawing.Point(607, 52)
        Me.pnKhoaDT.Name = "pnKhoaDT"
        Me.pnKhoaDT.Size = New System.Drawing.Size(148, 32)
        Me.pnKhoaDT.TabIndex = 3
        '
        'cbxKhoaDT
        '
        Me.cbxKhoaDT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxKhoaDT.FormattingEnabled = True
        Me.cbxKhoaDT.Location = New System.Drawing.Point(70, 0)
        Me.cbxKhoaDT.Name = "cbxKhoaDT"
        Me.cbxKhoaDT.Size = New System.Drawing.Size(73, 24)
        Me.cbxKhoaDT.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(3, 3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 16)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Khóa: "
        '
        'pnSQD
        '
        Me.pnSQD.Controls.Add(Me.Label4)
        Me.pnSQD.Controls.Add(Me.txtSQD)
        Me.pnSQD.Location = New System.Drawing.Point(607, 14)
        Me.pnSQD.Name = "pnSQD"
        Me.pnSQD.Size = New System.Drawing.Size(209, 32)
        Me.pnSQD.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(0, 3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(50, 16)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Số qđ: "
        '
        'txtSQD
        '
        Me.txtSQD.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtSQD.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtSQD.Location = New System.Drawing.Point(70, 0)
        Me.txtSQD.Name = "txtSQD"
        Me.txtSQD.Size = New System.Drawing.Size(111, 23)
        Me.txtSQD.TabIndex = 2
        '
        'pnThoiGian
        '
        Me.pnThoiGian.Controls.Add(Me.Label6)
        Me.pnThoiGian.Controls.Add(Me.Label5)
        Me.pnThoiGian.Controls.Add(Me.dtpDenNgay)
        Me.pnThoiGian.Controls.Add(Me.dtpTuNgay)
        Me.pnThoiGian.Location = New System.Drawing.Point(761, 52)
        Me.pnThoiGian.Name = "pnThoiGian"
        Me.pnThoiGian.Size = New System.Drawing.Size(285, 32)
        Me.pnThoiGian.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(148, 3)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 16)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Đến: "
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(3, 3)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(33, 16)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Từ: "
        '
        'dtpDenNgay
        '
        Me.dtpDenNgay.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpDenNgay.Location = New System.Drawing.Point(189, 1)
        Me.dtpDenNgay.Name = "dtpDenNgay"
        Me.dtpDenNgay.Size = New System.Drawing.Size(90, 23)
        Me.dtpDenNgay.TabIndex = 0
        '
        'dtpTuNgay
        '
        Me.dtpTuNgay.AccessibleRole = System.Windows.Forms.AccessibleRole.Alert
        Me.dtpTuNgay.CalendarFont = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Document, CType(0, Byte))
        Me.dtpTuNgay.CalendarMonthBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dtpTuNgay.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpTuNgay.Location = New System.Drawing.Point(41, 1)
        Me.dtpTuNgay.Name = "dtpTuNgay"
        Me.dtpTuNgay.Size = New System.Drawing.Size(101, 23)
        Me.dtpTuNgay.TabIndex = 0
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(301, 25)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(54, 16)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Học kỳ: "
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(11, 25)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(67, 16)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Năm học: "
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 55)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(71, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Hình thức: "
        '
        'cbxHocKy
        '
        Me.cbxHocKy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxHocKy.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cbxHocKy.FormattingEnabled = True
        Me.cbxHocKy.Location = New System.Drawing.Point(374, 22)
        Me.cbxHocKy.Name = "cbxHocKy"
        Me.cbxHocKy.Size = New System.Drawing.Size(110, 24)
        Me.cbxHocKy.TabIndex = 0
        '
        'cbxNamHoc
        '
        Me.cbxNamHoc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxNamHoc.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cbxNamHoc.FormattingEnabled = True
        Me.cbxNamHoc.Location = New System.Drawing.Point(84, 22)
        Me.cbxNamHoc.Name = "cbxNamHoc"
        Me.cbxNamHoc.Size = New System.Drawing.Size(110, 24)
        Me.cbxNamHoc.TabIndex = 0
        '
        'cbxHinhThuc
        '
        Me.cbxHinhThuc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxHinhThuc.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cbxHinhThuc.FormattingEnabled = True
        Me.cbxHinhThuc.Location = New System.Drawing.Point(84, 52)
        Me.cbxHinhThuc.Name = "cbxHinhThuc"
        Me.cbxHinhThuc.Size = New System.Drawing.Size(206, 24)
        Me.cbxHinhThuc.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btnThoat)
        Me.Panel1.Controls.Add(Me.btnThongKeDL)
        Me.Panel1.Controls.Add(Me.btnInDS)
        Me.Panel1.Controls.Add(Me.btnTongHop)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 429)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1226, 43)
        Me.Panel1.TabIndex = 1
        '
        'btnThoat
        '
        Me.btnThoat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnThoat.Image = Global.DrariRex.My.Resources.Resources.quit1
        Me.btnThoat.Location = New System.Drawing.Point(1145, 6)
        Me.btnThoat.Name = "btnThoat"
        Me.btnThoat.Size = New System.Drawing.Size(69, 27)
        Me.btnThoat.TabIndex = 0
        Me.btnThoat.Text = "Thoát"
        '
        'btnThongKeDL
        '
        Me.btnThongKeDL.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnThongKeDL.Image = Global.DrariRex.My.Resources.Resources.print1
        Me.btnThongKeDL.Location = New System.Drawing.Point(935, 6)
        Me.btnThongKeDL.Name = "btnThongKeDL"
        Me.btnThongKeDL.Size = New System.Drawing.Size(99, 27)
        Me.btnThongKeDL.TabIndex = 0
        Me.btnThongKeDL.Text = "Thống kê"
        '
        'btnInDS
        '
        Me.btnInDS.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInDS.Image = Global.DrariRex.My.Resources.Resources.print1
        Me.btnInDS.Location = New System.Drawing.Point(1040, 6)
        Me.btnInDS.Name = "btnInDS"
        Me.btnInDS.Size = New System.Drawing.Size(99, 27)
        Me.btnInDS.TabIndex = 0
        Me.btnInDS.Text = "In danh sách"
        '
        'btnTongHop
        '
        Me.btnTongHop.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTongHop.Image = Global.DrariRex.My.Resources.Resources.Search
        Me.btnTongHop.Location = New System.Drawing.Point(842, 6)
        Me.btnTongHop.Name = "btnTongHop"
        Me.btnTongHop.Size = New System.Drawing.Size(87, 27)
        Me.btnTongHop.TabIndex = 0
        Me.btnTongHop.Text = "Tổng hợp"
        '
        'grcDanhSach
        '
        Me.grcDanhSach.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcDanhSach.Location = New System.Drawing.Point(0, 96)
        Me.grcDanhSach.MainView = Me.grvDanhSach
        Me.grcDanhSach.Name = "grcDanhSach"
        Me.grcDanhSach.Size = New System.Drawing.Size(1226, 333)
        Me.grcDanhSach.TabIndex = 2
        Me.grcDanhSach.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvDanhSach})
        '
        'grvDanhSach
        '
        Me.grvDanhSach.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.ID_sv, Me.Ma_sv, Me.Ho_ten, Me.Ten_lop, Me.Khoa_hoc, Me.Ngay_qd, Me.Hoc_ky, Me.Nam_hoc, Me.So_qd, Me.Loai_qd, Me.Ly_do})
        Me.grvDanhSach.GridControl = Me.grcDanhSach
        Me.grvDanhSach.Name = "grvDanhSach"
        Me.grvDanhSach.OptionsView.ShowGroupPanel = False
        Me.grvDanhSach.OptionsView.ShowViewCaption = True
        Me.grvDanhSach.ViewCaption = "Danh sách sinh viên"
        '
        'ID_sv
        '
        Me.ID_sv.Caption = "ID_sv"
        Me.ID_sv.FieldName = "ID_sv"
        Me.ID_sv.Name = "ID_sv"
        '
        'Ma_sv
        '
        Me.Ma_sv.Caption = "Mã sinh viên"
        Me.Ma_sv.FieldName = "Ma_sv"
        Me.Ma_sv.Name = "Ma_sv"
        Me.Ma_sv.OptionsColumn.FixedWidth = True
        Me.Ma_sv.OptionsColumn.ReadOnly = True
        Me.Ma_sv.Visible = True
        Me.Ma_sv.VisibleIndex = 0
        Me.Ma_sv.Width = 100
        '
        'Ho_ten
        '
        Me.Ho_ten.Caption = "Họ tên"
        Me.Ho_ten.FieldName = "Ho_ten"
        Me.Ho_ten.Name = "Ho_ten"
        Me.Ho_ten.OptionsColumn.FixedWidth = True
        Me.Ho_ten.OptionsColumn.ReadOnly = True
        Me.Ho_ten.Visible = True
        Me.Ho_ten.VisibleIndex = 1
        Me.Ho_ten.Width = 150
        '
        'Ten_lop
        '
        Me.Ten_lop.Caption = "Tên lớp"
        Me.Ten_lop.FieldName = "Ten_lop"
        Me.Ten_lop.Name = "Ten_lop"
        Me.Ten_lop.OptionsColumn.FixedWidth = True
        Me.Ten_lop.OptionsColumn.ReadOnly = True
        Me.Ten_lop.Visible = True
        Me.Ten_lop.VisibleIndex = 2
        Me.Ten_lop.Width = 150
        '
        'Khoa_hoc
        '
        Me.Khoa_hoc.Caption = "Khóa"
        Me.Khoa_hoc.FieldName = "Khoa_hoc"
        Me.Khoa_hoc.Name = "Khoa_hoc"
        Me.Khoa_hoc.Visible = True
        Me.Khoa_hoc.VisibleIndex = 3
        '
        'Ngay_qd
        '
        Me.Ngay_qd.Caption = "Ngày quyết định"
        Me.Ngay_qd.FieldName = "Ngay_qd"
        Me.Ngay_qd.Name = "Ngay_qd"
        Me.Ngay_qd.OptionsColumn.FixedWidth = True
        Me.Ngay_qd.OptionsColumn.ReadOnly = True
        Me.Ngay_qd.Visible = True
        Me.Ngay_qd.VisibleIndex = 6
        Me.Ngay_qd.Width = 150
        '
        'Hoc_ky
        '
        Me.Hoc_ky.Caption = "Học kỳ"
        Me.Hoc_ky.FieldName = "Hoc_ky"
        Me.Hoc_ky.Name = "Hoc_ky"
        Me.Hoc_ky.OptionsColumn.ReadOnly = True
        Me.Hoc_ky.Visible = True
        Me.Hoc_ky.VisibleIndex = 7
        Me.Hoc_ky.Width = 50
        '
        'Nam_hoc
        '
        Me.Nam_hoc.Caption = "Năm học"
        Me.Nam_hoc.FieldName = "Nam_hoc"
        Me.Nam_hoc.Name = "Nam_hoc"
        Me.Nam_hoc.OptionsColumn.FixedWidth = True
        Me.Nam_hoc.OptionsColumn.ReadOnly = True
        Me.Nam_hoc.Visible = True
        Me.Nam_hoc.VisibleIndex = 8
        '
        'So_qd
        '
        Me.So_qd.Caption = "Số quyết định"
        Me.So_qd.FieldName = "So_qd"
        Me.So_qd.Name = "So_qd"
        Me.So_qd.OptionsColumn.FixedWidth = True
        Me.So_qd.OptionsColumn.ReadOnly = True
        Me.So_qd.Visible = True
        Me.So_qd.VisibleIndex = 5
        Me.So_qd.Width = 100
        '
        'Loai_qd
        '
        Me.Loai_qd.Caption = "Loại quyết định"
        Me.Loai_qd.FieldName = "Trang_thai_bao_luu"
        Me.Loai_qd.Name = "Loai_qd"
        Me.Loai_qd.OptionsColumn.ReadOnly = True
        Me.Loai_qd.Visible = True
        Me.Loai_qd.VisibleIndex = 4
        Me.Loai_qd.Width = 100
        '
        'Ly_do
        '
        Me.Ly_do.Caption = "Lý do"
        Me.Ly_do.FieldName = "Ly_do"
        Me.Ly_do.Name = "Ly_do"
        Me.Ly_do.OptionsColumn.ReadOnly = True
        Me.Ly_do.Visible = True
        Me.Ly_do.VisibleIndex = 9
        Me.Ly_do.Width = 341
        '
        'chklistLoaiKiLuat
        '
        Me.chklistLoaiKiLuat.BackColor = System.Drawing.SystemColors.Control
        Me.chklistLoaiKiLuat.FormattingEnabled = True
        Me.chklistLoaiKiLuat.Items.AddRange(New Object() {"Bảo lưu", "Xét học tiếp", "Chuyển trường", "Xét học tiếp"})
        Me.chklistLoaiKiLuat.Location = New System.Drawing.Point(1103, 14)
        Me.chklistLoaiKiLuat.Name = "chklistLoaiKiLuat"
        Me.chklistLoaiKiLuat.Size = New System.Drawing.Size(120, 76)
        Me.chklistLoaiKiLuat.TabIndex = 4
        Me.chklistLoaiKiLuat.Visible = False
        '
        'frmTongHopQuyetDinhThoiHoc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1226, 472)
        Me.Controls.Add(Me.grcDanhSach)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmTongHopQuyetDinhThoiHoc"
        Me.Text = "frmTongHopQuyetDinhThoiHoc"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.pnKhoa.ResumeLayout(False)
        Me.pnKhoa.PerformLayout()
        Me.pnKhoaDT.ResumeLayout(False)
        Me.pnKhoaDT.PerformLayout()
        Me.pnSQD.ResumeLayout(False)
        Me.pnSQD.PerformLayout()
        Me.pnThoiGian.ResumeLayout(False)
        Me.pnThoiGian.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.grcDanhSach, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grvDanhSach, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents grcDanhSach As DevExpress.XtraGrid.GridControl
    Friend WithEvents grvDanhSach As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cbxHinhThuc As System.Windows.Forms.ComboBox
    Friend WithEvents txtSQD As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cbxKhoaDT As System.Windows.Forms.ComboBox
    Friend WithEvents cbxKhoa As System.Windows.Forms.ComboBox
    Friend WithEvents btnThoat As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnInDS As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnTongHop As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pnKhoa As System.Windows.Forms.Panel
    Friend WithEvents pnSQD As System.Windows.Forms.Panel
    Friend WithEvents pnKhoaDT As System.Windows.Forms.Panel
    Friend WithEvents pnThoiGian As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents dtpDenNgay As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpTuNgay As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cbxNamHoc As System.Windows.Forms.ComboBox
    Friend WithEvents ID_sv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Ma_sv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Ho_ten As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Ngay_qd As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents So_qd As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Hoc_ky As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Nam_hoc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Ly_do As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Loai_qd As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Ten_lop As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cbxHocKy As System.Windows.Forms.ComboBox
    Friend WithEvents Khoa_hoc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnThongKeDL As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chklistLoaiKiLuat As System.Windows.Forms.CheckedListBox
End Class
