<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmESS_QuyetDinhThoiHocList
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbHoc_ky = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbNam_hoc = New System.Windows.Forms.ComboBox()
        Me.cmdLoad = New System.Windows.Forms.Button()
        Me.grdDanhSach = New System.Windows.Forms.DataGridView()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblSinh_vien = New System.Windows.Forms.Label()
        Me.cmdTim_sv = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtSo_qd = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.dtmNgay_qd = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cmbLoai_qd = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtLy_do = New System.Windows.Forms.TextBox()
        Me.cmdAdd = New System.Windows.Forms.Button()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.cmdDelete = New System.Windows.Forms.Button()
        Me.cmdPrint = New System.Windows.Forms.Button()
        Me.cmdClose = New System.Windows.Forms.Button()
        CType(Me.grdDanhSach, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Name = "Label1"
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Size = New System.Drawing.Size(60, 20)
        Me.Label1.Text = "Học kỳ:"
        '
        'cmbHoc_ky
        '
        Me.cmbHoc_ky.Name = "cmbHoc_ky"
        Me.cmbHoc_ky.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHoc_ky.Location = New System.Drawing.Point(78, 12)
        Me.cmbHoc_ky.Size = New System.Drawing.Size(70, 21)
        '
        'Label2
        '
        Me.Label2.Name = "Label2"
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(170, 15)
        Me.Label2.Size = New System.Drawing.Size(60, 20)
        Me.Label2.Text = "Năm học:"
        '
        'cmbNam_hoc
        '
        Me.cmbNam_hoc.Name = "cmbNam_hoc"
        Me.cmbNam_hoc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNam_hoc.Location = New System.Drawing.Point(236, 12)
        Me.cmbNam_hoc.Size = New System.Drawing.Size(110, 21)
        '
        'cmdLoad
        '
        Me.cmdLoad.Name = "cmdLoad"
        Me.cmdLoad.Location = New System.Drawing.Point(360, 9)
        Me.cmdLoad.Size = New System.Drawing.Size(90, 26)
        Me.cmdLoad.Text = "Xem"
        '
        'grdDanhSach
        '
        Me.grdDanhSach.Name = "grdDanhSach"
        Me.grdDanhSach.AllowUserToAddRows = False
        Me.grdDanhSach.AllowUserToDeleteRows = False
        Me.grdDanhSach.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.grdDanhSach.Location = New System.Drawing.Point(12, 42)
        Me.grdDanhSach.ReadOnly = True
        Me.grdDanhSach.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdDanhSach.Size = New System.Drawing.Size(860, 300)
        '
        'Label3
        '
        Me.Label3.Name = "Label3"
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(12, 355)
        Me.Label3.Size = New System.Drawing.Size(80, 20)
        Me.Label3.Text = "Sinh viên:"
        '
        'lblSinh_vien
        '
        Me.lblSinh_vien.Name = "lblSinh_vien"
        Me.lblSinh_vien.BackColor = System.Drawing.Color.Transparent
        Me.lblSinh_vien.Location = New System.Drawing.Point(98, 355)
        Me.lblSinh_vien.Size = New System.Drawing.Size(330, 20)
        Me.lblSinh_vien.Text = ""
        '
        'cmdTim_sv
        '
        Me.cmdTim_sv.Name = "cmdTim_sv"
        Me.cmdTim_sv.Location = New System.Drawing.Point(440, 350)
        Me.cmdTim_sv.Size = New System.Drawing.Size(110, 26)
        Me.cmdTim_sv.Text = "Chọn sinh viên"
        '
        'Label4
        '
        Me.Label4.Name = "Label4"
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(12, 385)
        Me.Label4.Size = New System.Drawing.Size(80, 20)
        Me.Label4.Text = "Số quyết định:"
        '
        'txtSo_qd
        '
        Me.txtSo_qd.Name = "txtSo_qd"
        Me.txtSo_qd.Location = New System.Drawing.Point(98, 382)
        Me.txtSo_qd.MaxLength = 50
        Me.txtSo_qd.Size = New System.Drawing.Size(150, 20)
        '
        'Label5
        '
        Me.Label5.Name = "Label5"
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(270, 385)
        Me.Label5.Size = New System.Drawing.Size(90, 20)
        Me.Label5.Text = "Ngày quyết định:"
        '
        'dtmNgay_qd
        '
        Me.dtmNgay_qd.Name = "dtmNgay_qd"
        Me.dtmNgay_qd.CustomFormat = "dd/MM/yyyy"
        Me.dtmNgay_qd.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtmNgay_qd.Location = New System.Drawing.Point(366, 382)
        Me.dtmNgay_qd.Size = New System.Drawing.Size(110, 20)
        '
        'Label6
        '
        Me.Label6.Name = "Label6"
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(500, 385)
        Me.Label6.Size = New System.Drawing.Size(90, 20)
        Me.Label6.Text = "Loại quyết định:"
        '
        'cmbLoai_qd
        '
        Me.cmbLoai_qd.Name = "cmbLoai_qd"
        Me.cmbLoai_qd.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLoai_qd.Location = New System.Drawing.Point(596, 382)
        Me.cmbLoai_qd.Size = New System.Drawing.Size(150, 21)
        '
        'Label7
        '
        Me.Label7.Name = "Label7"
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(12, 413)
        Me.Label7.Size = New System.Drawing.Size(80, 20)
        Me.Label7.Text = "Lý do:"
        '
        'txtLy_do
        '
        Me.txtLy_do.Name = "txtLy_do"
        Me.txtLy_do.Location = New System.Drawing.Point(98, 410)
        Me.txtLy_do.MaxLength = 200
        Me.txtLy_do.Size = New System.Drawing.Size(648, 20)
        '
        'cmdAdd
        '
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.Location = New System.Drawing.Point(98, 444)
        Me.cmdAdd.Size = New System.Drawing.Size(85, 26)
        Me.cmdAdd.Text = "Thêm"
        '
        'cmdSave
        '
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Location = New System.Drawing.Point(191, 444)
        Me.cmdSave.Size = New System.Drawing.Size(85, 26)
        Me.cmdSave.Text = "Lưu"
        '
        'cmdDelete
        '
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Location = New System.Drawing.Point(284, 444)
        Me.cmdDelete.Size = New System.Drawing.Size(85, 26)
        Me.cmdDelete.Text = "Xóa"
        '
        'cmdPrint
        '
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Location = New System.Drawing.Point(377, 444)
        Me.cmdPrint.Size = New System.Drawing.Size(130, 26)
        Me.cmdPrint.Text = "In thư xóa tên"
        '
        'cmdClose
        '
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Location = New System.Drawing.Point(787, 444)
        Me.cmdClose.Size = New System.Drawing.Size(85, 26)
        Me.cmdClose.Text = "Thoát"
        '
        'frmESS_QuyetDinhThoiHocList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 482)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmbHoc_ky)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmbNam_hoc)
        Me.Controls.Add(Me.cmdLoad)
        Me.Controls.Add(Me.grdDanhSach)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblSinh_vien)
        Me.Controls.Add(Me.cmdTim_sv)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtSo_qd)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.dtmNgay_qd)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.cmbLoai_qd)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtLy_do)
        Me.Controls.Add(Me.cmdAdd)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdDelete)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.cmdClose)
        Me.Name = "frmESS_QuyetDinhThoiHocList"
        Me.Text = "QUẢN LÝ QUYẾT ĐỊNH THÔI HỌC"
        CType(Me.grdDanhSach, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbHoc_ky As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbNam_hoc As System.Windows.Forms.ComboBox
    Friend WithEvents cmdLoad As System.Windows.Forms.Button
    Friend WithEvents grdDanhSach As System.Windows.Forms.DataGridView
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblSinh_vien As System.Windows.Forms.Label
    Friend WithEvents cmdTim_sv As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtSo_qd As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents dtmNgay_qd As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmbLoai_qd As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtLy_do As System.Windows.Forms.TextBox
    Friend WithEvents cmdAdd As System.Windows.Forms.Button
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdDelete As System.Windows.Forms.Button
    Friend WithEvents cmdPrint As System.Windows.Forms.Button
    Friend WithEvents cmdClose As System.Windows.Forms.Button
End Class
