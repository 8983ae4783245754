<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmESS_DanhSachLop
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
        Me.grdDanhSach = New System.Windows.Forms.DataGridView()
        Me.colMa_sv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colHo_ten = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colNgay_sinh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colGioi_tinh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colTen_lop = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colDia_chi_tt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cmdPrint = New DevExpress.XtraEditors.SimpleButton()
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
        Me.grdDanhSach.ReadOnly = True
        Me.grdDanhSach.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colMa_sv, Me.colHo_ten, Me.colNgay_sinh, Me.colGioi_tinh, Me.colTen_lop, Me.colDia_chi_tt})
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
        Me.colDia_chi_tt.Width = 260
        Me.colDia_chi_tt.ReadOnly = True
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
        'frmESS_DanhSachLop
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.trvLop)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblSo_sv)
        Me.Controls.Add(Me.grdDanhSach)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.cmdClose)
        Me.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Name = "frmESS_DanhSachLop"
        Me.Text = "DANH SACH LOP"
        CType(Me.grdDanhSach, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents trvLop As DrariRex.TreeViewLop
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblSo_sv As System.Windows.Forms.Label
    Friend WithEvents grdDanhSach As System.Windows.Forms.DataGridView
    Friend WithEvents colMa_sv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colHo_ten As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colNgay_sinh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colGioi_tinh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colTen_lop As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDia_chi_tt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmdPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdClose As DevExpress.XtraEditors.SimpleButton
End Class
