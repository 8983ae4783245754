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
        NhanTrong(Me.lblHoc_ky, "lblHoc_ky", New Point(12, 15), New Size(60, 20), "Học kỳ:")
        HopChon(Me.cmbHoc_ky, "cmbHoc_ky", New Point(78, 12), New Size(70, 21))
        NhanTrong(Me.Label2, "Label2", New Point(170, 15), New Size(60, 20), "Năm học:")
        HopChon(Me.cmbNam_hoc, "cmbNam_hoc", New Point(236, 12), New Size(110, 21))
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
        NhanTrong(Me.lblDoi_tuong, "lblDoi_tuong", New Point(12, 355), New Size(80, 20), "Sinh viên:")
        NhanTrong(Me.lblSinh_vien, "lblSinh_vien", New Point(98, 355), New Size(330, 20), "")
        DatNut(Me.cmdTim_sv, "cmdTim_sv", New Point(440, 350), New Size(110, 26), "Chọn sinh viên")
        HopChon(Me.cmbID_lop, "cmbID_lop", New Point(98, 352), New Size(200, 21))
        NhanTrong(Me.Label4, "Label4", New Point(12, 385), New Size(80, 20), "Danh hiệu:")
        '
        'txtDanh_hieu
        '
        Me.txtDanh_hieu.Name = "txtDanh_hieu"
        Me.txtDanh_hieu.Location = New System.Drawing.Point(98, 382)
        Me.txtDanh_hieu.MaxLength = 200
        Me.txtDanh_hieu.Size = New System.Drawing.Size(300, 20)
        NhanTrong(Me.Label5, "Label5", New Point(12, 413), New Size(80, 20), "Số quyết định:")
        '
        'txtSo_QD
        '
        Me.txtSo_QD.Name = "txtSo_QD"
        Me.txtSo_QD.Location = New System.Drawing.Point(98, 410)
        Me.txtSo_QD.MaxLength = 50
        Me.txtSo_QD.Size = New System.Drawing.Size(150, 20)
        NhanTrong(Me.Label6, "Label6", New Point(270, 413), New Size(90, 20), "Ngày quyết định:")
        '
        'dtmNgay_QD
        '
        Me.dtmNgay_QD.Name = "dtmNgay_QD"
        Me.dtmNgay_QD.CustomFormat = "dd/MM/yyyy"
        Me.dtmNgay_QD.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtmNgay_QD.Location = New System.Drawing.Point(366, 410)
        Me.dtmNgay_QD.Size = New System.Drawing.Size(110, 20)
        DatNut(Me.cmdAdd, "cmdAdd", New Point(98, 444), New Size(85, 26), "Thêm")
        DatNut(Me.cmdSave, "cmdSave", New Point(191, 444), New Size(85, 26), "Lưu")
        DatNut(Me.cmdDelete, "cmdDelete", New Point(284, 444), New Size(85, 26), "Xóa")
        DatNut(Me.cmdExport, "cmdExport", New Point(377, 444), New Size(85, 26), "Xuất Excel")
        DatNut(Me.cmdClose, "cmdClose", New Point(687, 444), New Size(85, 26), "Thoát")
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
        Me.Name = Me.GetType.Name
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
