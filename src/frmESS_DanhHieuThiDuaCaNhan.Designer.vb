<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmESS_DanhHieuThiDuaCaNhan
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
        Me.lblHoc_ky = New System.Windows.Forms.Label()
        Me.cmbHoc_ky = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbNam_hoc = New System.Windows.Forms.ComboBox()
        Me.grdDanhSach = New System.Windows.Forms.DataGridView()
        Me.lblDoi_tuong = New System.Windows.Forms.Label()
        Me.lblSinh_vien = New System.Windows.Forms.Label()
        Me.cmdTim_sv = New System.Windows.Forms.Button()
        Me.cmbID_lop = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtDanh_hieu = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtSo_QD = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.dtmNgay_QD = New System.Windows.Forms.DateTimePicker()
        Me.cmdAdd = New System.Windows.Forms.Button()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.cmdDelete = New System.Windows.Forms.Button()
        Me.cmdExport = New System.Windows.Forms.Button()
        Me.cmdClose = New System.Windows.Forms.Button()
        CType(Me.grdDanhSach, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblHoc_ky
        '
        Me.lblHoc_ky.Name = "lblHoc_ky"
        Me.lblHoc_ky.BackColor = System.Drawing.Color.Transparent
        Me.lblHoc_ky.Location = New System.Drawing.Point(12, 15)
        Me.lblHoc_ky.Size = New System.Drawing.Size(60, 20)
        Me.lblHoc_ky.Text = "Học kỳ:"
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
        'grdDanhSach
        '
        Me.grdDanhSach.Name = "grdDanhSach"
        Me.grdDanhSach.AllowUserToAddRows = False
        Me.grdDanhSach.AllowUserToDeleteRows = False
        Me.grdDanhSach.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.grdDanhSach.Location = New System.Drawing.Point(12, 42)
        Me.grdDanhSach.MultiSelect = False
        Me.grdDanhSach.ReadOnly = True
        Me.grdDanhSach.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdDanhSach.Size = New System.Drawing.Size(760, 300)
        '
        'lblDoi_tuong
        '
        Me.lblDoi_tuong.Name = "lblDoi_tuong"
        Me.lblDoi_tuong.BackColor = System.Drawing.Color.Transparent
        Me.lblDoi_tuong.Location = New System.Drawing.Point(12, 355)
        Me.lblDoi_tuong.Size = New System.Drawing.Size(80, 20)
        Me.lblDoi_tuong.Text = "Sinh viên:"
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
        'cmbID_lop
        '
        Me.cmbID_lop.Name = "cmbID_lop"
        Me.cmbID_lop.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbID_lop.Location = New System.Drawing.Point(98, 352)
        Me.cmbID_lop.Size = New System.Drawing.Size(200, 21)
        '
        'Label4
        '
        Me.Label4.Name = "Label4"
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(12, 385)
        Me.Label4.Size = New System.Drawing.Size(80, 20)
        Me.Label4.Text = "Danh hiệu:"
        '
        'txtDanh_hieu
        '
        Me.txtDanh_hieu.Name = "txtDanh_hieu"
        Me.txtDanh_hieu.Location = New System.Drawing.Point(98, 382)
        Me.txtDanh_hieu.MaxLength = 200
        Me.txtDanh_hieu.Size = New System.Drawing.Size(300, 20)
        '
        'Label5
        '
        Me.Label5.Name = "Label5"
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(12, 413)
        Me.Label5.Size = New System.Drawing.Size(80, 20)
        Me.Label5.Text = "Số quyết định:"
        '
        'txtSo_QD
        '
        Me.txtSo_QD.Name = "txtSo_QD"
        Me.txtSo_QD.Location = New System.Drawing.Point(98, 410)
        Me.txtSo_QD.MaxLength = 50
        Me.txtSo_QD.Size = New System.Drawing.Size(150, 20)
        '
        'Label6
        '
        Me.Label6.Name = "Label6"
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(270, 413)
        Me.Label6.Size = New System.Drawing.Size(90, 20)
        Me.Label6.Text = "Ngày quyết định:"
        '
        'dtmNgay_QD
        '
        Me.dtmNgay_QD.Name = "dtmNgay_QD"
        Me.dtmNgay_QD.CustomFormat = "dd/MM/yyyy"
        Me.dtmNgay_QD.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtmNgay_QD.Location = New System.Drawing.Point(366, 410)
        Me.dtmNgay_QD.Size = New System.Drawing.Size(110, 20)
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
        'cmdExport
        '
        Me.cmdExport.Name = "cmdExport"
        Me.cmdExport.Location = New System.Drawing.Point(377, 444)
        Me.cmdExport.Size = New System.Drawing.Size(85, 26)
        Me.cmdExport.Text = "Xuất Excel"
        '
        'cmdClose
        '
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Location = New System.Drawing.Point(687, 444)
        Me.cmdClose.Size = New System.Drawing.Size(85, 26)
        Me.cmdClose.Text = "Thoát"
        '
        'frmESS_DanhHieuThiDuaCaNhan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 482)
        Me.Controls.Add(Me.lblHoc_ky)
        Me.Controls.Add(Me.cmbHoc_ky)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmbNam_hoc)
        Me.Controls.Add(Me.grdDanhSach)
        Me.Controls.Add(Me.lblDoi_tuong)
        Me.Controls.Add(Me.lblSinh_vien)
        Me.Controls.Add(Me.cmdTim_sv)
        Me.Controls.Add(Me.cmbID_lop)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtDanh_hieu)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtSo_QD)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.dtmNgay_QD)
        Me.Controls.Add(Me.cmdAdd)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdDelete)
        Me.Controls.Add(Me.cmdExport)
        Me.Controls.Add(Me.cmdClose)
        Me.Name = "frmESS_DanhHieuThiDuaCaNhan"
        Me.Text = "DANH HIỆU THI ĐUA CÁ NHÂN"
        CType(Me.grdDanhSach, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lblHoc_ky As System.Windows.Forms.Label
    Friend WithEvents cmbHoc_ky As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbNam_hoc As System.Windows.Forms.ComboBox
    Friend WithEvents grdDanhSach As System.Windows.Forms.DataGridView
    Friend WithEvents lblDoi_tuong As System.Windows.Forms.Label
    Friend WithEvents lblSinh_vien As System.Windows.Forms.Label
    Friend WithEvents cmdTim_sv As System.Windows.Forms.Button
    Friend WithEvents cmbID_lop As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtDanh_hieu As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtSo_QD As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents dtmNgay_QD As System.Windows.Forms.DateTimePicker
    Friend WithEvents cmdAdd As System.Windows.Forms.Button
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdDelete As System.Windows.Forms.Button
    Friend WithEvents cmdExport As System.Windows.Forms.Button
    Friend WithEvents cmdClose As System.Windows.Forms.Button
End Class
