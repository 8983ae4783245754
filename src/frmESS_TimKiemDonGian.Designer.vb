<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmESS_TimKiemDonGian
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
        Me.txtTu_khoa = New System.Windows.Forms.TextBox()
        Me.cmdSearch = New DevExpress.XtraEditors.SimpleButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblSo_sv = New System.Windows.Forms.Label()
        Me.grdKetQua = New System.Windows.Forms.DataGridView()
        Me.colMa_sv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colHo_ten = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colNgay_sinh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colGioi_tinh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colTen_lop = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colTen_he = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colChuyen_nganh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colDia_chi_tt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cmdClose = New DevExpress.XtraEditors.SimpleButton()
        Me.ErrPro = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.grdKetQua, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        NhanTren(Me.Label1, "Label1", New Point(5, 10), New Size(170, 20), "Mã hoặc tên sinh viên:")
        '
        'txtTu_khoa
        '
        Me.txtTu_khoa.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.txtTu_khoa.Location = New System.Drawing.Point(180, 6)
        Me.txtTu_khoa.Name = "txtTu_khoa"
        Me.txtTu_khoa.Size = New System.Drawing.Size(300, 23)
        '
        'cmdSearch
        '
        Me.cmdSearch.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.cmdSearch.Location = New System.Drawing.Point(490, 3)
        Me.cmdSearch.Name = "cmdSearch"
        Me.cmdSearch.Size = New System.Drawing.Size(100, 30)
        Me.cmdSearch.Text = "Tìm kiếm"
        NhanTren(Me.Label2, "Label2", New Point(610, 10), New Size(100, 20), "Số sinh viên:")
        NhanTren(Me.lblSo_sv, "lblSo_sv", New Point(715, 10), New Size(80, 20), "0")
        LuoiSV(Me.grdKetQua, "grdKetQua", New Point(5, 40), New Size(990, 510))
        Me.grdKetQua.ReadOnly = True
        Me.grdKetQua.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colMa_sv, Me.colHo_ten, Me.colNgay_sinh, Me.colGioi_tinh, Me.colTen_lop, Me.colTen_he, Me.colChuyen_nganh, Me.colDia_chi_tt})
        CotSV(Me.colMa_sv, "Ma_sv", "Mã SV", 100)
        CotSV(Me.colHo_ten, "Ho_ten", "Họ và tên", 200)
        CotSV(Me.colNgay_sinh, "Ngay_sinh", "Ngày sinh", 100, "dd/MM/yyyy")
        CotSV(Me.colGioi_tinh, "Gioi_tinh", "Giới tính", 70)
        CotSV(Me.colTen_lop, "Ten_lop", "Lớp", 110)
        CotSV(Me.colTen_he, "Ten_he", "Hệ", 150)
        CotSV(Me.colChuyen_nganh, "Chuyen_nganh", "Nghề", 160)
        CotSV(Me.colDia_chi_tt, "Dia_chi_tt", "Địa chỉ", 220)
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
        'frmESS_TimKiemDonGian
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtTu_khoa)
        Me.Controls.Add(Me.cmdSearch)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblSo_sv)
        Me.Controls.Add(Me.grdKetQua)
        Me.Controls.Add(Me.cmdClose)
        Me.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Name = "frmESS_TimKiemDonGian"
        Me.Text = "TIM KIEM DON GIAN"
        CType(Me.grdKetQua, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtTu_khoa As System.Windows.Forms.TextBox
    Friend WithEvents cmdSearch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblSo_sv As System.Windows.Forms.Label
    Friend WithEvents grdKetQua As System.Windows.Forms.DataGridView
    Friend WithEvents colMa_sv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colHo_ten As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colNgay_sinh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colGioi_tinh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colTen_lop As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colTen_he As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colChuyen_nganh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDia_chi_tt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmdClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ErrPro As System.Windows.Forms.ErrorProvider
End Class
