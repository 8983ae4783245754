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
        NhanTren(Me.Label1, "Label1", New Point(5, 10), New Size(55, 20), "Học kỳ")
        '
        'cmbHoc_ky
        '
        Me.cmbHoc_ky.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.cmbHoc_ky.Location = New System.Drawing.Point(60, 6)
        Me.cmbHoc_ky.Name = "cmbHoc_ky"
        Me.cmbHoc_ky.Size = New System.Drawing.Size(60, 24)
        Me.cmbHoc_ky.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        NhanTren(Me.Label2, "Label2", New Point(130, 10), New Size(65, 20), "Năm học")
        '
        'cmbNam_hoc
        '
        Me.cmbNam_hoc.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.cmbNam_hoc.Location = New System.Drawing.Point(195, 6)
        Me.cmbNam_hoc.Name = "cmbNam_hoc"
        Me.cmbNam_hoc.Size = New System.Drawing.Size(110, 24)
        Me.cmbNam_hoc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        NhanTren(Me.Label3, "Label3", New Point(5, 45), New Size(90, 20), "Lớp tín chỉ")
        '
        'txtTen_lop_tc
        '
        Me.txtTen_lop_tc.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.txtTen_lop_tc.Location = New System.Drawing.Point(95, 41)
        Me.txtTen_lop_tc.Name = "txtTen_lop_tc"
        Me.txtTen_lop_tc.Size = New System.Drawing.Size(120, 23)
        NhanTren(Me.Label4, "Label4", New Point(225, 45), New Size(60, 20), "Môn học")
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
        CotSV(Me.colTen_lop_tc, "Ten_lop_tc", "Lớp tín chỉ", 120)
        CotSV(Me.colTen_mon_hoc, "Ten_mon_hoc", "Môn học", 190)
        CotSV(Me.colSo_sv, "So_sv", "Số SV", 60)
        NhanTren(Me.Label5, "Label5", New Point(405, 45), New Size(100, 20), "Mã sinh viên")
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
        NhanTren(Me.Label6, "Label6", New Point(405, 80), New Size(100, 20), "Số sinh viên:")
        NhanTren(Me.lblSo_sv, "lblSo_sv", New Point(505, 80), New Size(80, 20), "0")
        LuoiSV(Me.grdSinhVien, "grdSinhVien", New Point(405, 108), New Size(590, 440))
        Me.grdSinhVien.ReadOnly = True
        Me.grdSinhVien.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colMa_sv, Me.colHo_ten, Me.colNgay_sinh, Me.colGioi_tinh, Me.colTen_lop})
        CotSV(Me.colMa_sv, "Ma_sv", "Mã SV", 100)
        CotSV(Me.colHo_ten, "Ho_ten", "Họ và tên", 200)
        CotSV(Me.colNgay_sinh, "Ngay_sinh", "Ngày sinh", 95, "dd/MM/yyyy")
        CotSV(Me.colGioi_tinh, "Gioi_tinh", "Giới tính", 70)
        CotSV(Me.colTen_lop, "Ten_lop", "Lớp", 100)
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
