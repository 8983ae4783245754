<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmESS_Lop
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmESS_Lop))
        Me.txtSo_SV = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.cmbNien_khoa1 = New System.Windows.Forms.ComboBox
        Me.cmbNien_khoa = New System.Windows.Forms.ComboBox
        Me.txtTen_lop = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.cmbID_chuyen_nganh = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.cmbID_khoa = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmbID_he = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtKhoa_hoc = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.cmdSave = New DevExpress.XtraEditors.SimpleButton
        Me.ImgMain = New DevExpress.Utils.ImageCollection(Me.components)
        Me.cmdClose = New DevExpress.XtraEditors.SimpleButton
        Me.radLTC = New System.Windows.Forms.RadioButton
        Me.radLHC = New System.Windows.Forms.RadioButton
        Me.chkLopCN = New System.Windows.Forms.CheckBox
        Me.chkLopHC = New System.Windows.Forms.CheckBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtGVCN = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtDien_thoai = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.Dien_thoai_khoa = New System.Windows.Forms.Label
        Me.txtDien_thoai_khoa = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtTuThang = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtDenThang = New System.Windows.Forms.TextBox
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImgMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtSo_SV
        '
        Me.txtSo_SV.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtSo_SV.Location = New System.Drawing.Point(354, 160)
        Me.txtSo_SV.MaxLength = 6
        Me.txtSo_SV.Name = "txtSo_SV"
        Me.txtSo_SV.Size = New System.Drawing.Size(43, 23)
        Me.txtSo_SV.TabIndex = 9
        Me.txtSo_SV.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(245, 159)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(103, 24)
        Me.Label8.TabIndex = 43
        Me.Label8.Text = "Số sinh viên:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(240, 130)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(14, 24)
        Me.Label10.TabIndex = 42
        Me.Label10.Text = "-"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbNien_khoa1
        '
        Me.cmbNien_khoa1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.cmbNien_khoa1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNien_khoa1.Location = New System.Drawing.Point(261, 130)
        Me.cmbNien_khoa1.Name = "cmbNien_khoa1"
        Me.cmbNien_khoa1.Size = New System.Drawing.Size(138, 24)
        Me.cmbNien_khoa1.TabIndex = 7
        '
        'cmbNien_khoa
        '
        Me.cmbNien_khoa.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.cmbNien_khoa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNien_khoa.Location = New System.Drawing.Point(112, 130)
        Me.cmbNien_khoa.Name = "cmbNien_khoa"
        Me.cmbNien_khoa.Size = New System.Drawing.Size(122, 24)
        Me.cmbNien_khoa.TabIndex = 6
        '
        'txtTen_lop
        '
        Me.txtTen_lop.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtTen_lop.Location = New System.Drawing.Point(112, 160)
        Me.txtTen_lop.MaxLength = 20
        Me.txtTen_lop.Name = "txtTen_lop"
        Me.txtTen_lop.Size = New System.Drawing.Size(110, 23)
        Me.txtTen_lop.TabIndex = 8
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(37, 159)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(75, 24)
        Me.Label6.TabIndex = 38
        Me.Label6.Text = "Tên lớp:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(28, 130)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(77, 24)
        Me.Label7.TabIndex = 37
        Me.Label7.Text = "Niên khoá:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbID_chuyen_nganh
        '
        Me.cmbID_chuyen_nganh.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.cmbID_chuyen_nganh.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbID_chuyen_nganh.Location = New System.Drawing.Point(112, 100)
        Me.cmbID_chuyen_nganh.Name = "cmbID_chuyen_nganh"
        Me.cmbID_chuyen_nganh.Size = New System.Drawing.Size(287, 24)
        Me.cmbID_chuyen_nganh.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(-10, 100)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(121, 24)
        Me.Label4.TabIndex = 35
        Me.Label4.Text = "Nghề:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(8, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(98, 24)
        Me.Label3.TabIndex = 33
        Me.Label3.Text = "Khoá học:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbID_khoa
        '
        Me.cmbID_khoa.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.cmbID_khoa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbID_khoa.Location = New System.Drawing.Point(112, 69)
        Me.cmbID_khoa.Name = "cmbID_khoa"
        Me.cmbID_khoa.Size = New System.Drawing.Size(287, 24)
        Me.cmbID_khoa.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(8, 69)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(98, 24)
        Me.Label2.TabIndex = 31
        Me.Label2.Text = "Khoa:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbID_he
        '
        Me.cmbID_he.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.cmbID_he.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbID_he.Location = New System.Drawing.Point(112, 39)
        Me.cmbID_he.Name = "cmbID_he"
        Me.cmbID_he.Size = New System.Drawing.Size(287, 24)
        Me.cmbID_he.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(8, 39)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 24)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "Trình độ :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtKhoa_hoc
        '
        Me.txtKhoa_hoc.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtKhoa_hoc.Location = New System.Drawing.Point(112, 10)
        Me.txtKhoa_hoc.MaxLength = 20
        Me.txtKhoa_hoc.Name = "txtKhoa_hoc"
        Me.txtKhoa_hoc.Size = New System.Drawing.Size(79, 23)
        Me.txtKhoa_hoc.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(197, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(25, 24)
        Me.Label5.TabIndex = 46
        Me.Label5.Text = "(*)"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.ForeColor = System.Drawing.Color.Red
        Me.Label9.Location = New System.Drawing.Point(399, 39)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(25, 24)
        Me.Label9.TabIndex = 47
        Me.Label9.Text = "(*)"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.ForeColor = System.Drawing.Color.Red
        Me.Label11.Location = New System.Drawing.Point(399, 69)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(25, 24)
        Me.Label11.TabIndex = 48
        Me.Label11.Text = "(*)"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.ForeColor = System.Drawing.Color.Red
        Me.Label12.Location = New System.Drawing.Point(399, 100)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(25, 24)
        Me.Label12.TabIndex = 49
        Me.Label12.Text = "(*)"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.ForeColor = System.Drawing.Color.Red
        Me.Label13.Location = New System.Drawing.Point(399, 130)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(25, 24)
        Me.Label13.TabIndex = 50
        Me.Label13.Text = "(*)"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.ForeColor = System.Drawing.Color.Red
        Me.Label14.Location = New System.Drawing.Point(224, 159)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(25, 24)
        Me.Label14.TabIndex = 51
        Me.Label14.Text = "(*)"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'cmdSave
        '
        Me.cmdSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSave.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSave.Appearance.Options.UseFont = True
        Me.cmdSave.ImageIndex = 10
        Me.cmdSave.ImageList = Me.ImgMain
        Me.cmdSave.Location = New System.Drawing.Point(227, 363)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(97, 30)
        Me.cmdSave.TabIndex = 242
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
        '
        'cmdClose
        '
        Me.cmdClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdClose.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.Appearance.Options.UseFont = True
        Me.cmdClose.ImageIndex = 7
        Me.cmdClose.ImageList = Me.ImgMain
        Me.cmdClose.Location = New System.Drawing.Point(327, 363)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(97, 30)
        Me.cmdClose.TabIndex = 241
        Me.cmdClose.Text = "Thoát"
        '
        'radLTC
        '
        Me.radLTC.AutoSize = True
        Me.radLTC.BackColor = System.Drawing.Color.Transparent
        Me.radLTC.Location = New System.Drawing.Point(245, 12)
        Me.radLTC.Name = "radLTC"
        Me.radLTC.Size = New System.Drawing.Size(69, 20)
        Me.radLTC.TabIndex = 243
        Me.radLTC.Text = "Tín chỉ"
        Me.radLTC.UseVisualStyleBackColor = False
        '
        'radLHC
        '
        Me.radLHC.AutoSize = True
        Me.radLHC.BackColor = System.Drawing.Color.Transparent
        Me.radLHC.Checked = True
        Me.radLHC.Location = New System.Drawing.Point(314, 11)
        Me.radLHC.Name = "radLHC"
        Me.radLHC.Size = New System.Drawing.Size(59, 20)
        Me.radLHC.TabIndex = 243
        Me.radLHC.TabStop = True
        Me.radLHC.Text = "Nghề"
        Me.radLHC.UseVisualStyleBackColor = False
        '
        'chkLopCN
        '
        Me.chkLopCN.AutoSize = True
        Me.chkLopCN.BackColor = System.Drawing.Color.Transparent
        Me.chkLopCN.Checked = True
        Me.chkLopCN.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkLopCN.Location = New System.Drawing.Point(251, 328)
        Me.chkLopCN.Name = "chkLopCN"
        Me.chkLopCN.Size = New System.Drawing.Size(146, 20)
        Me.chkLopCN.TabIndex = 244
        Me.chkLopCN.Text = "Lớp chuyên ngành"
        Me.chkLopCN.UseVisualStyleBackColor = False
        '
        'chkLopHC
        '
        Me.chkLopHC.AutoSize = True
        Me.chkLopHC.BackColor = System.Drawing.Color.Transparent
        Me.chkLopHC.Checked = True
        Me.chkLopHC.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkLopHC.Location = New System.Drawing.Point(113, 328)
        Me.chkLopHC.Name = "chkLopHC"
        Me.chkLopHC.Size = New System.Drawing.Size(127, 20)
        Me.chkLopHC.TabIndex = 244
        Me.chkLopHC.Text = "Lớp hành chính"
        Me.chkLopHC.UseVisualStyleBackColor = False
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Location = New System.Drawing.Point(35, 188)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(75, 24)
        Me.Label16.TabIndex = 38
        Me.Label16.Text = "GVCN:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtGVCN
        '
        Me.txtGVCN.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtGVCN.Location = New System.Drawing.Point(112, 186)
        Me.txtGVCN.MaxLength = 200
        Me.txtGVCN.Name = "txtGVCN"
        Me.txtGVCN.Size = New System.Drawing.Size(287, 23)
        Me.txtGVCN.TabIndex = 8
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Location = New System.Drawing.Point(15, 215)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(94, 24)
        Me.Label17.TabIndex = 38
        Me.Label17.Text = "Điện thoại:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtDien_thoai
        '
        Me.txtDien_thoai.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtDien_thoai.Location = New System.Drawing.Point(112, 215)
        Me.txtDien_thoai.MaxLength = 200
        Me.txtDien_thoai.Name = "txtDien_thoai"
        Me.txtDien_thoai.Size = New System.Drawing.Size(287, 23)
        Me.txtDien_thoai.TabIndex = 8
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Location = New System.Drawing.Point(15, 243)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(94, 24)
        Me.Label18.TabIndex = 38
        Me.Label18.Text = "Email:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtEmail
        '
        Me.txtEmail.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtEmail.Location = New System.Drawing.Point(113, 242)
        Me.txtEmail.MaxLength = 200
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(287, 23)
        Me.txtEmail.TabIndex = 8
        '
        'Dien_thoai_khoa
        '
        Me.Dien_thoai_khoa.BackColor = System.Drawing.Color.Transparent
        Me.Dien_thoai_khoa.Location = New System.Drawing.Point(8, 271)
        Me.Dien_thoai_khoa.Name = "Dien_thoai_khoa"
        Me.Dien_thoai_khoa.Size = New System.Drawing.Size(100, 24)
        Me.Dien_thoai_khoa.TabIndex = 38
        Me.Dien_thoai_khoa.Text = "SĐT khoa:"
        Me.Dien_thoai_khoa.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtDien_thoai_khoa
        '
        Me.txtDien_thoai_khoa.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtDien_thoai_khoa.Location = New System.Drawing.Point(112, 270)
        Me.txtDien_thoai_khoa.MaxLength = 200
        Me.txtDien_thoai_khoa.Name = "txtDien_thoai_khoa"
        Me.txtDien_thoai_khoa.Size = New System.Drawing.Size(287, 23)
        Me.txtDien_thoai_khoa.TabIndex = 8
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Location = New System.Drawing.Point(6, 298)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(100, 24)
        Me.Label15.TabIndex = 38
        Me.Label15.Text = "Học từ tháng:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTuThang
        '
        Me.txtTuThang.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtTuThang.Location = New System.Drawing.Point(113, 299)
        Me.txtTuThang.MaxLength = 200
        Me.txtTuThang.Name = "txtTuThang"
        Me.txtTuThang.Size = New System.Drawing.Size(109, 23)
        Me.txtTuThang.TabIndex = 8
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Location = New System.Drawing.Point(224, 299)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(76, 24)
        Me.Label19.TabIndex = 38
        Me.Label19.Text = "đến tháng:"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtDenThang
        '
        Me.txtDenThang.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtDenThang.Location = New System.Drawing.Point(298, 299)
        Me.txtDenThang.MaxLength = 200
        Me.txtDenThang.Name = "txtDenThang"
        Me.txtDenThang.Size = New System.Drawing.Size(102, 23)
        Me.txtDenThang.TabIndex = 8
        '
        'frmESS_Lop
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(434, 407)
        Me.Controls.Add(Me.chkLopHC)
        Me.Controls.Add(Me.chkLopCN)
        Me.Controls.Add(Me.radLHC)
        Me.Controls.Add(Me.radLTC)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cmbID_chuyen_nganh)
        Me.Controls.Add(Me.cmbID_khoa)
        Me.Controls.Add(Me.cmbID_he)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtKhoa_hoc)
        Me.Controls.Add(Me.txtSo_SV)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.cmbNien_khoa1)
        Me.Controls.Add(Me.cmbNien_khoa)
        Me.Controls.Add(Me.txtDenThang)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.txtTuThang)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.txtDien_thoai_khoa)
        Me.Controls.Add(Me.Dien_thoai_khoa)
        Me.Controls.Add(Me.txtEmail)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.txtDien_thoai)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.txtGVCN)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.txtTen_lop)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "frmESS_Lop"
        Me.Text = "LOP HOC"
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImgMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtSo_SV As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cmbNien_khoa1 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbNien_khoa As System.Windows.Forms.ComboBox
    Friend WithEvents txtTen_lop As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cmbID_chuyen_nganh As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbID_khoa As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbID_he As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtKhoa_hoc As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents cmdSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ImgMain As DevExpress.Utils.ImageCollection
    Friend WithEvents cmdClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents radLTC As System.Windows.Forms.RadioButton
    Friend WithEvents radLHC As System.Windows.Forms.RadioButton
    Friend WithEvents chkLopCN As System.Windows.Forms.CheckBox
    Friend WithEvents chkLopHC As System.Windows.Forms.CheckBox
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtDien_thoai As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtGVCN As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtDien_thoai_khoa As System.Windows.Forms.TextBox
    Friend WithEvents Dien_thoai_khoa As System.Windows.Forms.Label
    Friend WithEvents txtTuThang As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtDenThang As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
End Class
