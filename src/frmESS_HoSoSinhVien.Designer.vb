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
        CayTrai(Me.trvLop, "trvLop", New Point(0, 2), New Size(265, 590))
        NhanTren(Me.Label1, "Label1", New Point(275, 8), New Size(150, 20), "Tổng số sinh viên:")
        NhanTren(Me.lblSo_sv, "lblSo_sv", New Point(430, 8), New Size(80, 20), "0")
        NhanTren(Me.chkAll, "chkAll", New Point(560, 6), New Size(120, 22), "Chọn tất cả")
        LuoiSV(Me.grdDanhSach, "grdDanhSach", New Point(275, 32), New Size(715, 520))
        Me.grdDanhSach.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colChon, Me.colMa_sv, Me.colHo_ten, Me.colNgay_sinh, Me.colGioi_tinh, Me.colTen_lop, Me.colDia_chi_tt})
        '
        'colChon
        '
        Me.colChon.DataPropertyName = "Chon"
        Me.colChon.HeaderText = "Chọn"
        Me.colChon.Name = "colChon"
        Me.colChon.Width = 50
        CotSV(Me.colMa_sv, "Ma_sv", "Mã SV", 100)
        CotSV(Me.colHo_ten, "Ho_ten", "Họ và tên", 220)
        CotSV(Me.colNgay_sinh, "Ngay_sinh", "Ngày sinh", 100, "dd/MM/yyyy")
        CotSV(Me.colGioi_tinh, "Gioi_tinh", "Giới tính", 80)
        CotSV(Me.colTen_lop, "Ten_lop", "Lớp", 120)
        CotSV(Me.colDia_chi_tt, "Dia_chi_tt", "Địa chỉ thường trú", 220)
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
