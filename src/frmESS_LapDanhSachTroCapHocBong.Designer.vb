<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmESS_LapDanhSachTroCapHocBong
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbHoc_ky = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbNam_hoc = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblSo_sv = New System.Windows.Forms.Label()
        Me.grdDanhSach = New System.Windows.Forms.DataGridView()
        Me.colChon = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.colMa_sv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colHo_ten = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colNgay_sinh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colTen_lop = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colTen_dt_hb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colDa_lap = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.cmdSave = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdGanSoTien = New DevExpress.XtraEditors.SimpleButton()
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
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(260, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 21)
        Me.Label1.Text = "Học kỳ:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        '
        'cmbHoc_ky
        '
        Me.cmbHoc_ky.Location = New System.Drawing.Point(318, 10)
        Me.cmbHoc_ky.Name = "cmbHoc_ky"
        Me.cmbHoc_ky.Size = New System.Drawing.Size(60, 21)
        Me.cmbHoc_ky.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(395, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 21)
        Me.Label2.Text = "Năm học:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        '
        'cmbNam_hoc
        '
        Me.cmbNam_hoc.Location = New System.Drawing.Point(458, 10)
        Me.cmbNam_hoc.Name = "cmbNam_hoc"
        Me.cmbNam_hoc.Size = New System.Drawing.Size(100, 21)
        Me.cmbNam_hoc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(580, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 21)
        Me.Label3.Text = "Số SV:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        '
        'lblSo_sv
        '
        Me.lblSo_sv.Location = New System.Drawing.Point(632, 10)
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
        Me.grdDanhSach.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colChon, Me.colMa_sv, Me.colHo_ten, Me.colNgay_sinh, Me.colTen_lop, Me.colTen_dt_hb, Me.colDa_lap})
        Me.colChon.DataPropertyName = "Chon"
        Me.colChon.HeaderText = "Chọn"
        Me.colChon.Width = 45
        Me.colChon.ReadOnly = False
        Me.colChon.Name = "colChon"
        Me.colMa_sv.DataPropertyName = "Ma_sv"
        Me.colMa_sv.HeaderText = "Mã SV"
        Me.colMa_sv.Width = 90
        Me.colMa_sv.ReadOnly = True
        Me.colMa_sv.Name = "colMa_sv"
        Me.colHo_ten.DataPropertyName = "Ho_ten"
        Me.colHo_ten.HeaderText = "Họ tên"
        Me.colHo_ten.Width = 180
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
        Me.colTen_dt_hb.DataPropertyName = "Ten_dt_hb"
        Me.colTen_dt_hb.HeaderText = "Đối tượng"
        Me.colTen_dt_hb.Width = 200
        Me.colTen_dt_hb.ReadOnly = True
        Me.colTen_dt_hb.Name = "colTen_dt_hb"
        Me.colDa_lap.DataPropertyName = "Da_lap"
        Me.colDa_lap.HeaderText = "Trong danh sách"
        Me.colDa_lap.Width = 80
        Me.colDa_lap.ReadOnly = True
        Me.colDa_lap.Name = "colDa_lap"
        '
        'cmdSave
        '
        Me.cmdSave.Location = New System.Drawing.Point(560, 560)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(110, 28)
        Me.cmdSave.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.cmdSave.Text = "Thêm vào DS"
        '
        'cmdDelete
        '
        Me.cmdDelete.Location = New System.Drawing.Point(680, 560)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(100, 28)
        Me.cmdDelete.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.cmdDelete.Text = "Xóa khỏi DS"
        '
        'cmdGanSoTien
        '
        Me.cmdGanSoTien.Location = New System.Drawing.Point(790, 560)
        Me.cmdGanSoTien.Name = "cmdGanSoTien"
        Me.cmdGanSoTien.Size = New System.Drawing.Size(90, 28)
        Me.cmdGanSoTien.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.cmdGanSoTien.Text = "Gán số tiền"
        '
        'cmdClose
        '
        Me.cmdClose.Location = New System.Drawing.Point(890, 560)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(100, 28)
        Me.cmdClose.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.cmdClose.Text = "Thoát"
        '
        'frmESS_LapDanhSachTroCapHocBong
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.trvLop)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmbHoc_ky)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmbNam_hoc)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblSo_sv)
        Me.Controls.Add(Me.grdDanhSach)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdDelete)
        Me.Controls.Add(Me.cmdGanSoTien)
        Me.Controls.Add(Me.cmdClose)
        Me.Name = "frmESS_LapDanhSachTroCapHocBong"
        Me.Text = "LẬP DANH SÁCH TRỢ CẤP HỌC BỔNG"
        CType(Me.grdDanhSach, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents trvLop As DrariRex.TreeViewLop
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbHoc_ky As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbNam_hoc As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblSo_sv As System.Windows.Forms.Label
    Friend WithEvents grdDanhSach As System.Windows.Forms.DataGridView
    Friend WithEvents colChon As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colMa_sv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colHo_ten As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colNgay_sinh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colTen_lop As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colTen_dt_hb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDa_lap As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents cmdSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdGanSoTien As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdClose As DevExpress.XtraEditors.SimpleButton
End Class
