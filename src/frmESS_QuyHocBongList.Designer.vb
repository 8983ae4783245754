<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmESS_QuyHocBongList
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbHoc_ky = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbNam_hoc = New System.Windows.Forms.ComboBox()
        Me.grdDanhSach = New System.Windows.Forms.DataGridView()
        Me.colID_hb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colLoai_quy = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colTen_nganh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colTu_khoa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colSotien_ngansach = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colSo_tien_xuat_sac = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colSo_tien_gioi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colSo_tien_kha = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colTen_lops = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmbID_quy = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmbID_nganh = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtTu_khoa = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtSotien_ngansach = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtSo_tien_xuat_sac = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtSo_tien_gioi = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtSo_tien_kha = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.clbLop = New System.Windows.Forms.CheckedListBox()
        Me.cmdAdd = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdSave = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdClose = New DevExpress.XtraEditors.SimpleButton()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider()
        CType(Me.grdDanhSach, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(10, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 21)
        Me.Label1.Text = "Học kỳ:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        '
        'cmbHoc_ky
        '
        Me.cmbHoc_ky.Location = New System.Drawing.Point(68, 10)
        Me.cmbHoc_ky.Name = "cmbHoc_ky"
        Me.cmbHoc_ky.Size = New System.Drawing.Size(60, 21)
        Me.cmbHoc_ky.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(145, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 21)
        Me.Label2.Text = "Năm học:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        '
        'cmbNam_hoc
        '
        Me.cmbNam_hoc.Location = New System.Drawing.Point(208, 10)
        Me.cmbNam_hoc.Name = "cmbNam_hoc"
        Me.cmbNam_hoc.Size = New System.Drawing.Size(100, 21)
        Me.cmbNam_hoc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'grdDanhSach
        '
        Me.grdDanhSach.Location = New System.Drawing.Point(10, 40)
        Me.grdDanhSach.Name = "grdDanhSach"
        Me.grdDanhSach.Size = New System.Drawing.Size(980, 300)
        Me.grdDanhSach.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdDanhSach.AllowUserToAddRows = False
        Me.grdDanhSach.AllowUserToDeleteRows = False
        Me.grdDanhSach.AutoGenerateColumns = False
        Me.grdDanhSach.BackgroundColor = System.Drawing.Color.White
        Me.grdDanhSach.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colID_hb, Me.colLoai_quy, Me.colTen_nganh, Me.colTu_khoa, Me.colSotien_ngansach, Me.colSo_tien_xuat_sac, Me.colSo_tien_gioi, Me.colSo_tien_kha, Me.colTen_lops})
        Me.grdDanhSach.ReadOnly = True
        Me.colID_hb.DataPropertyName = "ID_hb"
        Me.colID_hb.HeaderText = "Mã quỹ"
        Me.colID_hb.Width = 55
        Me.colID_hb.ReadOnly = True
        Me.colID_hb.Name = "colID_hb"
        Me.colLoai_quy.DataPropertyName = "Loai_quy"
        Me.colLoai_quy.HeaderText = "Loại quỹ"
        Me.colLoai_quy.Width = 150
        Me.colLoai_quy.ReadOnly = True
        Me.colLoai_quy.Name = "colLoai_quy"
        Me.colTen_nganh.DataPropertyName = "Ten_nganh"
        Me.colTen_nganh.HeaderText = "Ngành"
        Me.colTen_nganh.Width = 140
        Me.colTen_nganh.ReadOnly = True
        Me.colTen_nganh.Name = "colTen_nganh"
        Me.colTu_khoa.DataPropertyName = "Tu_khoa"
        Me.colTu_khoa.HeaderText = "Khóa"
        Me.colTu_khoa.Width = 50
        Me.colTu_khoa.ReadOnly = True
        Me.colTu_khoa.Name = "colTu_khoa"
        Me.colSotien_ngansach.DataPropertyName = "Sotien_ngansach"
        Me.colSotien_ngansach.HeaderText = "Ngân sách"
        Me.colSotien_ngansach.Width = 100
        Me.colSotien_ngansach.ReadOnly = True
        Me.colSotien_ngansach.DefaultCellStyle.Format = "#,##0"
        Me.colSotien_ngansach.Name = "colSotien_ngansach"
        Me.colSo_tien_xuat_sac.DataPropertyName = "So_tien_xuat_sac"
        Me.colSo_tien_xuat_sac.HeaderText = "Xuất sắc/tháng"
        Me.colSo_tien_xuat_sac.Width = 95
        Me.colSo_tien_xuat_sac.ReadOnly = True
        Me.colSo_tien_xuat_sac.DefaultCellStyle.Format = "#,##0"
        Me.colSo_tien_xuat_sac.Name = "colSo_tien_xuat_sac"
        Me.colSo_tien_gioi.DataPropertyName = "So_tien_gioi"
        Me.colSo_tien_gioi.HeaderText = "Giỏi/tháng"
        Me.colSo_tien_gioi.Width = 90
        Me.colSo_tien_gioi.ReadOnly = True
        Me.colSo_tien_gioi.DefaultCellStyle.Format = "#,##0"
        Me.colSo_tien_gioi.Name = "colSo_tien_gioi"
        Me.colSo_tien_kha.DataPropertyName = "So_tien_kha"
        Me.colSo_tien_kha.HeaderText = "Khá/tháng"
        Me.colSo_tien_kha.Width = 90
        Me.colSo_tien_kha.ReadOnly = True
        Me.colSo_tien_kha.DefaultCellStyle.Format = "#,##0"
        Me.colSo_tien_kha.Name = "colSo_tien_kha"
        Me.colTen_lops.DataPropertyName = "Ten_lops"
        Me.colTen_lops.HeaderText = "Các lớp"
        Me.colTen_lops.Width = 160
        Me.colTen_lops.ReadOnly = True
        Me.colTen_lops.Name = "colTen_lops"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(10, 350)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 21)
        Me.Label3.Text = "Loại quỹ:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        '
        'cmbID_quy
        '
        Me.cmbID_quy.Location = New System.Drawing.Point(95, 350)
        Me.cmbID_quy.Name = "cmbID_quy"
        Me.cmbID_quy.Size = New System.Drawing.Size(220, 21)
        Me.cmbID_quy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(330, 350)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 21)
        Me.Label4.Text = "Ngành:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        '
        'cmbID_nganh
        '
        Me.cmbID_nganh.Location = New System.Drawing.Point(395, 350)
        Me.cmbID_nganh.Name = "cmbID_nganh"
        Me.cmbID_nganh.Size = New System.Drawing.Size(220, 21)
        Me.cmbID_nganh.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(630, 350)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 21)
        Me.Label5.Text = "Khóa:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        '
        'txtTu_khoa
        '
        Me.txtTu_khoa.Location = New System.Drawing.Point(678, 350)
        Me.txtTu_khoa.Name = "txtTu_khoa"
        Me.txtTu_khoa.Size = New System.Drawing.Size(60, 21)
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(10, 380)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 21)
        Me.Label6.Text = "Ngân sách:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        '
        'txtSotien_ngansach
        '
        Me.txtSotien_ngansach.Location = New System.Drawing.Point(95, 380)
        Me.txtSotien_ngansach.Name = "txtSotien_ngansach"
        Me.txtSotien_ngansach.Size = New System.Drawing.Size(120, 21)
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(230, 380)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(95, 21)
        Me.Label7.Text = "Xuất sắc/tháng:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        '
        'txtSo_tien_xuat_sac
        '
        Me.txtSo_tien_xuat_sac.Location = New System.Drawing.Point(328, 380)
        Me.txtSo_tien_xuat_sac.Name = "txtSo_tien_xuat_sac"
        Me.txtSo_tien_xuat_sac.Size = New System.Drawing.Size(100, 21)
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(440, 380)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(70, 21)
        Me.Label8.Text = "Giỏi/tháng:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        '
        'txtSo_tien_gioi
        '
        Me.txtSo_tien_gioi.Location = New System.Drawing.Point(512, 380)
        Me.txtSo_tien_gioi.Name = "txtSo_tien_gioi"
        Me.txtSo_tien_gioi.Size = New System.Drawing.Size(100, 21)
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(625, 380)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(70, 21)
        Me.Label9.Text = "Khá/tháng:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        '
        'txtSo_tien_kha
        '
        Me.txtSo_tien_kha.Location = New System.Drawing.Point(697, 380)
        Me.txtSo_tien_kha.Name = "txtSo_tien_kha"
        Me.txtSo_tien_kha.Size = New System.Drawing.Size(100, 21)
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(10, 410)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 21)
        Me.Label10.Text = "Các lớp:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        '
        'clbLop
        '
        Me.clbLop.Location = New System.Drawing.Point(95, 410)
        Me.clbLop.Name = "clbLop"
        Me.clbLop.Size = New System.Drawing.Size(700, 140)
        Me.clbLop.CheckOnClick = True
        Me.clbLop.MultiColumn = True
        Me.clbLop.ColumnWidth = 140
        '
        'cmdAdd
        '
        Me.cmdAdd.Location = New System.Drawing.Point(450, 560)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.Size = New System.Drawing.Size(100, 28)
        Me.cmdAdd.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.cmdAdd.Text = "Thêm mới"
        '
        'cmdSave
        '
        Me.cmdSave.Location = New System.Drawing.Point(560, 560)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(100, 28)
        Me.cmdSave.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.cmdSave.Text = "Lưu"
        '
        'cmdDelete
        '
        Me.cmdDelete.Location = New System.Drawing.Point(670, 560)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(100, 28)
        Me.cmdDelete.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.cmdDelete.Text = "Xóa"
        '
        'cmdClose
        '
        Me.cmdClose.Location = New System.Drawing.Point(890, 560)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(100, 28)
        Me.cmdClose.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.cmdClose.Text = "Thoát"
        '
        'ErrorProvider1
        '
        '
        'frmESS_QuyHocBongList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmbHoc_ky)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmbNam_hoc)
        Me.Controls.Add(Me.grdDanhSach)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cmbID_quy)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cmbID_nganh)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtTu_khoa)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtSotien_ngansach)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtSo_tien_xuat_sac)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtSo_tien_gioi)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtSo_tien_kha)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.clbLop)
        Me.Controls.Add(Me.cmdAdd)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdDelete)
        Me.Controls.Add(Me.cmdClose)
        Me.Name = "frmESS_QuyHocBongList"
        Me.Text = "QUỸ HỌC BỔNG"
        CType(Me.grdDanhSach, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbHoc_ky As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbNam_hoc As System.Windows.Forms.ComboBox
    Friend WithEvents grdDanhSach As System.Windows.Forms.DataGridView
    Friend WithEvents colID_hb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colLoai_quy As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colTen_nganh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colTu_khoa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colSotien_ngansach As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colSo_tien_xuat_sac As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colSo_tien_gioi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colSo_tien_kha As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colTen_lops As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbID_quy As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmbID_nganh As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtTu_khoa As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtSotien_ngansach As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtSo_tien_xuat_sac As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtSo_tien_gioi As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtSo_tien_kha As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents clbLop As System.Windows.Forms.CheckedListBox
    Friend WithEvents cmdAdd As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
End Class
