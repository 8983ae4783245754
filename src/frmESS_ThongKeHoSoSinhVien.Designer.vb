<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmESS_ThongKeHoSoSinhVien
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
        Me.grdThongKe = New System.Windows.Forms.DataGridView()
        Me.colNam_nhap_hoc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colTen_he = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colChuyen_nganh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colSo_ho_so = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colTrung_tuyen = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colDa_nhap_truong = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colDa_phan_lop = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colNam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colNu = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cmdPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdClose = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.grdThongKe, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grdThongKe
        '
        Me.grdThongKe.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdThongKe.Location = New System.Drawing.Point(5, 5)
        Me.grdThongKe.Name = "grdThongKe"
        Me.grdThongKe.Size = New System.Drawing.Size(990, 545)
        Me.grdThongKe.AllowUserToAddRows = False
        Me.grdThongKe.AllowUserToDeleteRows = False
        Me.grdThongKe.AutoGenerateColumns = False
        Me.grdThongKe.BackgroundColor = System.Drawing.Color.White
        Me.grdThongKe.RowHeadersVisible = False
        Me.grdThongKe.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdThongKe.ReadOnly = True
        Me.grdThongKe.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colNam_nhap_hoc, Me.colTen_he, Me.colChuyen_nganh, Me.colSo_ho_so, Me.colTrung_tuyen, Me.colDa_nhap_truong, Me.colDa_phan_lop, Me.colNam, Me.colNu})
        '
        'colNam_nhap_hoc
        '
        Me.colNam_nhap_hoc.DataPropertyName = "Nam_nhap_hoc"
        Me.colNam_nhap_hoc.HeaderText = "Năm nhập học"
        Me.colNam_nhap_hoc.Name = "colNam_nhap_hoc"
        Me.colNam_nhap_hoc.Width = 100
        Me.colNam_nhap_hoc.ReadOnly = True
        '
        'colTen_he
        '
        Me.colTen_he.DataPropertyName = "Ten_he"
        Me.colTen_he.HeaderText = "Hệ đào tạo"
        Me.colTen_he.Name = "colTen_he"
        Me.colTen_he.Width = 180
        Me.colTen_he.ReadOnly = True
        '
        'colChuyen_nganh
        '
        Me.colChuyen_nganh.DataPropertyName = "Chuyen_nganh"
        Me.colChuyen_nganh.HeaderText = "Nghề"
        Me.colChuyen_nganh.Name = "colChuyen_nganh"
        Me.colChuyen_nganh.Width = 200
        Me.colChuyen_nganh.ReadOnly = True
        '
        'colSo_ho_so
        '
        Me.colSo_ho_so.DataPropertyName = "So_ho_so"
        Me.colSo_ho_so.HeaderText = "Số hồ sơ"
        Me.colSo_ho_so.Name = "colSo_ho_so"
        Me.colSo_ho_so.Width = 80
        Me.colSo_ho_so.ReadOnly = True
        '
        'colTrung_tuyen
        '
        Me.colTrung_tuyen.DataPropertyName = "Trung_tuyen"
        Me.colTrung_tuyen.HeaderText = "Trúng tuyển"
        Me.colTrung_tuyen.Name = "colTrung_tuyen"
        Me.colTrung_tuyen.Width = 90
        Me.colTrung_tuyen.ReadOnly = True
        '
        'colDa_nhap_truong
        '
        Me.colDa_nhap_truong.DataPropertyName = "Da_nhap_truong"
        Me.colDa_nhap_truong.HeaderText = "Đã nhập trường"
        Me.colDa_nhap_truong.Name = "colDa_nhap_truong"
        Me.colDa_nhap_truong.Width = 110
        Me.colDa_nhap_truong.ReadOnly = True
        '
        'colDa_phan_lop
        '
        Me.colDa_phan_lop.DataPropertyName = "Da_phan_lop"
        Me.colDa_phan_lop.HeaderText = "Đã phân lớp"
        Me.colDa_phan_lop.Name = "colDa_phan_lop"
        Me.colDa_phan_lop.Width = 100
        Me.colDa_phan_lop.ReadOnly = True
        '
        'colNam
        '
        Me.colNam.DataPropertyName = "Nam"
        Me.colNam.HeaderText = "Nam"
        Me.colNam.Name = "colNam"
        Me.colNam.Width = 60
        Me.colNam.ReadOnly = True
        '
        'colNu
        '
        Me.colNu.DataPropertyName = "Nu"
        Me.colNu.HeaderText = "Nữ"
        Me.colNu.Name = "colNu"
        Me.colNu.Width = 60
        Me.colNu.ReadOnly = True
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
        'frmESS_ThongKeHoSoSinhVien
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.grdThongKe)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.cmdClose)
        Me.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Name = "frmESS_ThongKeHoSoSinhVien"
        Me.Text = "THONG KE HO SO SINH VIEN"
        CType(Me.grdThongKe, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grdThongKe As System.Windows.Forms.DataGridView
    Friend WithEvents colNam_nhap_hoc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colTen_he As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colChuyen_nganh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colSo_ho_so As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colTrung_tuyen As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDa_nhap_truong As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDa_phan_lop As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colNam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colNu As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmdPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdClose As DevExpress.XtraEditors.SimpleButton
End Class
