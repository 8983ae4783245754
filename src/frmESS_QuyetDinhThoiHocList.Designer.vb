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
        NhanTrong(Me.Label1, "Label1", New Point(12, 15), New Size(60, 20), "Học kỳ:")
        HopChon(Me.cmbHoc_ky, "cmbHoc_ky", New Point(78, 12), New Size(70, 21))
        NhanTrong(Me.Label2, "Label2", New Point(170, 15), New Size(60, 20), "Năm học:")
        HopChon(Me.cmbNam_hoc, "cmbNam_hoc", New Point(236, 12), New Size(110, 21))
        DatNut(Me.cmdLoad, "cmdLoad", New Point(360, 9), New Size(90, 26), "Xem")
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
        NhanTrong(Me.Label3, "Label3", New Point(12, 355), New Size(80, 20), "Sinh viên:")
        NhanTrong(Me.lblSinh_vien, "lblSinh_vien", New Point(98, 355), New Size(330, 20), "")
        DatNut(Me.cmdTim_sv, "cmdTim_sv", New Point(440, 350), New Size(110, 26), "Chọn sinh viên")
        NhanTrong(Me.Label4, "Label4", New Point(12, 385), New Size(80, 20), "Số quyết định:")
        '
        'txtSo_qd
        '
        Me.txtSo_qd.Name = "txtSo_qd"
        Me.txtSo_qd.Location = New System.Drawing.Point(98, 382)
        Me.txtSo_qd.MaxLength = 50
        Me.txtSo_qd.Size = New System.Drawing.Size(150, 20)
        NhanTrong(Me.Label5, "Label5", New Point(270, 385), New Size(90, 20), "Ngày quyết định:")
        '
        'dtmNgay_qd
        '
        Me.dtmNgay_qd.Name = "dtmNgay_qd"
        Me.dtmNgay_qd.CustomFormat = "dd/MM/yyyy"
        Me.dtmNgay_qd.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtmNgay_qd.Location = New System.Drawing.Point(366, 382)
        Me.dtmNgay_qd.Size = New System.Drawing.Size(110, 20)
        NhanTrong(Me.Label6, "Label6", New Point(500, 385), New Size(90, 20), "Loại quyết định:")
        HopChon(Me.cmbLoai_qd, "cmbLoai_qd", New Point(596, 382), New Size(150, 21))
        NhanTrong(Me.Label7, "Label7", New Point(12, 413), New Size(80, 20), "Lý do:")
        '
        'txtLy_do
        '
        Me.txtLy_do.Name = "txtLy_do"
        Me.txtLy_do.Location = New System.Drawing.Point(98, 410)
        Me.txtLy_do.MaxLength = 200
        Me.txtLy_do.Size = New System.Drawing.Size(648, 20)
        DatNut(Me.cmdAdd, "cmdAdd", New Point(98, 444), New Size(85, 26), "Thêm")
        DatNut(Me.cmdSave, "cmdSave", New Point(191, 444), New Size(85, 26), "Lưu")
        DatNut(Me.cmdDelete, "cmdDelete", New Point(284, 444), New Size(85, 26), "Xóa")
        DatNut(Me.cmdPrint, "cmdPrint", New Point(377, 444), New Size(130, 26), "In thư xóa tên")
        DatNut(Me.cmdClose, "cmdClose", New Point(787, 444), New Size(85, 26), "Thoát")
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
