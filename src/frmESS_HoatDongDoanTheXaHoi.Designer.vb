<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmESS_HoatDongDoanTheXaHoi
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmESS_HoatDongDoanTheXaHoi))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.dtmNgay_thang = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblLop_hoc = New System.Windows.Forms.Label()
        Me.lblHo_ten = New System.Windows.Forms.Label()
        Me.txtNoi_dung = New System.Windows.Forms.TextBox()
        Me.txtKet_qua = New System.Windows.Forms.TextBox()
        Me.txtDiem_thuong = New System.Windows.Forms.TextBox()
        Me.txtMa_sv = New System.Windows.Forms.TextBox()
        Me.cmdTim_sv = New System.Windows.Forms.Button()
        Me.cmdSave = New DevExpress.XtraEditors.SimpleButton()
        Me.ImgMain = New DevExpress.Utils.ImageCollection(Me.components)
        Me.cmdClose = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.ImgMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(2, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(554, 22)
        Me.Label1.TabIndex = 32
        Me.Label1.Text = "THÊM HOẠT ĐỘNG SINH VIÊN"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(347, 72)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(93, 22)
        Me.Label4.TabIndex = 55
        Me.Label4.Text = "Ngày tháng :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtmNgay_thang
        '
        Me.dtmNgay_thang.Checked = False
        Me.dtmNgay_thang.CustomFormat = "dd/MM/yyyy"
        Me.dtmNgay_thang.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtmNgay_thang.Location = New System.Drawing.Point(437, 75)
        Me.dtmNgay_thang.Name = "dtmNgay_thang"
        Me.dtmNgay_thang.ShowCheckBox = True
        Me.dtmNgay_thang.Size = New System.Drawing.Size(107, 22)
        Me.dtmNgay_thang.TabIndex = 57
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 73)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(87, 22)
        Me.Label2.TabIndex = 58
        Me.Label2.Text = "Mã SV  :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(17, 106)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(87, 22)
        Me.Label3.TabIndex = 59
        Me.Label3.Text = "Họ Tên  :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(354, 106)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(87, 22)
        Me.Label5.TabIndex = 60
        Me.Label5.Text = "Lớp học  :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(329, 133)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(112, 22)
        Me.Label6.TabIndex = 62
        Me.Label6.Text = "Điểm thưởng  :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(7, 133)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(97, 22)
        Me.Label7.TabIndex = 61
        Me.Label7.Text = "Kết quả đạt :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(20, 166)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(84, 52)
        Me.Label8.TabIndex = 63
        Me.Label8.Text = "Nội dung hoạt động"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblLop_hoc
        '
        Me.lblLop_hoc.BackColor = System.Drawing.Color.Transparent
        Me.lblLop_hoc.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLop_hoc.Location = New System.Drawing.Point(437, 106)
        Me.lblLop_hoc.Name = "lblLop_hoc"
        Me.lblLop_hoc.Size = New System.Drawing.Size(107, 22)
        Me.lblLop_hoc.TabIndex = 65
        Me.lblLop_hoc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblHo_ten
        '
        Me.lblHo_ten.BackColor = System.Drawing.Color.Transparent
        Me.lblHo_ten.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHo_ten.Location = New System.Drawing.Point(107, 106)
        Me.lblHo_ten.Name = "lblHo_ten"
        Me.lblHo_ten.Size = New System.Drawing.Size(208, 22)
        Me.lblHo_ten.TabIndex = 64
        Me.lblHo_ten.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtNoi_dung
        '
        Me.txtNoi_dung.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtNoi_dung.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.txtNoi_dung.Location = New System.Drawing.Point(107, 164)
        Me.txtNoi_dung.MaxLength = 50
        Me.txtNoi_dung.Multiline = True
        Me.txtNoi_dung.Name = "txtNoi_dung"
        Me.txtNoi_dung.Size = New System.Drawing.Size(437, 57)
        Me.txtNoi_dung.TabIndex = 106
        '
        'txtKet_qua
        '
        Me.txtKet_qua.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtKet_qua.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.txtKet_qua.Location = New System.Drawing.Point(106, 135)
        Me.txtKet_qua.MaxLength = 50
        Me.txtKet_qua.Multiline = True
        Me.txtKet_qua.Name = "txtKet_qua"
        Me.txtKet_qua.Size = New System.Drawing.Size(208, 22)
        Me.txtKet_qua.TabIndex = 105
        '
        'txtDiem_thuong
        '
        Me.txtDiem_thuong.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtDiem_thuong.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.txtDiem_thuong.Location = New System.Drawing.Point(437, 135)
        Me.txtDiem_thuong.MaxLength = 50
        Me.txtDiem_thuong.Multiline = True
        Me.txtDiem_thuong.Name = "txtDiem_thuong"
        Me.txtDiem_thuong.Size = New System.Drawing.Size(107, 22)
        Me.txtDiem_thuong.TabIndex = 104
        '
        'txtMa_sv
        '
        Me.txtMa_sv.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtMa_sv.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.txtMa_sv.Location = New System.Drawing.Point(106, 74)
        Me.txtMa_sv.MaxLength = 50
        Me.txtMa_sv.Multiline = True
        Me.txtMa_sv.Name = "txtMa_sv"
        Me.txtMa_sv.Size = New System.Drawing.Size(109, 22)
        Me.txtMa_sv.TabIndex = 107
        '
        'cmdTim_sv
        '
        Me.cmdTim_sv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTim_sv.ForeColor = System.Drawing.Color.Red
        Me.cmdTim_sv.Image = My.Resources.Resources.Search
        Me.cmdTim_sv.Location = New System.Drawing.Point(216, 74)
        Me.cmdTim_sv.Name = "cmdTim_sv"
        Me.cmdTim_sv.Size = New System.Drawing.Size(33, 22)
        Me.cmdTim_sv.TabIndex = 108
        Me.cmdTim_sv.UseVisualStyleBackColor = True
        '
        'cmdSave
        '
        Me.cmdSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSave.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSave.Appearance.Options.UseFont = True
        Me.cmdSave.ImageIndex = 10
        Me.cmdSave.ImageList = Me.ImgMain
        Me.cmdSave.Location = New System.Drawing.Point(356, 234)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(91, 28)
        Me.cmdSave.TabIndex = 233
        Me.cmdSave.Text = "Lưu"
        '
        'ImgMain
        '
        Me.ImgMain.ImageStream = CType(resources.GetObject("ImgMain.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ImgMain.Images.SetKeyName(0, "Add.png")
        Me.ImgMain.Images.SetKeyName(1, "Back.png")
        Me.ImgMain.Images.SetKeyName(2, "Bar Chart.png")
        Me.ImgMain.Images.SetKeyName(3, "Comment.png")
        Me.ImgMain.Images.SetKeyName(4, "Delete.png")
        Me.ImgMain.Images.SetKeyName(5, "Email.png")
        Me.ImgMain.Images.SetKeyName(6, "excel.ico")
        Me.ImgMain.Images.SetKeyName(7, "Exit.png")
        Me.ImgMain.Images.SetKeyName(8, "Info.png")
        Me.ImgMain.Images.SetKeyName(9, "Line Chart.png")
        Me.ImgMain.Images.SetKeyName(10, "Load.png")
        Me.ImgMain.Images.SetKeyName(11, "Loading.png")
        Me.ImgMain.Images.SetKeyName(12, "Modify.png")
        Me.ImgMain.Images.SetKeyName(13, "Next.png")
        Me.ImgMain.Images.SetKeyName(14, "Picture.png")
        Me.ImgMain.Images.SetKeyName(15, "Pie Chart.png")
        Me.ImgMain.Images.SetKeyName(16, "Print.png")
        Me.ImgMain.Images.SetKeyName(17, "Profile.png")
        Me.ImgMain.Images.SetKeyName(18, "Save.png")
        Me.ImgMain.Images.SetKeyName(19, "Search.png")
        Me.ImgMain.Images.SetKeyName(20, "Warning.png")
        Me.ImgMain.Images.SetKeyName(21, "word.ico")
        Me.ImgMain.Images.SetKeyName(22, "1665.ico")
        Me.ImgMain.Images.SetKeyName(23, "1669.ico")
        Me.ImgMain.Images.SetKeyName(24, "3623.ico")
        Me.ImgMain.Images.SetKeyName(25, "3621.ico")
        '
        'cmdClose
        '
        Me.cmdClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdClose.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.Appearance.Options.UseFont = True
        Me.cmdClose.ImageIndex = 7
        Me.cmdClose.ImageList = Me.ImgMain
        Me.cmdClose.Location = New System.Drawing.Point(453, 234)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(91, 28)
        Me.cmdClose.TabIndex = 232
        Me.cmdClose.Text = "Thoát"
        '
        'frmESS_HoatDongDoanTheXaHoi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(556, 270)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cmdTim_sv)
        Me.Controls.Add(Me.txtMa_sv)
        Me.Controls.Add(Me.txtNoi_dung)
        Me.Controls.Add(Me.txtKet_qua)
        Me.Controls.Add(Me.txtDiem_thuong)
        Me.Controls.Add(Me.lblLop_hoc)
        Me.Controls.Add(Me.lblHo_ten)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.dtmNgay_thang)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmESS_HoatDongDoanTheXaHoi"
        Me.Text = "HOAT DONG DOAN THE XA HOI"
        CType(Me.ImgMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents dtmNgay_thang As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblLop_hoc As System.Windows.Forms.Label
    Friend WithEvents lblHo_ten As System.Windows.Forms.Label
    Friend WithEvents txtNoi_dung As System.Windows.Forms.TextBox
    Friend WithEvents txtKet_qua As System.Windows.Forms.TextBox
    Friend WithEvents txtDiem_thuong As System.Windows.Forms.TextBox
    Friend WithEvents txtMa_sv As System.Windows.Forms.TextBox
    Friend WithEvents cmdTim_sv As System.Windows.Forms.Button
    Friend WithEvents cmdSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ImgMain As DevExpress.Utils.ImageCollection
    Friend WithEvents cmdClose As DevExpress.XtraEditors.SimpleButton
End Class
