<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmESS_DiemRenLuyenNam
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.trvLop = New DrariRex.TreeViewLop()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbNam_hoc = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblSo_sv = New System.Windows.Forms.Label()
        Me.grdDanhSach = New System.Windows.Forms.DataGridView()
        Me.colMa_sv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colHo_ten = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colNgay_sinh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colTen_lop = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colDiem_HK1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colDiem_HK2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colTong_diem = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colXep_loai = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colChon = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.cmdTongHop = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdPrintThu = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdClose = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.grdDanhSach, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'trvLop
        '
        Me.trvLop.Location = New System.Drawing.Point(0, 0)
        Me.trvLop.Name = "trvLop"
        Me.trvLop.Size = New System.Drawing.Size(250, 600)
        Me.trvLop.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.trvLop.Font = New System.Drawing.Font("Arial", 10.0!)
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(260, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 21)
        Me.Label2.Text = "Năm học:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        '
        'cmbNam_hoc
        '
        Me.cmbNam_hoc.Location = New System.Drawing.Point(323, 10)
        Me.cmbNam_hoc.Name = "cmbNam_hoc"
        Me.cmbNam_hoc.Size = New System.Drawing.Size(100, 21)
        Me.cmbNam_hoc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(440, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 21)
        Me.Label3.Text = "Số SV:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        '
        'lblSo_sv
        '
        Me.lblSo_sv.Location = New System.Drawing.Point(492, 10)
        Me.lblSo_sv.Name = "lblSo_sv"
        Me.lblSo_sv.Size = New System.Drawing.Size(50, 21)
        Me.lblSo_sv.Text = "0"
        Me.lblSo_sv.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSo_sv.BackColor = System.Drawing.Color.Transparent
        '
        'grdDanhSach
        '
        Me.grdDanhSach.Location = New System.Drawing.Point(260, 40)
        Me.grdDanhSach.Name = "grdDanhSach"
        Me.grdDanhSach.Size = New System.Drawing.Size(730, 510)
        Me.grdDanhSach.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdDanhSach.AllowUserToAddRows = False
        Me.grdDanhSach.AllowUserToDeleteRows = False
        Me.grdDanhSach.AutoGenerateColumns = False
        Me.grdDanhSach.BackgroundColor = System.Drawing.Color.White
        Me.grdDanhSach.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colMa_sv, Me.colHo_ten, Me.colNgay_sinh, Me.colTen_lop, Me.colDiem_HK1, Me.colDiem_HK2, Me.colTong_diem, Me.colXep_loai, Me.colChon})
        Me.colMa_sv.DataPropertyName = "Ma_sv"
        Me.colMa_sv.HeaderText = "Mã SV"
        Me.colMa_sv.Width = 90
        Me.colMa_sv.ReadOnly = True
        Me.colMa_sv.Name = "colMa_sv"
        Me.colHo_ten.DataPropertyName = "Ho_ten"
        Me.colHo_ten.HeaderText = "Họ tên"
        Me.colHo_ten.Width = 170
        Me.colHo_ten.ReadOnly = True
        Me.colHo_ten.Name = "colHo_ten"
        Me.colNgay_sinh.DataPropertyName = "Ngay_sinh"
        Me.colNgay_sinh.HeaderText = "Ngày sinh"
        Me.colNgay_sinh.Width = 85
        Me.colNgay_sinh.ReadOnly = True
        Me.colNgay_sinh.DefaultCellStyle.Format = "dd/MM/yyyy"
        Me.colNgay_sinh.Name = "colNgay_sinh"
        Me.colTen_lop.DataPropertyName = "Ten_lop"
        Me.colTen_lop.HeaderText = "Lớp"
        Me.colTen_lop.Width = 90
        Me.colTen_lop.ReadOnly = True
        Me.colTen_lop.Name = "colTen_lop"
        Me.colDiem_HK1.DataPropertyName = "Diem_HK1"
        Me.colDiem_HK1.HeaderText = "Học kỳ 1"
        Me.colDiem_HK1.Width = 65
        Me.colDiem_HK1.ReadOnly = True
        Me.colDiem_HK1.Name = "colDiem_HK1"
        Me.colDiem_HK2.DataPropertyName = "Diem_HK2"
        Me.colDiem_HK2.HeaderText = "Học kỳ 2"
        Me.colDiem_HK2.Width = 65
        Me.colDiem_HK2.ReadOnly = True
        Me.colDiem_HK2.Name = "colDiem_HK2"
        Me.colTong_diem.DataPropertyName = "Tong_diem"
        Me.colTong_diem.HeaderText = "Cả năm"
        Me.colTong_diem.Width = 65
        Me.colTong_diem.ReadOnly = True
        Me.colTong_diem.Name = "colTong_diem"
        Me.colXep_loai.DataPropertyName = "Xep_loai"
        Me.colXep_loai.HeaderText = "Xếp loại"
        Me.colXep_loai.Width = 100
        Me.colXep_loai.ReadOnly = True
        Me.colXep_loai.Name = "colXep_loai"
        Me.colChon.DataPropertyName = "Chon"
        Me.colChon.HeaderText = "Chọn"
        Me.colChon.Width = 45
        Me.colChon.ReadOnly = False
        Me.colChon.Name = "colChon"
        '
        'cmdTongHop
        '
        Me.cmdTongHop.Location = New System.Drawing.Point(340, 560)
        Me.cmdTongHop.Name = "cmdTongHop"
        Me.cmdTongHop.Size = New System.Drawing.Size(100, 28)
        Me.cmdTongHop.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.cmdTongHop.Text = "Tổng hợp"
        '
        'cmdPrint
        '
        Me.cmdPrint.Location = New System.Drawing.Point(450, 560)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(110, 28)
        Me.cmdPrint.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.cmdPrint.Text = "In % theo kỳ"
        '
        'cmdPrintThu
        '
        Me.cmdPrintThu.Location = New System.Drawing.Point(570, 560)
        Me.cmdPrintThu.Name = "cmdPrintThu"
        Me.cmdPrintThu.Size = New System.Drawing.Size(120, 28)
        Me.cmdPrintThu.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.cmdPrintThu.Text = "In thư gia đình"
        '
        'cmdClose
        '
        Me.cmdClose.Location = New System.Drawing.Point(890, 560)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(100, 28)
        Me.cmdClose.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.cmdClose.Text = "Thoát"
        '
        'frmESS_DiemRenLuyenNam
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.trvLop)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmbNam_hoc)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblSo_sv)
        Me.Controls.Add(Me.grdDanhSach)
        Me.Controls.Add(Me.cmdTongHop)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.cmdPrintThu)
        Me.Controls.Add(Me.cmdClose)
        Me.Name = "frmESS_DiemRenLuyenNam"
        Me.Text = "TỔNG HỢP ĐIỂM RÈN LUYỆN NĂM HỌC"
        CType(Me.grdDanhSach, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents trvLop As DrariRex.TreeViewLop
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbNam_hoc As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblSo_sv As System.Windows.Forms.Label
    Friend WithEvents grdDanhSach As System.Windows.Forms.DataGridView
    Friend WithEvents colMa_sv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colHo_ten As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colNgay_sinh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colTen_lop As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDiem_HK1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDiem_HK2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colTong_diem As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colXep_loai As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colChon As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents cmdTongHop As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdPrintThu As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdClose As DevExpress.XtraEditors.SimpleButton
End Class
