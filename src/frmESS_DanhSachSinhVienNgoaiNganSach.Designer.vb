<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmESS_DanhSachSinhVienNgoaiNganSach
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
        Me.chkNgoaiNganSach = New System.Windows.Forms.CheckBox()
        Me.grdDanhSach = New System.Windows.Forms.DataGridView()
        Me.colNgoai_ngan_sach = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.colMa_sv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colHo_ten = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colNgay_sinh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colTen_lop = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cmdSave = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdClose = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.grdDanhSach, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        CayTrai(Me.trvLop, "trvLop", New Point(0, 2), New Size(265, 590))
        NhanTren(Me.Label1, "Label1", New Point(275, 8), New Size(110, 20), "Số sinh viên:")
        NhanTren(Me.lblSo_sv, "lblSo_sv", New Point(390, 8), New Size(80, 20), "0")
        NhanTren(Me.chkNgoaiNganSach, "chkNgoaiNganSach", New Point(500, 6), New Size(300, 22), "Chỉ hiện sinh viên ngoài ngân sách")
        LuoiSV(Me.grdDanhSach, "grdDanhSach", New Point(275, 32), New Size(715, 520))
        Me.grdDanhSach.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colNgoai_ngan_sach, Me.colMa_sv, Me.colHo_ten, Me.colNgay_sinh, Me.colTen_lop})
        '
        'colNgoai_ngan_sach
        '
        Me.colNgoai_ngan_sach.DataPropertyName = "Ngoai_ngan_sach"
        Me.colNgoai_ngan_sach.HeaderText = "Ngoài ngân sách"
        Me.colNgoai_ngan_sach.Name = "colNgoai_ngan_sach"
        Me.colNgoai_ngan_sach.Width = 110
        CotSV(Me.colMa_sv, "Ma_sv", "Mã SV", 100)
        CotSV(Me.colHo_ten, "Ho_ten", "Họ và tên", 220)
        CotSV(Me.colNgay_sinh, "Ngay_sinh", "Ngày sinh", 100, "dd/MM/yyyy")
        CotSV(Me.colTen_lop, "Ten_lop", "Lớp", 120)
        '
        'cmdSave
        '
        Me.cmdSave.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.cmdSave.Location = New System.Drawing.Point(670, 560)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(100, 30)
        Me.cmdSave.Text = "Lưu"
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
        'frmESS_DanhSachSinhVienNgoaiNganSach
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.trvLop)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblSo_sv)
        Me.Controls.Add(Me.chkNgoaiNganSach)
        Me.Controls.Add(Me.grdDanhSach)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.cmdClose)
        Me.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Name = "frmESS_DanhSachSinhVienNgoaiNganSach"
        Me.Text = "DANH SACH SINH VIEN NGOAI NGAN SACH"
        CType(Me.grdDanhSach, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents trvLop As DrariRex.TreeViewLop
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblSo_sv As System.Windows.Forms.Label
    Friend WithEvents chkNgoaiNganSach As System.Windows.Forms.CheckBox
    Friend WithEvents grdDanhSach As System.Windows.Forms.DataGridView
    Friend WithEvents colNgoai_ngan_sach As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colMa_sv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colHo_ten As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colNgay_sinh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colTen_lop As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmdSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdClose As DevExpress.XtraEditors.SimpleButton
End Class
