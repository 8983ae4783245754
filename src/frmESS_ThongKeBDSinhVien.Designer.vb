<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmESS_ThongKeBDSinhVien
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
        Me.lblSo_sv = New System.Windows.Forms.Label()
        Me.grdThongKe = New System.Windows.Forms.DataGridView()
        Me.colTen_lop = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colTen_khoa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colMa_sv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colHo_ten = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colNgay_sinh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colChuc_danh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colChuc_danh_kiem = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colNam_bat_dau = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cmdPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdClose = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.grdThongKe, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(5, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 20)
        Me.Label1.Text = "Số cán bộ lớp:"
        '
        'lblSo_sv
        '
        Me.lblSo_sv.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.lblSo_sv.BackColor = System.Drawing.Color.Transparent
        Me.lblSo_sv.Location = New System.Drawing.Point(130, 8)
        Me.lblSo_sv.Name = "lblSo_sv"
        Me.lblSo_sv.Size = New System.Drawing.Size(80, 20)
        Me.lblSo_sv.Text = "0"
        '
        'grdThongKe
        '
        Me.grdThongKe.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdThongKe.Location = New System.Drawing.Point(5, 32)
        Me.grdThongKe.Name = "grdThongKe"
        Me.grdThongKe.Size = New System.Drawing.Size(990, 518)
        Me.grdThongKe.AllowUserToAddRows = False
        Me.grdThongKe.AllowUserToDeleteRows = False
        Me.grdThongKe.AutoGenerateColumns = False
        Me.grdThongKe.BackgroundColor = System.Drawing.Color.White
        Me.grdThongKe.RowHeadersVisible = False
        Me.grdThongKe.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdThongKe.ReadOnly = True
        Me.grdThongKe.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colTen_lop, Me.colTen_khoa, Me.colMa_sv, Me.colHo_ten, Me.colNgay_sinh, Me.colChuc_danh, Me.colChuc_danh_kiem, Me.colNam_bat_dau})
        '
        'colTen_lop
        '
        Me.colTen_lop.DataPropertyName = "Ten_lop"
        Me.colTen_lop.HeaderText = "Lớp"
        Me.colTen_lop.Name = "colTen_lop"
        Me.colTen_lop.Width = 120
        Me.colTen_lop.ReadOnly = True
        '
        'colTen_khoa
        '
        Me.colTen_khoa.DataPropertyName = "Ten_khoa"
        Me.colTen_khoa.HeaderText = "Khoa"
        Me.colTen_khoa.Name = "colTen_khoa"
        Me.colTen_khoa.Width = 180
        Me.colTen_khoa.ReadOnly = True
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
        Me.colNgay_sinh.Width = 100
        Me.colNgay_sinh.ReadOnly = True
        Me.colNgay_sinh.DefaultCellStyle.Format = "dd/MM/yyyy"
        '
        'colChuc_danh
        '
        Me.colChuc_danh.DataPropertyName = "Chuc_danh"
        Me.colChuc_danh.HeaderText = "Chức danh"
        Me.colChuc_danh.Name = "colChuc_danh"
        Me.colChuc_danh.Width = 140
        Me.colChuc_danh.ReadOnly = True
        '
        'colChuc_danh_kiem
        '
        Me.colChuc_danh_kiem.DataPropertyName = "Chuc_danh_kiem"
        Me.colChuc_danh_kiem.HeaderText = "Kiêm nhiệm"
        Me.colChuc_danh_kiem.Name = "colChuc_danh_kiem"
        Me.colChuc_danh_kiem.Width = 140
        Me.colChuc_danh_kiem.ReadOnly = True
        '
        'colNam_bat_dau
        '
        Me.colNam_bat_dau.DataPropertyName = "Nam_bat_dau"
        Me.colNam_bat_dau.HeaderText = "Từ năm"
        Me.colNam_bat_dau.Name = "colNam_bat_dau"
        Me.colNam_bat_dau.Width = 70
        Me.colNam_bat_dau.ReadOnly = True
        '
        'cmdPrint
        '
        Me.cmdPrint.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.cmdPrint.Location = New System.Drawing.Point(780, 560)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(100, 30)
        Me.cmdPrint.Text = "In thống kê"
        '
        'cmdClose
        '
        Me.cmdClose.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.cmdClose.Location = New System.Drawing.Point(890, 560)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(100, 30)
        Me.cmdClose.Text = "Thoát"
        '
        'frmESS_ThongKeBDSinhVien
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblSo_sv)
        Me.Controls.Add(Me.grdThongKe)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.cmdClose)
        Me.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Name = "frmESS_ThongKeBDSinhVien"
        Me.Text = "THONG KE BAN DAI DIEN"
        CType(Me.grdThongKe, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblSo_sv As System.Windows.Forms.Label
    Friend WithEvents grdThongKe As System.Windows.Forms.DataGridView
    Friend WithEvents colTen_lop As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colTen_khoa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colMa_sv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colHo_ten As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colNgay_sinh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colChuc_danh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colChuc_danh_kiem As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colNam_bat_dau As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmdPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdClose As DevExpress.XtraEditors.SimpleButton
End Class
