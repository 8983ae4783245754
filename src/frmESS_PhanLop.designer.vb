Partial Class frmESS_PhanLop
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmESS_PhanLop))
        Me.optAll2 = New System.Windows.Forms.CheckBox
        Me.optAll1 = New System.Windows.Forms.CheckBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.cmbID_cn = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmbKhoa_hoc = New System.Windows.Forms.ComboBox
        Me.cmbID_khoa = New System.Windows.Forms.ComboBox
        Me.cmbID_he = New System.Windows.Forms.ComboBox
        Me.grdDanh_sach = New System.Windows.Forms.DataGrid
        Me.chkKQ_truoc = New System.Windows.Forms.CheckBox
        Me.LinkLop = New System.Windows.Forms.LinkLabel
        Me.lsvField_HoSo = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.ListView2 = New System.Windows.Forms.ListView
        Me.Label8 = New System.Windows.Forms.Label
        Me.lsvDS_Lop = New System.Windows.Forms.ListView
        Me.lblNum_sv2 = New System.Windows.Forms.Label
        Me.lblSo_sv2 = New System.Windows.Forms.Label
        Me.grdDanh_sach_Theolop = New System.Windows.Forms.DataGrid
        Me.lblNum_sv1 = New System.Windows.Forms.Label
        Me.lblSo_sv1 = New System.Windows.Forms.Label
        Me.cmbField1 = New System.Windows.Forms.ComboBox
        Me.cmbValue1 = New System.Windows.Forms.ComboBox
        Me.lblValues1 = New System.Windows.Forms.Label
        Me.lblFields = New System.Windows.Forms.Label
        Me.cmbOperator1 = New System.Windows.Forms.ComboBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.lblOperators = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.cmbCN = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.cmbKhoaHoc = New System.Windows.Forms.ComboBox
        Me.cmbKhoa = New System.Windows.Forms.ComboBox
        Me.cmbHe = New System.Windows.Forms.ComboBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.cmbF1 = New System.Windows.Forms.ComboBox
        Me.cmbValue = New System.Windows.Forms.ComboBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.cmbOpera = New System.Windows.Forms.ComboBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.ErrPro = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.grdDsLopChon = New System.Windows.Forms.DataGridView
        Me.Chon = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.Ten_lop = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grdHoSo = New System.Windows.Forms.DataGridView
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.FieldName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grdViewDanhSachChon = New System.Windows.Forms.DataGridView
        Me.DataGridViewCheckBoxColumn3 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Nghe_tuyen_sinh2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grdViewDanhSach = New System.Windows.Forms.DataGridView
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Nghe_tuyen_sinh = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label17 = New System.Windows.Forms.Label
        Me.lblSo_sv = New System.Windows.Forms.Label
        Me.lblSo_sv_chon = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.grdHoSoSx = New System.Windows.Forms.DataGridView
        Me.DataGridViewCheckBoxColumn4 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label18 = New System.Windows.Forms.Label
        Me.chkOld = New System.Windows.Forms.CheckBox
        Me.cmdDelete = New DevExpress.XtraEditors.SimpleButton
        Me.ImgMain = New DevExpress.Utils.ImageCollection(Me.components)
        Me.cmdAdd_lop = New DevExpress.XtraEditors.SimpleButton
        Me.cmdProcess = New DevExpress.XtraEditors.SimpleButton
        Me.cmdClose = New DevExpress.XtraEditors.SimpleButton
        Me.cmdSearch = New DevExpress.XtraEditors.SimpleButton
        Me.cmdAdd1 = New DevExpress.XtraEditors.SimpleButton
        Me.cmdRemove1 = New DevExpress.XtraEditors.SimpleButton
        Me.btnAdd = New DevExpress.XtraEditors.SimpleButton
        Me.btnRemove = New DevExpress.XtraEditors.SimpleButton
        Me.check_nv2 = New System.Windows.Forms.CheckBox
        Me.btnTongHop = New DevExpress.XtraEditors.SimpleButton
        Me.btnDel_Field1 = New System.Windows.Forms.Button
        Me.btnAdd_Field1 = New System.Windows.Forms.Button
        Me.btnDel_Field2 = New System.Windows.Forms.Button
        Me.btnAdd_Field2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        CType(Me.grdDanh_sach, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdDanh_sach_Theolop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrPro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdDsLopChon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdHoSo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdViewDanhSachChon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdViewDanhSach, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdHoSoSx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImgMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'optAll2
        '
        Me.optAll2.BackColor = System.Drawing.Color.Transparent
        Me.optAll2.Location = New System.Drawing.Point(523, 198)
        Me.optAll2.Name = "optAll2"
        Me.optAll2.Size = New System.Drawing.Size(109, 22)
        Me.optAll2.TabIndex = 34
        Me.optAll2.Text = "Chọn tất cả"
        Me.optAll2.UseVisualStyleBackColor = False
        '
        'optAll1
        '
        Me.optAll1.BackColor = System.Drawing.Color.Transparent
        Me.optAll1.Location = New System.Drawing.Point(29, 198)
        Me.optAll1.Name = "optAll1"
        Me.optAll1.Size = New System.Drawing.Size(107, 22)
        Me.optAll1.TabIndex = 35
        Me.optAll1.Text = "Chọn tất cả"
        Me.optAll1.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(519, 57)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(164, 19)
        Me.Label2.TabIndex = 125
        Me.Label2.Text = "Danh sách lớp đã chọn"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(597, 52)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(22, 13)
        Me.Label7.TabIndex = 139
        Me.Label7.Text = "CN"
        '
        'cmbID_cn
        '
        Me.cmbID_cn.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.cmbID_cn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbID_cn.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbID_cn.ItemHeight = 16
        Me.cmbID_cn.Location = New System.Drawing.Point(630, 49)
        Me.cmbID_cn.Name = "cmbID_cn"
        Me.cmbID_cn.Size = New System.Drawing.Size(151, 24)
        Me.cmbID_cn.TabIndex = 138
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(583, 25)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(32, 13)
        Me.Label6.TabIndex = 137
        Me.Label6.Text = "Khoa"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(389, 55)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 13)
        Me.Label5.TabIndex = 136
        Me.Label5.Text = "Khóa học"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(389, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(21, 13)
        Me.Label1.TabIndex = 135
        Me.Label1.Text = "Hệ"
        '
        'cmbKhoa_hoc
        '
        Me.cmbKhoa_hoc.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.cmbKhoa_hoc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKhoa_hoc.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbKhoa_hoc.ItemHeight = 16
        Me.cmbKhoa_hoc.Location = New System.Drawing.Point(458, 52)
        Me.cmbKhoa_hoc.Name = "cmbKhoa_hoc"
        Me.cmbKhoa_hoc.Size = New System.Drawing.Size(119, 24)
        Me.cmbKhoa_hoc.TabIndex = 134
        '
        'cmbID_khoa
        '
        Me.cmbID_khoa.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.cmbID_khoa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbID_khoa.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbID_khoa.ItemHeight = 16
        Me.cmbID_khoa.Location = New System.Drawing.Point(630, 22)
        Me.cmbID_khoa.Name = "cmbID_khoa"
        Me.cmbID_khoa.Size = New System.Drawing.Size(151, 24)
        Me.cmbID_khoa.TabIndex = 133
        '
        'cmbID_he
        '
        Me.cmbID_he.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.cmbID_he.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbID_he.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbID_he.ItemHeight = 16
        Me.cmbID_he.Location = New System.Drawing.Point(458, 22)
        Me.cmbID_he.Name = "cmbID_he"
        Me.cmbID_he.Size = New System.Drawing.Size(119, 24)
        Me.cmbID_he.TabIndex = 132
        '
        'grdDanh_sach
        '
        Me.grdDanh_sach.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grdDanh_sach.CaptionVisible = False
        Me.grdDanh_sach.DataMember = ""
        Me.grdDanh_sach.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.grdDanh_sach.Location = New System.Drawing.Point(-3, 219)
        Me.grdDanh_sach.Name = "grdDanh_sach"
        Me.grdDanh_sach.Size = New System.Drawing.Size(380, 332)
        Me.grdDanh_sach.TabIndex = 110
        '
        'chkKQ_truoc
        '
        Me.chkKQ_truoc.Location = New System.Drawing.Point(207, 191)
        Me.chkKQ_truoc.Name = "chkKQ_truoc"
        Me.chkKQ_truoc.Size = New System.Drawing.Size(200, 24)
        Me.chkKQ_truoc.TabIndex = 131
        Me.chkKQ_truoc.Text = "Tìm trong kết quả lần trước"
        '
        'LinkLop
        '
        Me.LinkLop.Location = New System.Drawing.Point(389, 3)
        Me.LinkLop.Name = "LinkLop"
        Me.LinkLop.Size = New System.Drawing.Size(115, 16)
        Me.LinkLop.TabIndex = 130
        Me.LinkLop.TabStop = True
        Me.LinkLop.Text = "Danh sách lớp"
        '
        'lsvField_HoSo
        '
        Me.lsvField_HoSo.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lsvField_HoSo.CheckBoxes = True
        Me.lsvField_HoSo.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.lsvField_HoSo.FullRowSelect = True
        Me.lsvField_HoSo.GridLines = True
        Me.lsvField_HoSo.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lsvField_HoSo.Location = New System.Drawing.Point(-3, 68)
        Me.lsvField_HoSo.Name = "lsvField_HoSo"
        Me.lsvField_HoSo.Size = New System.Drawing.Size(170, 122)
        Me.lsvField_HoSo.TabIndex = 129
        Me.lsvField_HoSo.UseCompatibleStateImageBehavior = False
        Me.lsvField_HoSo.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Width = 196
        '
        'ListView1
        '
        Me.ListView1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ListView1.CheckBoxes = True
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.ListView1.Location = New System.Drawing.Point(207, 68)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(170, 122)
        Me.ListView1.TabIndex = 124
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(202, 52)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(99, 13)
        Me.Label4.TabIndex = 128
        Me.Label4.Text = "Các trường sắp xếp"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(2, 52)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(115, 13)
        Me.Label3.TabIndex = 127
        Me.Label3.Text = "Các trường trong hồ sơ"
        '
        'ListView2
        '
        Me.ListView2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ListView2.CheckBoxes = True
        Me.ListView2.FullRowSelect = True
        Me.ListView2.GridLines = True
        Me.ListView2.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.ListView2.Location = New System.Drawing.Point(618, 92)
        Me.ListView2.Name = "ListView2"
        Me.ListView2.Size = New System.Drawing.Size(163, 96)
        Me.ListView2.TabIndex = 120
        Me.ListView2.UseCompatibleStateImageBehavior = False
        Me.ListView2.View = System.Windows.Forms.View.Details
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(615, 76)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(174, 19)
        Me.Label8.TabIndex = 123
        Me.Label8.Text = "Danh sách lớp đã chọn"
        '
        'lsvDS_Lop
        '
        Me.lsvDS_Lop.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lsvDS_Lop.CheckBoxes = True
        Me.lsvDS_Lop.FullRowSelect = True
        Me.lsvDS_Lop.GridLines = True
        Me.lsvDS_Lop.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lsvDS_Lop.Location = New System.Drawing.Point(392, 92)
        Me.lsvDS_Lop.Name = "lsvDS_Lop"
        Me.lsvDS_Lop.Size = New System.Drawing.Size(184, 96)
        Me.lsvDS_Lop.TabIndex = 119
        Me.lsvDS_Lop.UseCompatibleStateImageBehavior = False
        Me.lsvDS_Lop.View = System.Windows.Forms.View.Details
        '
        'lblNum_sv2
        '
        Me.lblNum_sv2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNum_sv2.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNum_sv2.Location = New System.Drawing.Point(450, 554)
        Me.lblNum_sv2.Name = "lblNum_sv2"
        Me.lblNum_sv2.Size = New System.Drawing.Size(80, 19)
        Me.lblNum_sv2.TabIndex = 115
        Me.lblNum_sv2.Text = "0"
        '
        'lblSo_sv2
        '
        Me.lblSo_sv2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSo_sv2.Location = New System.Drawing.Point(406, 554)
        Me.lblSo_sv2.Name = "lblSo_sv2"
        Me.lblSo_sv2.Size = New System.Drawing.Size(44, 16)
        Me.lblSo_sv2.TabIndex = 114
        Me.lblSo_sv2.Text = "Số sv:"
        '
        'grdDanh_sach_Theolop
        '
        Me.grdDanh_sach_Theolop.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdDanh_sach_Theolop.CaptionVisible = False
        Me.grdDanh_sach_Theolop.DataMember = ""
        Me.grdDanh_sach_Theolop.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.grdDanh_sach_Theolop.Location = New System.Drawing.Point(410, 219)
        Me.grdDanh_sach_Theolop.Name = "grdDanh_sach_Theolop"
        Me.grdDanh_sach_Theolop.Size = New System.Drawing.Size(376, 332)
        Me.grdDanh_sach_Theolop.TabIndex = 111
        '
        'lblNum_sv1
        '
        Me.lblNum_sv1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblNum_sv1.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNum_sv1.Location = New System.Drawing.Point(82, 554)
        Me.lblNum_sv1.Name = "lblNum_sv1"
        Me.lblNum_sv1.Size = New System.Drawing.Size(80, 19)
        Me.lblNum_sv1.TabIndex = 109
        Me.lblNum_sv1.Text = "0"
        '
        'lblSo_sv1
        '
        Me.lblSo_sv1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblSo_sv1.Location = New System.Drawing.Point(2, 554)
        Me.lblSo_sv1.Name = "lblSo_sv1"
        Me.lblSo_sv1.Size = New System.Drawing.Size(84, 16)
        Me.lblSo_sv1.TabIndex = 108
        Me.lblSo_sv1.Text = "Số sinh viên:"
        '
        'cmbField1
        '
        Me.cmbField1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.cmbField1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbField1.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbField1.ItemHeight = 16
        Me.cmbField1.Location = New System.Drawing.Point(2, 22)
        Me.cmbField1.Name = "cmbField1"
        Me.cmbField1.Size = New System.Drawing.Size(152, 24)
        Me.cmbField1.TabIndex = 103
        '
        'cmbValue1
        '
        Me.cmbValue1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.cmbValue1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cmbValue1.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbValue1.ItemHeight = 16
        Me.cmbValue1.Location = New System.Drawing.Point(250, 22)
        Me.cmbValue1.Name = "cmbValue1"
        Me.cmbValue1.Size = New System.Drawing.Size(128, 24)
        Me.cmbValue1.TabIndex = 105
        '
        'lblValues1
        '
        Me.lblValues1.AutoSize = True
        Me.lblValues1.BackColor = System.Drawing.Color.Transparent
        Me.lblValues1.Location = New System.Drawing.Point(250, 4)
        Me.lblValues1.Name = "lblValues1"
        Me.lblValues1.Size = New System.Drawing.Size(85, 13)
        Me.lblValues1.TabIndex = 118
        Me.lblValues1.Text = "Giá trị lọc dữ liệu"
        '
        'lblFields
        '
        Me.lblFields.AutoSize = True
        Me.lblFields.BackColor = System.Drawing.Color.Transparent
        Me.lblFields.Location = New System.Drawing.Point(2, 4)
        Me.lblFields.Name = "lblFields"
        Me.lblFields.Size = New System.Drawing.Size(110, 13)
        Me.lblFields.TabIndex = 116
        Me.lblFields.Text = "Các trường lọc dữ liệu"
        '
        'cmbOperator1
        '
        Me.cmbOperator1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.cmbOperator1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOperator1.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbOperator1.ItemHeight = 16
        Me.cmbOperator1.Location = New System.Drawing.Point(162, 22)
        Me.cmbOperator1.Name = "cmbOperator1"
        Me.cmbOperator1.Size = New System.Drawing.Size(80, 24)
        Me.cmbOperator1.TabIndex = 104
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(458, 189)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(96, 24)
        Me.CheckBox1.TabIndex = 112
        Me.CheckBox1.Text = "Chọn tất cả"
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(47, 191)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(107, 24)
        Me.CheckBox2.TabIndex = 113
        Me.CheckBox2.Text = "Chọn tất cả"
        '
        'lblOperators
        '
        Me.lblOperators.AutoSize = True
        Me.lblOperators.BackColor = System.Drawing.Color.Transparent
        Me.lblOperators.Location = New System.Drawing.Point(162, 4)
        Me.lblOperators.Name = "lblOperators"
        Me.lblOperators.Size = New System.Drawing.Size(44, 13)
        Me.lblOperators.TabIndex = 117
        Me.lblOperators.Text = "Toán tử"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(833, 35)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(41, 16)
        Me.Label9.TabIndex = 147
        Me.Label9.Text = "Nghề"
        '
        'cmbCN
        '
        Me.cmbCN.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbCN.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.cmbCN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCN.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCN.ItemHeight = 16
        Me.cmbCN.Location = New System.Drawing.Point(880, 32)
        Me.cmbCN.Name = "cmbCN"
        Me.cmbCN.Size = New System.Drawing.Size(294, 24)
        Me.cmbCN.TabIndex = 146
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(833, 8)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(41, 16)
        Me.Label10.TabIndex = 145
        Me.Label10.Text = "Khoa"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(539, 35)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(41, 16)
        Me.Label11.TabIndex = 144
        Me.Label11.Text = "Khóa"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(521, 8)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(61, 16)
        Me.Label12.TabIndex = 143
        Me.Label12.Text = "Trình độ"
        '
        'cmbKhoaHoc
        '
        Me.cmbKhoaHoc.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.cmbKhoaHoc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKhoaHoc.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbKhoaHoc.ItemHeight = 16
        Me.cmbKhoaHoc.Location = New System.Drawing.Point(588, 32)
        Me.cmbKhoaHoc.Name = "cmbKhoaHoc"
        Me.cmbKhoaHoc.Size = New System.Drawing.Size(225, 24)
        Me.cmbKhoaHoc.TabIndex = 142
        '
        'cmbKhoa
        '
        Me.cmbKhoa.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbKhoa.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.cmbKhoa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKhoa.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbKhoa.ItemHeight = 16
        Me.cmbKhoa.Location = New System.Drawing.Point(880, 5)
        Me.cmbKhoa.Name = "cmbKhoa"
        Me.cmbKhoa.Size = New System.Drawing.Size(294, 24)
        Me.cmbKhoa.TabIndex = 141
        '
        'cmbHe
        '
        Me.cmbHe.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.cmbHe.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHe.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbHe.ItemHeight = 16
        Me.cmbHe.Location = New System.Drawing.Point(588, 5)
        Me.cmbHe.Name = "cmbHe"
        Me.cmbHe.Size = New System.Drawing.Size(225, 24)
        Me.cmbHe.TabIndex = 140
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Location = New System.Drawing.Point(230, 50)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(133, 16)
        Me.Label13.TabIndex = 149
        Me.Label13.Text = "Các trường sắp xếp"
        '
        'cmbF1
        '
        Me.cmbF1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.cmbF1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbF1.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbF1.ItemHeight = 16
        Me.cmbF1.Location = New System.Drawing.Point(3, 23)
        Me.cmbF1.Name = "cmbF1"
        Me.cmbF1.Size = New System.Drawing.Size(199, 24)
        Me.cmbF1.TabIndex = 150
        '
        'cmbValue
        '
        Me.cmbValue.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.cmbValue.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cmbValue.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbValue.ItemHeight = 16
        Me.cmbValue.Location = New System.Drawing.Point(280, 23)
        Me.cmbValue.Name = "cmbValue"
        Me.cmbValue.Size = New System.Drawing.Size(129, 24)
        Me.cmbValue.TabIndex = 152
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Location = New System.Drawing.Point(277, 5)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(115, 16)
        Me.Label14.TabIndex = 155
        Me.Label14.Text = "Giá trị lọc dữ liệu"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Location = New System.Drawing.Point(3, 5)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(149, 16)
        Me.Label15.TabIndex = 153
        Me.Label15.Text = "Các trường lọc dữ liệu"
        '
        'cmbOpera
        '
        Me.cmbOpera.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.cmbOpera.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOpera.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbOpera.ItemHeight = 16
        Me.cmbOpera.Location = New System.Drawing.Point(208, 23)
        Me.cmbOpera.Name = "cmbOpera"
        Me.cmbOpera.Size = New System.Drawing.Size(67, 24)
        Me.cmbOpera.TabIndex = 151
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Location = New System.Drawing.Point(202, 5)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(56, 16)
        Me.Label16.TabIndex = 154
        Me.Label16.Text = "Toán tử"
        '
        'ErrPro
        '
        Me.ErrPro.ContainerControl = Me
        Me.ErrPro.DataMember = ""
        '
        'grdDsLopChon
        '
        Me.grdDsLopChon.AllowUserToAddRows = False
        Me.grdDsLopChon.AllowUserToDeleteRows = False
        Me.grdDsLopChon.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdDsLopChon.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdDsLopChon.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.AppWorkspace
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 10.0!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.CadetBlue
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdDsLopChon.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.grdDsLopChon.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdDsLopChon.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Chon, Me.Ten_lop})
        Me.grdDsLopChon.Location = New System.Drawing.Point(520, 73)
        Me.grdDsLopChon.Name = "grdDsLopChon"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.Red
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Arial", 10.0!)
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdDsLopChon.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.grdDsLopChon.RowHeadersVisible = False
        Me.grdDsLopChon.Size = New System.Drawing.Size(661, 123)
        Me.grdDsLopChon.TabIndex = 156
        '
        'Chon
        '
        Me.Chon.DataPropertyName = "Chon"
        Me.Chon.FalseValue = "False"
        Me.Chon.HeaderText = "Chọn"
        Me.Chon.MinimumWidth = 50
        Me.Chon.Name = "Chon"
        Me.Chon.TrueValue = "True"
        Me.Chon.Width = 50
        '
        'Ten_lop
        '
        Me.Ten_lop.DataPropertyName = "Ten_lop"
        Me.Ten_lop.HeaderText = "Tên lớp"
        Me.Ten_lop.MinimumWidth = 280
        Me.Ten_lop.Name = "Ten_lop"
        Me.Ten_lop.ReadOnly = True
        Me.Ten_lop.Width = 280
        '
        'grdHoSo
        '
        Me.grdHoSo.AllowUserToAddRows = False
        Me.grdHoSo.AllowUserToDeleteRows = False
        Me.grdHoSo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdHoSo.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.AppWorkspace
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Arial", 10.0!)
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.CadetBlue
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdHoSo.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.grdHoSo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdHoSo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewCheckBoxColumn1, Me.FieldName})
        Me.grdHoSo.Location = New System.Drawing.Point(0, 69)
        Me.grdHoSo.Name = "grdHoSo"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.Red
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Arial", 10.0!)
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdHoSo.RowHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.grdHoSo.RowHeadersVisible = False
        Me.grdHoSo.Size = New System.Drawing.Size(199, 127)
        Me.grdHoSo.TabIndex = 157
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "Chon"
        Me.DataGridViewCheckBoxColumn1.FalseValue = "0"
        Me.DataGridViewCheckBoxColumn1.HeaderText = ""
        Me.DataGridViewCheckBoxColumn1.MinimumWidth = 20
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.TrueValue = "1"
        Me.DataGridViewCheckBoxColumn1.Width = 20
        '
        'FieldName
        '
        Me.FieldName.DataPropertyName = "FieldName"
        Me.FieldName.HeaderText = "Tên trường"
        Me.FieldName.MinimumWidth = 160
        Me.FieldName.Name = "FieldName"
        Me.FieldName.ReadOnly = True
        Me.FieldName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.FieldName.Width = 160
        '
        'grdViewDanhSachChon
        '
        Me.grdViewDanhSachChon.AllowUserToAddRows = False
        Me.grdViewDanhSachChon.AllowUserToDeleteRows = False
        Me.grdViewDanhSachChon.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdViewDanhSachChon.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdViewDanhSachChon.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.AppWorkspace
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Arial", 10.0!)
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.CadetBlue
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdViewDanhSachChon.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.grdViewDanhSachChon.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdViewDanhSachChon.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewCheckBoxColumn3, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.Nghe_tuyen_sinh2, Me.DataGridViewTextBoxColumn3})
        Me.grdViewDanhSachChon.Location = New System.Drawing.Point(520, 219)
        Me.grdViewDanhSachChon.Name = "grdViewDanhSachChon"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.Red
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Arial", 10.0!)
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdViewDanhSachChon.RowHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.grdViewDanhSachChon.RowHeadersVisible = False
        Me.grdViewDanhSachChon.Size = New System.Drawing.Size(661, 307)
        Me.grdViewDanhSachChon.TabIndex = 159
        '
        'DataGridViewCheckBoxColumn3
        '
        Me.DataGridViewCheckBoxColumn3.DataPropertyName = "Chon"
        Me.DataGridViewCheckBoxColumn3.FalseValue = "0"
        Me.DataGridViewCheckBoxColumn3.Frozen = True
        Me.DataGridViewCheckBoxColumn3.HeaderText = "Chọn"
        Me.DataGridViewCheckBoxColumn3.MinimumWidth = 45
        Me.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
        Me.DataGridViewCheckBoxColumn3.TrueValue = "1"
        Me.DataGridViewCheckBoxColumn3.Width = 45
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Ho_ten"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Họ tên"
        Me.DataGridViewTextBoxColumn1.MinimumWidth = 130
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 130
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Ngay_sinh"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Ngày sinh"
        Me.DataGridViewTextBoxColumn2.MinimumWidth = 100
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'Nghe_tuyen_sinh2
        '
        Me.Nghe_tuyen_sinh2.DataPropertyName = "Nganh_tuyen_sinh"
        Me.Nghe_tuyen_sinh2.HeaderText = "Nghề tuyển sinh"
        Me.Nghe_tuyen_sinh2.Name = "Nghe_tuyen_sinh2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "SBD"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Số BD"
        Me.DataGridViewTextBoxColumn3.MinimumWidth = 75
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 75
        '
        'grdViewDanhSach
        '
        Me.grdViewDanhSach.AllowUserToAddRows = False
        Me.grdViewDanhSach.AllowUserToDeleteRows = False
        Me.grdViewDanhSach.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grdViewDanhSach.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdViewDanhSach.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.AppWorkspace
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 10.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.CadetBlue
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdViewDanhSach.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.grdViewDanhSach.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdViewDanhSach.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewCheckBoxColumn2, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.Nghe_tuyen_sinh, Me.DataGridViewTextBoxColumn6})
        Me.grdViewDanhSach.Location = New System.Drawing.Point(0, 243)
        Me.grdViewDanhSach.Name = "grdViewDanhSach"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.Red
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 10.0!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdViewDanhSach.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.grdViewDanhSach.RowHeadersVisible = False
        Me.grdViewDanhSach.Size = New System.Drawing.Size(478, 283)
        Me.grdViewDanhSach.TabIndex = 160
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "Chon"
        Me.DataGridViewCheckBoxColumn2.FalseValue = "0"
        Me.DataGridViewCheckBoxColumn2.Frozen = True
        Me.DataGridViewCheckBoxColumn2.HeaderText = "Chọn"
        Me.DataGridViewCheckBoxColumn2.MinimumWidth = 50
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        Me.DataGridViewCheckBoxColumn2.TrueValue = "1"
        Me.DataGridViewCheckBoxColumn2.Width = 50
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Ho_ten"
        Me.DataGridViewTextBoxColumn4.Frozen = True
        Me.DataGridViewTextBoxColumn4.HeaderText = "Họ tên"
        Me.DataGridViewTextBoxColumn4.MinimumWidth = 150
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 150
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Ngay_sinh"
        Me.DataGridViewTextBoxColumn5.Frozen = True
        Me.DataGridViewTextBoxColumn5.HeaderText = "Ngày sinh"
        Me.DataGridViewTextBoxColumn5.MinimumWidth = 100
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'Nghe_tuyen_sinh
        '
        Me.Nghe_tuyen_sinh.DataPropertyName = "Nganh_tuyen_sinh"
        Me.Nghe_tuyen_sinh.HeaderText = "Nghề tuyển sinh"
        Me.Nghe_tuyen_sinh.Name = "Nghe_tuyen_sinh"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "SBD"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Số BD"
        Me.DataGridViewTextBoxColumn6.MinimumWidth = 90
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 90
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Location = New System.Drawing.Point(281, 200)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(53, 19)
        Me.Label17.TabIndex = 161
        Me.Label17.Text = "Số sv :"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSo_sv
        '
        Me.lblSo_sv.BackColor = System.Drawing.Color.Transparent
        Me.lblSo_sv.ForeColor = System.Drawing.Color.Red
        Me.lblSo_sv.Location = New System.Drawing.Point(340, 200)
        Me.lblSo_sv.Name = "lblSo_sv"
        Me.lblSo_sv.Size = New System.Drawing.Size(55, 19)
        Me.lblSo_sv.TabIndex = 162
        Me.lblSo_sv.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSo_sv_chon
        '
        Me.lblSo_sv_chon.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSo_sv_chon.BackColor = System.Drawing.Color.Transparent
        Me.lblSo_sv_chon.ForeColor = System.Drawing.Color.Red
        Me.lblSo_sv_chon.Location = New System.Drawing.Point(810, 199)
        Me.lblSo_sv_chon.Name = "lblSo_sv_chon"
        Me.lblSo_sv_chon.Size = New System.Drawing.Size(354, 19)
        Me.lblSo_sv_chon.TabIndex = 164
        Me.lblSo_sv_chon.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Location = New System.Drawing.Point(758, 199)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(349, 19)
        Me.Label19.TabIndex = 163
        Me.Label19.Text = "Số sv :"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grdHoSoSx
        '
        Me.grdHoSoSx.AllowUserToAddRows = False
        Me.grdHoSoSx.AllowUserToDeleteRows = False
        Me.grdHoSoSx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdHoSoSx.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.AppWorkspace
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Arial", 10.0!)
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.CadetBlue
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdHoSoSx.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.grdHoSoSx.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdHoSoSx.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewCheckBoxColumn4, Me.DataGridViewTextBoxColumn7})
        Me.grdHoSoSx.Location = New System.Drawing.Point(239, 69)
        Me.grdHoSoSx.Name = "grdHoSoSx"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.Red
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial", 10.0!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdHoSoSx.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.grdHoSoSx.RowHeadersVisible = False
        Me.grdHoSoSx.Size = New System.Drawing.Size(168, 127)
        Me.grdHoSoSx.TabIndex = 165
        '
        'DataGridViewCheckBoxColumn4
        '
        Me.DataGridViewCheckBoxColumn4.DataPropertyName = "Chon"
        Me.DataGridViewCheckBoxColumn4.FalseValue = "0"
        Me.DataGridViewCheckBoxColumn4.HeaderText = ""
        Me.DataGridViewCheckBoxColumn4.MinimumWidth = 20
        Me.DataGridViewCheckBoxColumn4.Name = "DataGridViewCheckBoxColumn4"
        Me.DataGridViewCheckBoxColumn4.TrueValue = "1"
        Me.DataGridViewCheckBoxColumn4.Width = 20
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "FieldName"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Tên trường"
        Me.DataGridViewTextBoxColumn7.MinimumWidth = 145
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn7.Width = 145
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Location = New System.Drawing.Point(3, 50)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(118, 16)
        Me.Label18.TabIndex = 166
        Me.Label18.Text = "Tiêu chí phân lớp"
        '
        'chkOld
        '
        Me.chkOld.BackColor = System.Drawing.Color.Transparent
        Me.chkOld.Location = New System.Drawing.Point(128, 197)
        Me.chkOld.Name = "chkOld"
        Me.chkOld.Size = New System.Drawing.Size(151, 22)
        Me.chkOld.TabIndex = 169
        Me.chkOld.Text = "Tìm theo kq trước"
        Me.chkOld.UseVisualStyleBackColor = False
        '
        'cmdDelete
        '
        Me.cmdDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdDelete.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDelete.Appearance.Options.UseFont = True
        Me.cmdDelete.ImageIndex = 4
        Me.cmdDelete.ImageList = Me.ImgMain
        Me.cmdDelete.Location = New System.Drawing.Point(758, 532)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(86, 30)
        Me.cmdDelete.TabIndex = 255
        Me.cmdDelete.Text = "Xóa"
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
        'cmdAdd_lop
        '
        Me.cmdAdd_lop.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdAdd_lop.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAdd_lop.Appearance.Options.UseFont = True
        Me.cmdAdd_lop.ImageIndex = 0
        Me.cmdAdd_lop.ImageList = Me.ImgMain
        Me.cmdAdd_lop.Location = New System.Drawing.Point(846, 532)
        Me.cmdAdd_lop.Name = "cmdAdd_lop"
        Me.cmdAdd_lop.Size = New System.Drawing.Size(106, 30)
        Me.cmdAdd_lop.TabIndex = 257
        Me.cmdAdd_lop.Text = "Thêm lớp mới"
        '
        'cmdProcess
        '
        Me.cmdProcess.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdProcess.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdProcess.Appearance.Options.UseFont = True
        Me.cmdProcess.ImageIndex = 3
        Me.cmdProcess.ImageList = Me.ImgMain
        Me.cmdProcess.Location = New System.Drawing.Point(650, 532)
        Me.cmdProcess.Name = "cmdProcess"
        Me.cmdProcess.Size = New System.Drawing.Size(106, 30)
        Me.cmdProcess.TabIndex = 254
        Me.cmdProcess.Text = "Phân lớp"
        '
        'cmdClose
        '
        Me.cmdClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdClose.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.Appearance.Options.UseFont = True
        Me.cmdClose.ImageIndex = 7
        Me.cmdClose.ImageList = Me.ImgMain
        Me.cmdClose.Location = New System.Drawing.Point(1071, 532)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(98, 30)
        Me.cmdClose.TabIndex = 253
        Me.cmdClose.Text = "Thoát"
        '
        'cmdSearch
        '
        Me.cmdSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSearch.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSearch.Appearance.Options.UseFont = True
        Me.cmdSearch.ImageIndex = 19
        Me.cmdSearch.ImageList = Me.ImgMain
        Me.cmdSearch.Location = New System.Drawing.Point(542, 532)
        Me.cmdSearch.Name = "cmdSearch"
        Me.cmdSearch.Size = New System.Drawing.Size(106, 30)
        Me.cmdSearch.TabIndex = 256
        Me.cmdSearch.Text = "Tìm kiếm"
        '
        'cmdAdd1
        '
        Me.cmdAdd1.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAdd1.Appearance.Options.UseFont = True
        Me.cmdAdd1.ImageIndex = 13
        Me.cmdAdd1.ImageList = Me.ImgMain
        Me.cmdAdd1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdAdd1.Location = New System.Drawing.Point(484, 279)
        Me.cmdAdd1.Name = "cmdAdd1"
        Me.cmdAdd1.Size = New System.Drawing.Size(30, 30)
        Me.cmdAdd1.TabIndex = 253
        '
        'cmdRemove1
        '
        Me.cmdRemove1.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRemove1.Appearance.Options.UseFont = True
        Me.cmdRemove1.ImageIndex = 1
        Me.cmdRemove1.ImageList = Me.ImgMain
        Me.cmdRemove1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdRemove1.Location = New System.Drawing.Point(484, 324)
        Me.cmdRemove1.Name = "cmdRemove1"
        Me.cmdRemove1.Size = New System.Drawing.Size(30, 30)
        Me.cmdRemove1.TabIndex = 253
        '
        'btnAdd
        '
        Me.btnAdd.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.Appearance.Options.UseFont = True
        Me.btnAdd.ImageIndex = 13
        Me.btnAdd.ImageList = Me.ImgMain
        Me.btnAdd.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnAdd.Location = New System.Drawing.Point(204, 93)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(30, 30)
        Me.btnAdd.TabIndex = 253
        '
        'btnRemove
        '
        Me.btnRemove.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRemove.Appearance.Options.UseFont = True
        Me.btnRemove.ImageIndex = 1
        Me.btnRemove.ImageList = Me.ImgMain
        Me.btnRemove.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnRemove.Location = New System.Drawing.Point(204, 138)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(30, 30)
        Me.btnRemove.TabIndex = 253
        '
        'check_nv2
        '
        Me.check_nv2.BackColor = System.Drawing.Color.Transparent
        Me.check_nv2.Location = New System.Drawing.Point(128, 220)
        Me.check_nv2.Name = "check_nv2"
        Me.check_nv2.Size = New System.Drawing.Size(130, 22)
        Me.check_nv2.TabIndex = 258
        Me.check_nv2.Text = "Loại SV NV2"
        Me.check_nv2.UseVisualStyleBackColor = False
        '
        'btnTongHop
        '
        Me.btnTongHop.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTongHop.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTongHop.Appearance.Options.UseFont = True
        Me.btnTongHop.Image = Global.DrariRex.My.Resources.Resources.print1
        Me.btnTongHop.ImageIndex = 4
        Me.btnTongHop.Location = New System.Drawing.Point(954, 532)
        Me.btnTongHop.Name = "btnTongHop"
        Me.btnTongHop.Size = New System.Drawing.Size(115, 30)
        Me.btnTongHop.TabIndex = 255
        Me.btnTongHop.Text = "DSSV nộp tiền "
        '
        'btnDel_Field1
        '
        Me.btnDel_Field1.Enabled = False
        Me.btnDel_Field1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnDel_Field1.Font = New System.Drawing.Font("Marlett", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.btnDel_Field1.ForeColor = System.Drawing.Color.Brown
        Me.btnDel_Field1.Image = Global.DrariRex.My.Resources.Resources.Remove
        Me.btnDel_Field1.Location = New System.Drawing.Point(172, 132)
        Me.btnDel_Field1.Name = "btnDel_Field1"
        Me.btnDel_Field1.Size = New System.Drawing.Size(30, 32)
        Me.btnDel_Field1.TabIndex = 126
        '
        'btnAdd_Field1
        '
        Me.btnAdd_Field1.Enabled = False
        Me.btnAdd_Field1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnAdd_Field1.Font = New System.Drawing.Font("Marlett", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.btnAdd_Field1.ForeColor = System.Drawing.Color.Brown
        Me.btnAdd_Field1.Image = Global.DrariRex.My.Resources.Resources.Add
        Me.btnAdd_Field1.Location = New System.Drawing.Point(172, 92)
        Me.btnAdd_Field1.Name = "btnAdd_Field1"
        Me.btnAdd_Field1.Size = New System.Drawing.Size(30, 32)
        Me.btnAdd_Field1.TabIndex = 125
        '
        'btnDel_Field2
        '
        Me.btnDel_Field2.Enabled = False
        Me.btnDel_Field2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnDel_Field2.Font = New System.Drawing.Font("Marlett", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.btnDel_Field2.ForeColor = System.Drawing.Color.Brown
        Me.btnDel_Field2.Image = Global.DrariRex.My.Resources.Resources.Remove
        Me.btnDel_Field2.Location = New System.Drawing.Point(582, 146)
        Me.btnDel_Field2.Name = "btnDel_Field2"
        Me.btnDel_Field2.Size = New System.Drawing.Size(30, 32)
        Me.btnDel_Field2.TabIndex = 122
        '
        'btnAdd_Field2
        '
        Me.btnAdd_Field2.Enabled = False
        Me.btnAdd_Field2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnAdd_Field2.Font = New System.Drawing.Font("Marlett", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.btnAdd_Field2.ForeColor = System.Drawing.Color.Brown
        Me.btnAdd_Field2.Image = Global.DrariRex.My.Resources.Resources.Add
        Me.btnAdd_Field2.Location = New System.Drawing.Point(582, 106)
        Me.btnAdd_Field2.Name = "btnAdd_Field2"
        Me.btnAdd_Field2.Size = New System.Drawing.Size(30, 32)
        Me.btnAdd_Field2.TabIndex = 121
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Font = New System.Drawing.Font("Marlett", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Brown
        Me.Button1.Image = Global.DrariRex.My.Resources.Resources.Remove
        Me.Button1.Location = New System.Drawing.Point(377, 349)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(30, 32)
        Me.Button1.TabIndex = 107
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Font = New System.Drawing.Font("Marlett", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Brown
        Me.Button2.Image = Global.DrariRex.My.Resources.Resources.Add
        Me.Button2.Location = New System.Drawing.Point(377, 309)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(30, 32)
        Me.Button2.TabIndex = 106
        '
        'frmESS_PhanLop
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1178, 566)
        Me.Controls.Add(Me.check_nv2)
        Me.Controls.Add(Me.btnTongHop)
        Me.Controls.Add(Me.cmdDelete)
        Me.Controls.Add(Me.cmdAdd_lop)
        Me.Controls.Add(Me.cmdProcess)
        Me.Controls.Add(Me.btnRemove)
        Me.Controls.Add(Me.cmdRemove1)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.cmdAdd1)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cmdSearch)
        Me.Controls.Add(Me.chkOld)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.grdHoSoSx)
        Me.Controls.Add(Me.lblSo_sv_chon)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.lblSo_sv)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.grdViewDanhSach)
        Me.Controls.Add(Me.grdViewDanhSachChon)
        Me.Controls.Add(Me.grdHoSo)
        Me.Controls.Add(Me.grdDsLopChon)
        Me.Controls.Add(Me.cmbF1)
        Me.Controls.Add(Me.cmbValue)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.cmbOpera)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.cmbCN)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.cmbKhoaHoc)
        Me.Controls.Add(Me.cmbKhoa)
        Me.Controls.Add(Me.cmbHe)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.optAll2)
        Me.Controls.Add(Me.optAll1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.KeyPreview = True
        Me.Name = "frmESS_PhanLop"
        Me.Text = "PHAN LOP"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.grdDanh_sach, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdDanh_sach_Theolop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrPro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdDsLopChon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdHoSo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdViewDanhSachChon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdViewDanhSach, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdHoSoSx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImgMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
