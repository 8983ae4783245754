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
        NhanTren(Me.Label1, "Label1", New Point(5, 8), New Size(120, 20), "Số cán bộ lớp:")
        NhanTren(Me.lblSo_sv, "lblSo_sv", New Point(130, 8), New Size(80, 20), "0")
        LuoiSV(Me.grdThongKe, "grdThongKe", New Point(5, 32), New Size(990, 518))
        Me.grdThongKe.ReadOnly = True
        Me.grdThongKe.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colTen_lop, Me.colTen_khoa, Me.colMa_sv, Me.colHo_ten, Me.colNgay_sinh, Me.colChuc_danh, Me.colChuc_danh_kiem, Me.colNam_bat_dau})
        CotSV(Me.colTen_lop, "Ten_lop", "Lớp", 120)
        CotSV(Me.colTen_khoa, "Ten_khoa", "Khoa", 180)
        CotSV(Me.colMa_sv, "Ma_sv", "Mã SV", 100)
        CotSV(Me.colHo_ten, "Ho_ten", "Họ và tên", 200)
        CotSV(Me.colNgay_sinh, "Ngay_sinh", "Ngày sinh", 100, "dd/MM/yyyy")
        CotSV(Me.colChuc_danh, "Chuc_danh", "Chức danh", 140)
        CotSV(Me.colChuc_danh_kiem, "Chuc_danh_kiem", "Kiêm nhiệm", 140)
        CotSV(Me.colNam_bat_dau, "Nam_bat_dau", "Từ năm", 70)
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
