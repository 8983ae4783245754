<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmESS_DanhSachVayVonNganHang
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
        Me.trvLop = New DrariRex.TreeViewLop()
        Me.grdDanhSach = New System.Windows.Forms.DataGridView()
        Me.colChon = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.colMa_sv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colHo_ten = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colNgay_sinh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colTen_lop = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colCMND = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colMa_so = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colNgay_cap_giay = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.chkChon_tat_ca = New System.Windows.Forms.CheckBox()
        Me.cmdPrint = New System.Windows.Forms.Button()
        Me.cmdExport = New System.Windows.Forms.Button()
        Me.cmdClose = New System.Windows.Forms.Button()
        CType(Me.grdDanhSach, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'trvLop
        '
        Me.trvLop.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.trvLop.BackColor = System.Drawing.Color.Transparent
        Me.trvLop.dtLop = Nothing
        Me.trvLop.Location = New System.Drawing.Point(0, 0)
        Me.trvLop.Name = "trvLop"
        Me.trvLop.Size = New System.Drawing.Size(250, 520)
        '
        'grdDanhSach
        '
        Me.grdDanhSach.AllowUserToAddRows = False
        Me.grdDanhSach.AllowUserToDeleteRows = False
        Me.grdDanhSach.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdDanhSach.AutoGenerateColumns = False
        Me.grdDanhSach.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colChon, Me.colMa_sv, Me.colHo_ten, Me.colNgay_sinh, Me.colTen_lop, Me.colCMND, Me.colMa_so, Me.colNgay_cap_giay})
        Me.grdDanhSach.Location = New System.Drawing.Point(256, 8)
        Me.grdDanhSach.Name = "grdDanhSach"
        Me.grdDanhSach.Size = New System.Drawing.Size(716, 468)
        '
        'colChon
        '
        Me.colChon.DataPropertyName = "Chon"
        Me.colChon.HeaderText = "Chọn"
        Me.colChon.Name = "colChon"
        Me.colChon.Width = 45
        '
        'colMa_sv
        '
        Me.colMa_sv.DataPropertyName = "Ma_sv"
        Me.colMa_sv.HeaderText = "Mã SV"
        Me.colMa_sv.Name = "colMa_sv"
        Me.colMa_sv.ReadOnly = True
        '
        'colHo_ten
        '
        Me.colHo_ten.DataPropertyName = "Ho_ten"
        Me.colHo_ten.HeaderText = "Họ và tên"
        Me.colHo_ten.Name = "colHo_ten"
        Me.colHo_ten.ReadOnly = True
        Me.colHo_ten.Width = 170
        '
        'colNgay_sinh
        '
        Me.colNgay_sinh.DataPropertyName = "Ngay_sinh"
        Me.colNgay_sinh.DefaultCellStyle.Format = "dd/MM/yyyy"
        Me.colNgay_sinh.HeaderText = "Ngày sinh"
        Me.colNgay_sinh.Name = "colNgay_sinh"
        Me.colNgay_sinh.ReadOnly = True
        Me.colNgay_sinh.Width = 80
        '
        'colTen_lop
        '
        Me.colTen_lop.DataPropertyName = "Ten_lop"
        Me.colTen_lop.HeaderText = "Lớp"
        Me.colTen_lop.Name = "colTen_lop"
        Me.colTen_lop.ReadOnly = True
        '
        'colCMND
        '
        Me.colCMND.DataPropertyName = "CMND"
        Me.colCMND.HeaderText = "CMND"
        Me.colCMND.Name = "colCMND"
        Me.colCMND.ReadOnly = True
        '
        'colMa_so
        '
        Me.colMa_so.DataPropertyName = "Ma_so"
        Me.colMa_so.HeaderText = "Số giấy XN"
        Me.colMa_so.Name = "colMa_so"
        Me.colMa_so.ReadOnly = True
        Me.colMa_so.Width = 80
        '
        'colNgay_cap_giay
        '
        Me.colNgay_cap_giay.DataPropertyName = "Ngay_cap_giay"
        Me.colNgay_cap_giay.DefaultCellStyle.Format = "dd/MM/yyyy"
        Me.colNgay_cap_giay.HeaderText = "Ngày cấp"
        Me.colNgay_cap_giay.Name = "colNgay_cap_giay"
        Me.colNgay_cap_giay.ReadOnly = True
        Me.colNgay_cap_giay.Width = 80
        '
        'chkChon_tat_ca
        '
        Me.chkChon_tat_ca.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkChon_tat_ca.BackColor = System.Drawing.Color.Transparent
        Me.chkChon_tat_ca.Location = New System.Drawing.Point(258, 486)
        Me.chkChon_tat_ca.Name = "chkChon_tat_ca"
        Me.chkChon_tat_ca.Size = New System.Drawing.Size(110, 22)
        Me.chkChon_tat_ca.Text = "Chọn tất cả"
        Me.chkChon_tat_ca.UseVisualStyleBackColor = False
        '
        'cmdPrint
        '
        Me.cmdPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdPrint.Location = New System.Drawing.Point(652, 484)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(140, 26)
        Me.cmdPrint.Text = "In giấy xác nhận vay vốn"
        '
        'cmdExport
        '
        Me.cmdExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdExport.Location = New System.Drawing.Point(800, 484)
        Me.cmdExport.Name = "cmdExport"
        Me.cmdExport.Size = New System.Drawing.Size(80, 26)
        Me.cmdExport.Text = "Xuất Excel"
        '
        'cmdClose
        '
        Me.cmdClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdClose.Location = New System.Drawing.Point(888, 484)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(84, 26)
        Me.cmdClose.Text = "Thoát"
        '
        'frmESS_DanhSachVayVonNganHang
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 520)
        Me.Controls.Add(Me.trvLop)
        Me.Controls.Add(Me.grdDanhSach)
        Me.Controls.Add(Me.chkChon_tat_ca)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.cmdExport)
        Me.Controls.Add(Me.cmdClose)
        Me.Name = "frmESS_DanhSachVayVonNganHang"
        Me.Text = "DANH SÁCH VAY VỐN NGÂN HÀNG"
        CType(Me.grdDanhSach, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents trvLop As DrariRex.TreeViewLop
    Friend WithEvents grdDanhSach As System.Windows.Forms.DataGridView
    Friend WithEvents colChon As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colMa_sv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colHo_ten As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colNgay_sinh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colTen_lop As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colCMND As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colMa_so As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colNgay_cap_giay As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents chkChon_tat_ca As System.Windows.Forms.CheckBox
    Friend WithEvents cmdPrint As System.Windows.Forms.Button
    Friend WithEvents cmdExport As System.Windows.Forms.Button
    Friend WithEvents cmdClose As System.Windows.Forms.Button
End Class
