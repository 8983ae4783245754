<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmESS_HoSoSinhVien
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
        Me.trvLop = New DrariRex.TreeViewLop()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblSo_sv = New System.Windows.Forms.Label()
        Me.chkAll = New System.Windows.Forms.CheckBox()
        Me.grdDanhSach = New System.Windows.Forms.DataGridView()
        Me.colChon = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.colMa_sv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colHo_ten = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colNgay_sinh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colGioi_tinh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colTen_lop = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colDia_chi_tt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cmdLyLich = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdTheSV = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdTheSV_MatSau = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdClose = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.grdDanhSach, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'trvLop
        '
        Me.trvLop.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.trvLop.Location = New System.Drawing.Point(0, 2)
        Me.trvLop.Name = "trvLop"
        Me.trvLop.Size = New System.Drawing.Size(265, 590)
        '
        'Label1
        '
        Me.Label1.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(275, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(150, 20)
        Me.Label1.Text = "Tổng số sinh viên:"
        '
        'lblSo_sv
        '
        Me.lblSo_sv.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.lblSo_sv.BackColor = System.Drawing.Color.Transparent
        Me.lblSo_sv.Location = New System.Drawing.Point(430, 8)
        Me.lblSo_sv.Name = "lblSo_sv"
        Me.lblSo_sv.Size = New System.Drawing.Size(80, 20)
        Me.lblSo_sv.Text = "0"
        '
        'chkAll
        '
        Me.chkAll.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.chkAll.BackColor = System.Drawing.Color.Transparent
        Me.chkAll.Location = New System.Drawing.Point(560, 6)
        Me.chkAll.Name = "chkAll"
        Me.chkAll.Size = New System.Drawing.Size(120, 22)
        Me.chkAll.Text = "Chọn tất cả"
        '
        'grdDanhSach
        '
        Me.grdDanhSach.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdDanhSach.Location = New System.Drawing.Point(275, 32)
        Me.grdDanhSach.Name = "grdDanhSach"
        Me.grdDanhSach.Size = New System.Drawing.Size(715, 520)
        Me.grdDanhSach.AllowUserToAddRows = False
        Me.grdDanhSach.AllowUserToDeleteRows = False
        Me.grdDanhSach.AutoGenerateColumns = False
        Me.grdDanhSach.BackgroundColor = System.Drawing.Color.White
        Me.grdDanhSach.RowHeadersVisible = False
        Me.grdDanhSach.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdDanhSach.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colChon, Me.colMa_sv, Me.colHo_ten, Me.colNgay_sinh, Me.colGioi_tinh, Me.colTen_lop, Me.colDia_chi_tt})
        '
        'colChon
        '
        Me.colChon.DataPropertyName = "Chon"
        Me.colChon.HeaderText = "Chọn"
        Me.colChon.Name = "colChon"
        Me.colChon.Width = 50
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
        Me.colHo_ten.Width = 220
        Me.colHo_ten.ReadOnly = True
        '
        'colNgay_sinh
        '
        Me.colNgay_sinh.DataPropertyName = "Ngay_sinh"
        Me.colNgay_sinh.HeaderText = "Ngày sinh"
        Me.colNgay_sinh.Name = "colNgay_sinh"
        Me.colNgay_sinh.Width = 100
        Me.colNgay_sinh.ReadOnly = True
        Me.colNgay_sinh.DefaultCellStyle.Format = "dd/MM/yyyy"
        '
        'colGioi_tinh
        '
        Me.colGioi_tinh.DataPropertyName = "Gioi_tinh"
        Me.colGioi_tinh.HeaderText = "Giới tính"
        Me.colGioi_tinh.Name = "colGioi_tinh"
        Me.colGioi_tinh.Width = 80
        Me.colGioi_tinh.ReadOnly = True
        '
        'colTen_lop
        '
        Me.colTen_lop.DataPropertyName = "Ten_lop"
        Me.colTen_lop.HeaderText = "Lớp"
        Me.colTen_lop.Name = "colTen_lop"
        Me.colTen_lop.Width = 120
        Me.colTen_lop.ReadOnly = True
        '
        'colDia_chi_tt
        '
        Me.colDia_chi_tt.DataPropertyName = "Dia_chi_tt"
        Me.colDia_chi_tt.HeaderText = "Địa chỉ thường trú"
        Me.colDia_chi_tt.Name = "colDia_chi_tt"
        Me.colDia_chi_tt.Width = 220
        Me.colDia_chi_tt.ReadOnly = True
        '
        'cmdLyLich
        '
        Me.cmdLyLich.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.cmdLyLich.Location = New System.Drawing.Point(450, 560)
        Me.cmdLyLich.Name = "cmdLyLich"
        Me.cmdLyLich.Size = New System.Drawing.Size(120, 30)
        Me.cmdLyLich.Text = "Sơ lược lý lịch"
        '
        'cmdTheSV
        '
        Me.cmdTheSV.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.cmdTheSV.Location = New System.Drawing.Point(580, 560)
        Me.cmdTheSV.Name = "cmdTheSV"
        Me.cmdTheSV.Size = New System.Drawing.Size(95, 30)
        Me.cmdTheSV.Text = "In thẻ SV"
        '
        'cmdTheSV_MatSau
        '
        Me.cmdTheSV_MatSau.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.cmdTheSV_MatSau.Location = New System.Drawing.Point(685, 560)
        Me.cmdTheSV_MatSau.Name = "cmdTheSV_MatSau"
        Me.cmdTheSV_MatSau.Size = New System.Drawing.Size(95, 30)
        Me.cmdTheSV_MatSau.Text = "Mặt sau thẻ"
        '
        'cmdClose
        '
        Me.cmdClose.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.cmdClose.Location = New System.Drawing.Point(890, 560)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(100, 30)
        Me.cmdClose.Text = "Thoát"
        '
        'frmESS_HoSoSinhVien
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.trvLop)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblSo_sv)
        Me.Controls.Add(Me.chkAll)
        Me.Controls.Add(Me.grdDanhSach)
        Me.Controls.Add(Me.cmdLyLich)
        Me.Controls.Add(Me.cmdTheSV)
        Me.Controls.Add(Me.cmdTheSV_MatSau)
        Me.Controls.Add(Me.cmdClose)
        Me.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Name = "frmESS_HoSoSinhVien"
        Me.Text = "HO SO SINH VIEN"
        CType(Me.grdDanhSach, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents trvLop As DrariRex.TreeViewLop
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblSo_sv As System.Windows.Forms.Label
    Friend WithEvents chkAll As System.Windows.Forms.CheckBox
    Friend WithEvents grdDanhSach As System.Windows.Forms.DataGridView
    Friend WithEvents colChon As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colMa_sv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colHo_ten As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colNgay_sinh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colGioi_tinh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colTen_lop As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDia_chi_tt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmdLyLich As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdTheSV As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdTheSV_MatSau As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdClose As DevExpress.XtraEditors.SimpleButton
End Class
