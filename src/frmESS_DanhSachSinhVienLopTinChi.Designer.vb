<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmESS_DanhSachSinhVienLopTinChi
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbHoc_ky = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbNam_hoc = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtTen_lop_tc = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtTen_mon_hoc = New System.Windows.Forms.TextBox()
        Me.cmdAddLop = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdDeleteLop = New DevExpress.XtraEditors.SimpleButton()
        Me.grdLopTinChi = New System.Windows.Forms.DataGridView()
        Me.colTen_lop_tc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colTen_mon_hoc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colSo_sv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtMa_sv = New System.Windows.Forms.TextBox()
        Me.cmdAddSV = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdDeleteSV = New DevExpress.XtraEditors.SimpleButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblSo_sv = New System.Windows.Forms.Label()
        Me.grdSinhVien = New System.Windows.Forms.DataGridView()
        Me.colMa_sv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colHo_ten = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colNgay_sinh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colGioi_tinh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colTen_lop = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cmdPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdClose = New DevExpress.XtraEditors.SimpleButton()
        Me.ErrPro = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.grdLopTinChi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdSinhVien, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(5, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 20)
        Me.Label1.Text = "Học kỳ"
        '
        'cmbHoc_ky
        '
        Me.cmbHoc_ky.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.cmbHoc_ky.Location = New System.Drawing.Point(60, 6)
        Me.cmbHoc_ky.Name = "cmbHoc_ky"
        Me.cmbHoc_ky.Size = New System.Drawing.Size(60, 24)
        Me.cmbHoc_ky.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label2
        '
        Me.Label2.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(130, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 20)
        Me.Label2.Text = "Năm học"
        '
        'cmbNam_hoc
        '
        Me.cmbNam_hoc.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.cmbNam_hoc.Location = New System.Drawing.Point(195, 6)
        Me.cmbNam_hoc.Name = "cmbNam_hoc"
        Me.cmbNam_hoc.Size = New System.Drawing.Size(110, 24)
        Me.cmbNam_hoc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label3
        '
        Me.Label3.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(5, 45)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 20)
        Me.Label3.Text = "Lớp tín chỉ"
        '
        'txtTen_lop_tc
        '
        Me.txtTen_lop_tc.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.txtTen_lop_tc.Location = New System.Drawing.Point(95, 41)
        Me.txtTen_lop_tc.Name = "txtTen_lop_tc"
        Me.txtTen_lop_tc.Size = New System.Drawing.Size(120, 23)
        '
        'Label4
        '
        Me.Label4.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(225, 45)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 20)
        Me.Label4.Text = "Môn học"
        '
        'txtTen_mon_hoc
        '
        Me.txtTen_mon_hoc.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.txtTen_mon_hoc.Location = New System.Drawing.Point(285, 41)
        Me.txtTen_mon_hoc.Name = "txtTen_mon_hoc"
        Me.txtTen_mon_hoc.Size = New System.Drawing.Size(100, 23)
        '
        'cmdAddLop
        '
        Me.cmdAddLop.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.cmdAddLop.Location = New System.Drawing.Point(5, 72)
        Me.cmdAddLop.Name = "cmdAddLop"
        Me.cmdAddLop.Size = New System.Drawing.Size(100, 30)
        Me.cmdAddLop.Text = "Thêm lớp"
        '
        'cmdDeleteLop
        '
        Me.cmdDeleteLop.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.cmdDeleteLop.Location = New System.Drawing.Point(110, 72)
        Me.cmdDeleteLop.Name = "cmdDeleteLop"
        Me.cmdDeleteLop.Size = New System.Drawing.Size(100, 30)
        Me.cmdDeleteLop.Text = "Xóa lớp"
        '
        'grdLopTinChi
        '
        Me.grdLopTinChi.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.grdLopTinChi.Location = New System.Drawing.Point(5, 108)
        Me.grdLopTinChi.Name = "grdLopTinChi"
        Me.grdLopTinChi.Size = New System.Drawing.Size(390, 480)
        Me.grdLopTinChi.AllowUserToAddRows = False
        Me.grdLopTinChi.AllowUserToDeleteRows = False
        Me.grdLopTinChi.AutoGenerateColumns = False
        Me.grdLopTinChi.BackgroundColor = System.Drawing.Color.White
        Me.grdLopTinChi.RowHeadersVisible = False
        Me.grdLopTinChi.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdLopTinChi.ReadOnly = True
        Me.grdLopTinChi.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colTen_lop_tc, Me.colTen_mon_hoc, Me.colSo_sv})
        '
        'colTen_lop_tc
        '
        Me.colTen_lop_tc.DataPropertyName = "Ten_lop_tc"
        Me.colTen_lop_tc.HeaderText = "Lớp tín chỉ"
        Me.colTen_lop_tc.Name = "colTen_lop_tc"
        Me.colTen_lop_tc.Width = 120
        Me.colTen_lop_tc.ReadOnly = True
        '
        'colTen_mon_hoc
        '
        Me.colTen_mon_hoc.DataPropertyName = "Ten_mon_hoc"
        Me.colTen_mon_hoc.HeaderText = "Môn học"
        Me.colTen_mon_hoc.Name = "colTen_mon_hoc"
        Me.colTen_mon_hoc.Width = 190
        Me.colTen_mon_hoc.ReadOnly = True
        '
        'colSo_sv
        '
        Me.colSo_sv.DataPropertyName = "So_sv"
        Me.colSo_sv.HeaderText = "Số SV"
        Me.colSo_sv.Name = "colSo_sv"
        Me.colSo_sv.Width = 60
        Me.colSo_sv.ReadOnly = True
        '
        'Label5
        '
        Me.Label5.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(405, 45)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 20)
        Me.Label5.Text = "Mã sinh viên"
        '
        'txtMa_sv
        '
        Me.txtMa_sv.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.txtMa_sv.Location = New System.Drawing.Point(505, 41)
        Me.txtMa_sv.Name = "txtMa_sv"
        Me.txtMa_sv.Size = New System.Drawing.Size(140, 23)
        '
        'cmdAddSV
        '
        Me.cmdAddSV.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.cmdAddSV.Location = New System.Drawing.Point(655, 38)
        Me.cmdAddSV.Name = "cmdAddSV"
        Me.cmdAddSV.Size = New System.Drawing.Size(100, 30)
        Me.cmdAddSV.Text = "Thêm SV"
        '
        'cmdDeleteSV
        '
        Me.cmdDeleteSV.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.cmdDeleteSV.Location = New System.Drawing.Point(760, 38)
        Me.cmdDeleteSV.Name = "cmdDeleteSV"
        Me.cmdDeleteSV.Size = New System.Drawing.Size(100, 30)
        Me.cmdDeleteSV.Text = "Xóa SV"
        '
        'Label6
        '
        Me.Label6.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(405, 80)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 20)
        Me.Label6.Text = "Số sinh viên:"
        '
        'lblSo_sv
        '
        Me.lblSo_sv.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.lblSo_sv.BackColor = System.Drawing.Color.Transparent
        Me.lblSo_sv.Location = New System.Drawing.Point(505, 80)
        Me.lblSo_sv.Name = "lblSo_sv"
        Me.lblSo_sv.Size = New System.Drawing.Size(80, 20)
        Me.lblSo_sv.Text = "0"
        '
        'grdSinhVien
        '
        Me.grdSinhVien.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdSinhVien.Location = New System.Drawing.Point(405, 108)
        Me.grdSinhVien.Name = "grdSinhVien"
        Me.grdSinhVien.Size = New System.Drawing.Size(590, 440)
        Me.grdSinhVien.AllowUserToAddRows = False
        Me.grdSinhVien.AllowUserToDeleteRows = False
        Me.grdSinhVien.AutoGenerateColumns = False
        Me.grdSinhVien.BackgroundColor = System.Drawing.Color.White
        Me.grdSinhVien.RowHeadersVisible = False
        Me.grdSinhVien.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdSinhVien.ReadOnly = True
        Me.grdSinhVien.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colMa_sv, Me.colHo_ten, Me.colNgay_sinh, Me.colGioi_tinh, Me.colTen_lop})
        '
        'colMa_sv
        '
        Me.colMa_sv.DataPropertyName = "Ma_sv"
        Me.colMa_sv.HeaderText = "Mã SV"
        Me.colMa_sv.Name = "colMa_sv"
        Me.colMa_sv.Width = 100
        Me.colMa_sv.ReadOnly = True
        '
        'colHo_ten
        '
        Me.colHo_ten.DataPropertyName = "Ho_ten"
        Me.colHo_ten.HeaderText = "Họ và tên"
        Me.colHo_ten.Name = "colHo_ten"
        Me.colHo_ten.Width = 200
        Me.colHo_ten.ReadOnly = True
        '
        'colNgay_sinh
        '
        Me.colNgay_sinh.DataPropertyName = "Ngay_sinh"
        Me.colNgay_sinh.HeaderText = "Ngày sinh"
        Me.colNgay_sinh.Name = "colNgay_sinh"
        Me.colNgay_sinh.Width = 95
        Me.colNgay_sinh.ReadOnly = True
        Me.colNgay_sinh.DefaultCellStyle.Format = "dd/MM/yyyy"
        '
        'colGioi_tinh
        '
        Me.colGioi_tinh.DataPropertyName = "Gioi_tinh"
        Me.colGioi_tinh.HeaderText = "Giới tính"
        Me.colGioi_tinh.Name = "colGioi_tinh"
        Me.colGioi_tinh.Width = 70
        Me.colGioi_tinh.ReadOnly = True
        '
        'colTen_lop
        '
        Me.colTen_lop.DataPropertyName = "Ten_lop"
        Me.colTen_lop.HeaderText = "Lớp"
        Me.colTen_lop.Name = "colTen_lop"
        Me.colTen_lop.Width = 100
        Me.colTen_lop.ReadOnly = True
        '
        'cmdPrint
        '
        Me.cmdPrint.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.cmdPrint.Location = New System.Drawing.Point(780, 560)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(100, 30)
        Me.cmdPrint.Text = "In danh sách"
        '
        'cmdClose
        '
        Me.cmdClose.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.cmdClose.Location = New System.Drawing.Point(890, 560)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(100, 30)
        Me.cmdClose.Text = "Thoát"
        '
        'ErrPro
        '
        Me.ErrPro.ContainerControl = Me
        '
        'frmESS_DanhSachSinhVienLopTinChi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmbHoc_ky)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmbNam_hoc)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtTen_lop_tc)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtTen_mon_hoc)
        Me.Controls.Add(Me.cmdAddLop)
        Me.Controls.Add(Me.cmdDeleteLop)
        Me.Controls.Add(Me.grdLopTinChi)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtMa_sv)
        Me.Controls.Add(Me.cmdAddSV)
        Me.Controls.Add(Me.cmdDeleteSV)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lblSo_sv)
        Me.Controls.Add(Me.grdSinhVien)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.cmdClose)
        Me.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Name = "frmESS_DanhSachSinhVienLopTinChi"
        Me.Text = "QUAN LY LOP TIN CHI"
        CType(Me.grdLopTinChi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdSinhVien, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbHoc_ky As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbNam_hoc As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtTen_lop_tc As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtTen_mon_hoc As System.Windows.Forms.TextBox
    Friend WithEvents cmdAddLop As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdDeleteLop As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grdLopTinChi As System.Windows.Forms.DataGridView
    Friend WithEvents colTen_lop_tc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colTen_mon_hoc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colSo_sv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtMa_sv As System.Windows.Forms.TextBox
    Friend WithEvents cmdAddSV As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdDeleteSV As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblSo_sv As System.Windows.Forms.Label
    Friend WithEvents grdSinhVien As System.Windows.Forms.DataGridView
    Friend WithEvents colMa_sv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colHo_ten As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colNgay_sinh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colGioi_tinh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colTen_lop As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmdPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ErrPro As System.Windows.Forms.ErrorProvider
End Class
