<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmESS_ThongKeSiSo_New
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.dtpNgay = New System.Windows.Forms.DateTimePicker()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.cbxKhoa_hoc = New System.Windows.Forms.ComboBox()
        Me.cbxKhoa = New System.Windows.Forms.ComboBox()
        Me.cbxHe = New System.Windows.Forms.ComboBox()
        Me.cbxNghe = New System.Windows.Forms.ComboBox()
        Me.rdFull = New System.Windows.Forms.RadioButton()
        Me.rdDangHoc = New System.Windows.Forms.RadioButton()
        Me.rdRaTruong = New System.Windows.Forms.RadioButton()
        Me.btnInDanhSach = New DevExpress.XtraEditors.SimpleButton()
        Me.btnTomTat = New DevExpress.XtraEditors.SimpleButton()
        Me.btnThoat = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Location = New System.Drawing.Point(531, 67)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(169, 24)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "THỐNG KÊ SĨ SỐ"
        '
        'dtpNgay
        '
        Me.dtpNgay.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpNgay.Location = New System.Drawing.Point(478, 123)
        Me.dtpNgay.Name = "dtpNgay"
        Me.dtpNgay.ShowCheckBox = True
        Me.dtpNgay.Size = New System.Drawing.Size(313, 23)
        Me.dtpNgay.TabIndex = 1
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Location = New System.Drawing.Point(333, 126)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(139, 18)
        Me.LabelControl2.TabIndex = 0
        Me.LabelControl2.Text = "Thống kê đến ngày: "
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Location = New System.Drawing.Point(333, 154)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(142, 18)
        Me.LabelControl3.TabIndex = 0
        Me.LabelControl3.Text = "Thống kê theo khóa: "
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Location = New System.Drawing.Point(333, 182)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(142, 18)
        Me.LabelControl4.TabIndex = 0
        Me.LabelControl4.Text = "Thống kê theo khoa: "
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Location = New System.Drawing.Point(333, 210)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(132, 18)
        Me.LabelControl5.TabIndex = 0
        Me.LabelControl5.Text = "Thống kê theo hệ:  "
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Location = New System.Drawing.Point(332, 238)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(143, 18)
        Me.LabelControl6.TabIndex = 0
        Me.LabelControl6.Text = "Thống kê theo nghề: "
        '
        'cbxKhoa_hoc
        '
        Me.cbxKhoa_hoc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxKhoa_hoc.FormattingEnabled = True
        Me.cbxKhoa_hoc.Location = New System.Drawing.Point(477, 151)
        Me.cbxKhoa_hoc.Name = "cbxKhoa_hoc"
        Me.cbxKhoa_hoc.Size = New System.Drawing.Size(314, 24)
        Me.cbxKhoa_hoc.TabIndex = 4
        '
        'cbxKhoa
        '
        Me.cbxKhoa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxKhoa.FormattingEnabled = True
        Me.cbxKhoa.Location = New System.Drawing.Point(477, 180)
        Me.cbxKhoa.Name = "cbxKhoa"
        Me.cbxKhoa.Size = New System.Drawing.Size(314, 24)
        Me.cbxKhoa.TabIndex = 4
        '
        'cbxHe
        '
        Me.cbxHe.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxHe.FormattingEnabled = True
        Me.cbxHe.Location = New System.Drawing.Point(477, 209)
        Me.cbxHe.Name = "cbxHe"
        Me.cbxHe.Size = New System.Drawing.Size(314, 24)
        Me.cbxHe.TabIndex = 4
        '
        'cbxNghe
        '
        Me.cbxNghe.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxNghe.FormattingEnabled = True
        Me.cbxNghe.Location = New System.Drawing.Point(477, 238)
        Me.cbxNghe.Name = "cbxNghe"
        Me.cbxNghe.Size = New System.Drawing.Size(314, 24)
        Me.cbxNghe.TabIndex = 4
        '
        'rdFull
        '
        Me.rdFull.AutoSize = True
        Me.rdFull.Location = New System.Drawing.Point(477, 97)
        Me.rdFull.Name = "rdFull"
        Me.rdFull.Size = New System.Drawing.Size(73, 20)
        Me.rdFull.TabIndex = 5
        Me.rdFull.Text = "Toàn bộ"
        Me.rdFull.UseVisualStyleBackColor = True
        '
        'rdDangHoc
        '
        Me.rdDangHoc.AutoSize = True
        Me.rdDangHoc.Checked = True
        Me.rdDangHoc.Location = New System.Drawing.Point(580, 97)
        Me.rdDangHoc.Name = "rdDangHoc"
        Me.rdDangHoc.Size = New System.Drawing.Size(80, 20)
        Me.rdDangHoc.TabIndex = 5
        Me.rdDangHoc.TabStop = True
        Me.rdDangHoc.Text = "Đang học"
        Me.rdDangHoc.UseVisualStyleBackColor = True
        '
        'rdRaTruong
        '
        Me.rdRaTruong.AutoSize = True
        Me.rdRaTruong.Location = New System.Drawing.Point(690, 97)
        Me.rdRaTruong.Name = "rdRaTruong"
        Me.rdRaTruong.Size = New System.Drawing.Size(100, 20)
        Me.rdRaTruong.TabIndex = 5
        Me.rdRaTruong.Text = "Đã ra trường"
        Me.rdRaTruong.UseVisualStyleBackColor = True
        '
        'btnInDanhSach
        '
        Me.btnInDanhSach.Image = My.Resources.Resources.print1
        Me.btnInDanhSach.Location = New System.Drawing.Point(477, 268)
        Me.btnInDanhSach.LookAndFeel.SkinName = "Lilian"
        Me.btnInDanhSach.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnInDanhSach.Name = "btnInDanhSach"
        Me.btnInDanhSach.Size = New System.Drawing.Size(105, 30)
        Me.btnInDanhSach.TabIndex = 3
        Me.btnInDanhSach.Text = "In danh sách"
        '
        'btnTomTat
        '
        Me.btnTomTat.Image = My.Resources.Resources.print1
        Me.btnTomTat.Location = New System.Drawing.Point(585, 268)
        Me.btnTomTat.LookAndFeel.SkinName = "Lilian"
        Me.btnTomTat.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnTomTat.Name = "btnTomTat"
        Me.btnTomTat.Size = New System.Drawing.Size(115, 30)
        Me.btnTomTat.TabIndex = 3
        Me.btnTomTat.Text = "Báo cáo tóm tắt"
        '
        'btnThoat
        '
        Me.btnThoat.Image = My.Resources.Resources.Close
        Me.btnThoat.Location = New System.Drawing.Point(703, 268)
        Me.btnThoat.LookAndFeel.SkinName = "Lilian"
        Me.btnThoat.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnThoat.Name = "btnThoat"
        Me.btnThoat.Size = New System.Drawing.Size(87, 30)
        Me.btnThoat.TabIndex = 3
        Me.btnThoat.Text = "Thoát"
        '
        'frmESS_ThongKeSiSo_New
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1251, 473)
        Me.Controls.Add(Me.rdRaTruong)
        Me.Controls.Add(Me.rdDangHoc)
        Me.Controls.Add(Me.rdFull)
        Me.Controls.Add(Me.cbxNghe)
        Me.Controls.Add(Me.cbxHe)
        Me.Controls.Add(Me.cbxKhoa)
        Me.Controls.Add(Me.cbxKhoa_hoc)
        Me.Controls.Add(Me.btnInDanhSach)
        Me.Controls.Add(Me.btnTomTat)
        Me.Controls.Add(Me.btnThoat)
        Me.Controls.Add(Me.dtpNgay)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmESS_ThongKeSiSo_New"
        Me.Text = "frmESS_ThongKeSiSo_New"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtpNgay As System.Windows.Forms.DateTimePicker
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnThoat As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnInDanhSach As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cbxKhoa_hoc As System.Windows.Forms.ComboBox
    Friend WithEvents cbxKhoa As System.Windows.Forms.ComboBox
    Friend WithEvents cbxHe As System.Windows.Forms.ComboBox
    Friend WithEvents cbxNghe As System.Windows.Forms.ComboBox
    Friend WithEvents btnTomTat As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents rdFull As System.Windows.Forms.RadioButton
    Friend WithEvents rdDangHoc As System.Windows.Forms.RadioButton
    Friend WithEvents rdRaTruong As System.Windows.Forms.RadioButton
End Class
