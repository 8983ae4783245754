<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmESS_PhanLopChoSinhVien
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmESS_PhanLopChoSinhVien))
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
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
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
        Me.ErrPro = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.lblSo_sv = New System.Windows.Forms.Label
        Me.ImgMain = New DevExpress.Utils.ImageCollection(Me.components)
        Me.cmdAdd1 = New DevExpress.XtraEditors.SimpleButton
        Me.cmdRemove1 = New DevExpress.XtraEditors.SimpleButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.ckKhoiThi = New System.Windows.Forms.CheckBox
        Me.ckNganhHoc = New System.Windows.Forms.CheckBox
        Me.ckTong_diem = New System.Windows.Forms.CheckBox
        Me.ckGioiTinh = New System.Windows.Forms.CheckBox
        Me.ckHo_ten = New System.Windows.Forms.CheckBox
        Me.cmbNam = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnDel_Field1 = New System.Windows.Forms.Button
        Me.btnAdd_Field1 = New System.Windows.Forms.Button
        Me.btnDel_Field2 = New System.Windows.Forms.Button
        Me.btnAdd_Field2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.grcLop = New DevExpress.XtraGrid.GridControl
        Me.grvLop = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.grcDanhSachChuaPhanLop = New DevExpress.XtraGrid.GridControl
        Me.grvDanhSachChuaPhanLop = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.grcDanhSachPhanLop = New DevExpress.XtraGrid.GridControl
        Me.grvDanhSachPhanLop = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.btnTimKiem = New System.Windows.Forms.ToolStripButton
        Me.btnPhanLop = New System.Windows.Forms.ToolStripButton
        Me.btnThoat = New System.Windows.Forms.ToolStripButton
        CType(Me.grdDanh_sach, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdDanh_sach_Theolop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrPro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImgMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.grcLop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grvLop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcDanhSachChuaPhanLop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grvDanhSachChuaPhanLop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcDanhSachPhanLop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grvDanhSachPhanLop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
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
        Me.Label9.Location = New System.Drawing.Point(582, 49)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(109, 16)
        Me.Label9.TabIndex = 147
        Me.Label9.Text = "Chuyên ngành: "
        '
        'cmbCN
        '
        Me.cmbCN.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.cmbCN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCN.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCN.ItemHeight = 16
        Me.cmbCN.Location = New System.Drawing.Point(693, 45)
        Me.cmbCN.Name = "cmbCN"
        Me.cmbCN.Size = New System.Drawing.Size(208, 24)
        Me.cmbCN.TabIndex = 146
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(586, 24)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(101, 16)
        Me.Label10.TabIndex = 145
        Me.Label10.Text = "Khoa đào tạo: "
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(246, 50)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(76, 16)
        Me.Label11.TabIndex = 144
        Me.Label11.Text = "Khóa học: "
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(246, 23)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(92, 16)
        Me.Label12.TabIndex = 143
        Me.Label12.Text = "Bậc đào tạo: "
        '
        'cmbKhoaHoc
        '
        Me.cmbKhoaHoc.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.cmbKhoaHoc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKhoaHoc.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbKhoaHoc.ItemHeight = 16
        Me.cmbKhoaHoc.Location = New System.Drawing.Point(344, 47)
        Me.cmbKhoaHoc.Name = "cmbKhoaHoc"
        Me.cmbKhoaHoc.Size = New System.Drawing.Size(225, 24)
        Me.cmbKhoaHoc.TabIndex = 142
        '
        'cmbKhoa
        '
        Me.cmbKhoa.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.cmbKhoa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKhoa.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbKhoa.ItemHeight = 16
        Me.cmbKhoa.Location = New System.Drawing.Point(693, 18)
        Me.cmbKhoa.Name = "cmbKhoa"
        Me.cmbKhoa.Size = New System.Drawing.Size(208, 24)
        Me.cmbKhoa.TabIndex = 141
        '
        'cmbHe
        '
        Me.cmbHe.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.cmbHe.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHe.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbHe.ItemHeight = 16
        Me.cmbHe.Location = New System.Drawing.Point(344, 20)
        Me.cmbHe.Name = "cmbHe"
        Me.cmbHe.Size = New System.Drawing.Size(225, 24)
        Me.cmbHe.TabIndex = 140
        '
        'ErrPro
        '
        Me.ErrPro.ContainerControl = Me
        Me.ErrPro.DataMember = ""
        '
        'lblSo_sv
        '
        Me.lblSo_sv.BackColor = System.Drawing.Color.Transparent
        Me.lblSo_sv.ForeColor = System.Drawing.Color.Red
        Me.lblSo_sv.Location = New System.Drawing.Point(319, 228)
        Me.lblSo_sv.Name = "lblSo_sv"
        Me.lblSo_sv.Size = New System.Drawing.Size(55, 19)
        Me.lblSo_sv.TabIndex = 162
        Me.lblSo_sv.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        'cmdAdd1
        '
        Me.cmdAdd1.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAdd1.Appearance.Options.UseFont = True
        Me.cmdAdd1.ImageIndex = 13
        Me.cmdAdd1.ImageList = Me.ImgMain
        Me.cmdAdd1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdAdd1.Location = New System.Drawing.Point(661, 321)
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
        Me.cmdRemove1.Location = New System.Drawing.Point(661, 366)
        Me.cmdRemove1.Name = "cmdRemove1"
        Me.cmdRemove1.Size = New System.Drawing.Size(30, 30)
        Me.cmdRemove1.TabIndex = 253
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.ckKhoiThi)
        Me.GroupBox1.Controls.Add(Me.ckNganhHoc)
        Me.GroupBox1.Controls.Add(Me.ckTong_diem)
        Me.GroupBox1.Controls.Add(Me.ckGioiTinh)
        Me.GroupBox1.Controls.Add(Me.ckHo_ten)
        Me.GroupBox1.Controls.Add(Me.cmbNam)
        Me.GroupBox1.Controls.Add(Me.cmbHe)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.cmbKhoaHoc)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.cmbKhoa)
        Me.GroupBox1.Controls.Add(Me.cmbCN)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 25)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1228, 80)
        Me.GroupBox1.TabIndex = 258
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Lọc dữ liệu lớp và cách chia sinh viên"
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.BackColor = System.Drawing.Color.Transparent
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Image = My.Resources.Resources.ChuyenLop
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(1140, 41)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(85, 23)
        Me.Button3.TabIndex = 149
        Me.Button3.Text = "    Refresh"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'ckKhoiThi
        '
        Me.ckKhoiThi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ckKhoiThi.AutoSize = True
        Me.ckKhoiThi.Location = New System.Drawing.Point(1143, 22)
        Me.ckKhoiThi.Name = "ckKhoiThi"
        Me.ckKhoiThi.Size = New System.Drawing.Size(74, 20)
        Me.ckKhoiThi.TabIndex = 148
        Me.ckKhoiThi.Tag = "Khoi_thi"
        Me.ckKhoiThi.Text = "Khối thi"
        Me.ckKhoiThi.UseVisualStyleBackColor = True
        '
        'ckNganhHoc
        '
        Me.ckNganhHoc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ckNganhHoc.AutoSize = True
        Me.ckNganhHoc.Location = New System.Drawing.Point(1016, 43)
        Me.ckNganhHoc.Name = "ckNganhHoc"
        Me.ckNganhHoc.Size = New System.Drawing.Size(95, 20)
        Me.ckNganhHoc.TabIndex = 148
        Me.ckNganhHoc.Tag = "Nganh_tuyen_sinh"
        Me.ckNganhHoc.Text = "Ngành học"
        Me.ckNganhHoc.UseVisualStyleBackColor = True
        '
        'ckTong_diem
        '
        Me.ckTong_diem.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ckTong_diem.AutoSize = True
        Me.ckTong_diem.Location = New System.Drawing.Point(1017, 22)
        Me.ckTong_diem.Name = "ckTong_diem"
        Me.ckTong_diem.Size = New System.Drawing.Size(94, 20)
        Me.ckTong_diem.TabIndex = 148
        Me.ckTong_diem.Tag = "Tong_diem"
        Me.ckTong_diem.Text = "Tổng điểm"
        Me.ckTong_diem.UseVisualStyleBackColor = True
        '
        'ckGioiTinh
        '
        Me.ckGioiTinh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ckGioiTinh.AutoSize = True
        Me.ckGioiTinh.Location = New System.Drawing.Point(917, 41)
        Me.ckGioiTinh.Name = "ckGioiTinh"
        Me.ckGioiTinh.Size = New System.Drawing.Size(81, 20)
        Me.ckGioiTinh.TabIndex = 148
        Me.ckGioiTinh.Tag = "ID_gioi_tinh"
        Me.ckGioiTinh.Text = "Giới tính"
        Me.ckGioiTinh.UseVisualStyleBackColor = True
        '
        'ckHo_ten
        '
        Me.ckHo_ten.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ckHo_ten.AutoSize = True
        Me.ckHo_ten.Location = New System.Drawing.Point(917, 23)
        Me.ckHo_ten.Name = "ckHo_ten"
        Me.ckHo_ten.Size = New System.Drawing.Size(68, 20)
        Me.ckHo_ten.TabIndex = 148
        Me.ckHo_ten.Tag = "Ho_ten"
        Me.ckHo_ten.Text = "Họ tên"
        Me.ckHo_ten.UseVisualStyleBackColor = True
        '
        'cmbNam
        '
        Me.cmbNam.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.cmbNam.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNam.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbNam.ItemHeight = 16
        Me.cmbNam.Location = New System.Drawing.Point(37, 40)
        Me.cmbNam.Name = "cmbNam"
        Me.cmbNam.Size = New System.Drawing.Size(129, 24)
        Me.cmbNam.TabIndex = 140
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(34, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(103, 16)
        Me.Label2.TabIndex = 143
        Me.Label2.Text = "Năm nhập học:"
        '
        'btnDel_Field1
        '
        Me.btnDel_Field1.Enabled = False
        Me.btnDel_Field1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnDel_Field1.Font = New System.Drawing.Font("Marlett", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.btnDel_Field1.ForeColor = System.Drawing.Color.Brown
        Me.btnDel_Field1.Image = My.Resources.Resources.Remove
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
        Me.btnAdd_Field1.Image = My.Resources.Resources.Add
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
        Me.btnDel_Field2.Image = My.Resources.Resources.Remove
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
        Me.btnAdd_Field2.Image = My.Resources.Resources.Add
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
        Me.Button1.Image = My.Resources.Resources.Remove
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
        Me.Button2.Image = My.Resources.Resources.Add
        Me.Button2.Location = New System.Drawing.Point(377, 309)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(30, 32)
        Me.Button2.TabIndex = 106
        '
        'grcLop
        '
        Me.grcLop.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grcLop.Location = New System.Drawing.Point(0, 102)
        Me.grcLop.MainView = Me.grvLop
        Me.grcLop.Name = "grcLop"
        Me.grcLop.Size = New System.Drawing.Size(1228, 134)
        Me.grcLop.TabIndex = 259
        Me.grcLop.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvLop})
        '
        'grvLop
        '
        Me.grvLop.Appearance.HeaderPanel.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grvLop.Appearance.HeaderPanel.Options.UseFont = True
        Me.grvLop.Appearance.Row.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grvLop.Appearance.Row.Options.UseFont = True
        Me.grvLop.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6})
        Me.grvLop.GridControl = Me.grcLop
        Me.grvLop.Name = "grvLop"
        Me.grvLop.OptionsSelection.MultiSelect = True
        Me.grvLop.OptionsView.ShowGroupPanel = False
        Me.grvLop.OptionsView.ShowIndicator = False
        Me.grvLop.OptionsView.ShowViewCaption = True
        Me.grvLop.ViewCaption = "DANH SÁCH LỚP"
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Chọn"
        Me.GridColumn1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn1.FieldName = "Chon"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.UnboundType = DevExpress.Data.UnboundColumnType.[Boolean]
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Tên lớp"
        Me.GridColumn2.FieldName = "Ten_lop"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Bậc đào tạo"
        Me.GridColumn3.FieldName = "Ten_he"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Tên khoa"
        Me.GridColumn4.FieldName = "Ten_khoa"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Khóa học"
        Me.GridColumn5.FieldName = "Khoa_hoc"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Chuyên ngành"
        Me.GridColumn6.FieldName = "Chuyen_nganh"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 5
        '
        'grcDanhSachChuaPhanLop
        '
        Me.grcDanhSachChuaPhanLop.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grcDanhSachChuaPhanLop.Location = New System.Drawing.Point(-4, 242)
        Me.grcDanhSachChuaPhanLop.MainView = Me.grvDanhSachChuaPhanLop
        Me.grcDanhSachChuaPhanLop.Name = "grcDanhSachChuaPhanLop"
        Me.grcDanhSachChuaPhanLop.Size = New System.Drawing.Size(659, 322)
        Me.grcDanhSachChuaPhanLop.TabIndex = 260
        Me.grcDanhSachChuaPhanLop.Tag = "False"
        Me.grcDanhSachChuaPhanLop.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvDanhSachChuaPhanLop})
        '
        'grvDanhSachChuaPhanLop
        '
        Me.grvDanhSachChuaPhanLop.Appearance.HeaderPanel.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grvDanhSachChuaPhanLop.Appearance.HeaderPanel.Options.UseFont = True
        Me.grvDanhSachChuaPhanLop.Appearance.Row.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grvDanhSachChuaPhanLop.Appearance.Row.Options.UseFont = True
        Me.grvDanhSachChuaPhanLop.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn19})
        Me.grvDanhSachChuaPhanLop.GridControl = Me.grcDanhSachChuaPhanLop
        Me.grvDanhSachChuaPhanLop.Name = "grvDanhSachChuaPhanLop"
        Me.grvDanhSachChuaPhanLop.OptionsSelection.MultiSelect = True
        Me.grvDanhSachChuaPhanLop.OptionsView.ShowAutoFilterRow = True
        Me.grvDanhSachChuaPhanLop.OptionsView.ShowGroupPanel = False
        Me.grvDanhSachChuaPhanLop.OptionsView.ShowIndicator = False
        Me.grvDanhSachChuaPhanLop.OptionsView.ShowViewCaption = True
        Me.grvDanhSachChuaPhanLop.ViewCaption = "DANH SÁCH CHƯA PHÂN LỚP"
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Chọn"
        Me.GridColumn7.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn7.FieldName = "Chon"
        Me.GridColumn7.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.UnboundType = DevExpress.Data.UnboundColumnType.[Boolean]
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 0
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Họ và tên"
        Me.GridColumn8.FieldName = "Ho_ten"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 1
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Chuyên ngành CS"
        Me.GridColumn9.FieldName = "ChuyenNganhTT"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 5
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Tổng điểm"
        Me.GridColumn10.FieldName = "Tong_diem"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 2
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "Ngành tuyển sinh"
        Me.GridColumn11.FieldName = "SBD"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 4
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "Lớp"
        Me.GridColumn12.FieldName = "Lop"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 6
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "Bậc đào tạo"
        Me.GridColumn19.FieldName = "Ten_he"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 3
        '
        'grcDanhSachPhanLop
        '
        Me.grcDanhSachPhanLop.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grcDanhSachPhanLop.Location = New System.Drawing.Point(697, 242)
        Me.grcDanhSachPhanLop.MainView = Me.grvDanhSachPhanLop
        Me.grcDanhSachPhanLop.Name = "grcDanhSachPhanLop"
        Me.grcDanhSachPhanLop.Size = New System.Drawing.Size(535, 322)
        Me.grcDanhSachPhanLop.TabIndex = 261
        Me.grcDanhSachPhanLop.Tag = "False"
        Me.grcDanhSachPhanLop.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvDanhSachPhanLop})
        '
        'grvDanhSachPhanLop
        '
        Me.grvDanhSachPhanLop.Appearance.HeaderPanel.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grvDanhSachPhanLop.Appearance.HeaderPanel.Options.UseFont = True
        Me.grvDanhSachPhanLop.Appearance.Row.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grvDanhSachPhanLop.Appearance.Row.Options.UseFont = True
        Me.grvDanhSachPhanLop.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn20})
        Me.grvDanhSachPhanLop.GridControl = Me.grcDanhSachPhanLop
        Me.grvDanhSachPhanLop.Name = "grvDanhSachPhanLop"
        Me.grvDanhSachPhanLop.OptionsSelection.MultiSelect = True
        Me.grvDanhSachPhanLop.OptionsView.ShowAutoFilterRow = True
        Me.grvDanhSachPhanLop.OptionsView.ShowGroupPanel = False
        Me.grvDanhSachPhanLop.OptionsView.ShowIndicator = False
        Me.grvDanhSachPhanLop.OptionsView.ShowViewCaption = True
        Me.grvDanhSachPhanLop.ViewCaption = "DANH SÁCH PHÂN LỚP"
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "Chọn"
        Me.GridColumn13.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn13.FieldName = "Chon"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.UnboundType = DevExpress.Data.UnboundColumnType.[Boolean]
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 0
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "Họ và tên"
        Me.GridColumn14.FieldName = "Ho_ten"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 1
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Chuyên ngành CS"
        Me.GridColumn15.FieldName = "ChuyenNganhTT"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 5
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "Tổng điểm"
        Me.GridColumn16.FieldName = "Tong_diem"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 2
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Ngành tuyển sinh"
        Me.GridColumn17.FieldName = "SBD"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 4
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Lớp"
        Me.GridColumn18.FieldName = "Lop"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 6
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "Bậc đào tạo"
        Me.GridColumn20.FieldName = "Ten_he"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 3
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnTimKiem, Me.btnPhanLop, Me.btnThoat})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1234, 25)
        Me.ToolStrip1.TabIndex = 262
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btnTimKiem
        '
        Me.btnTimKiem.Image = My.Resources.Resources.Search
        Me.btnTimKiem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnTimKiem.Name = "btnTimKiem"
        Me.btnTimKiem.Size = New System.Drawing.Size(77, 22)
        Me.btnTimKiem.Text = "Tìm kiếm"
        '
        'btnPhanLop
        '
        Me.btnPhanLop.Image = My.Resources.Resources.ThongKe
        Me.btnPhanLop.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPhanLop.Name = "btnPhanLop"
        Me.btnPhanLop.Size = New System.Drawing.Size(74, 22)
        Me.btnPhanLop.Text = "Phân lớp"
        '
        'btnThoat
        '
        Me.btnThoat.Image = My.Resources.Resources.Close
        Me.btnThoat.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnThoat.Name = "btnThoat"
        Me.btnThoat.Size = New System.Drawing.Size(58, 22)
        Me.btnThoat.Text = "Thoát"
        '
        'frmESS_PhanLopChoSinhVien
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1234, 566)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.grcDanhSachChuaPhanLop)
        Me.Controls.Add(Me.grcLop)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cmdRemove1)
        Me.Controls.Add(Me.cmdAdd1)
        Me.Controls.Add(Me.lblSo_sv)
        Me.Controls.Add(Me.grcDanhSachPhanLop)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.KeyPreview = True
        Me.Name = "frmESS_PhanLopChoSinhVien"
        Me.Text = "PHAN LOP"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.grdDanh_sach, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdDanh_sach_Theolop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrPro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImgMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.grcLop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grvLop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcDanhSachChuaPhanLop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grvDanhSachChuaPhanLop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcDanhSachPhanLop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grvDanhSachPhanLop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cmbID_cn As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbKhoa_hoc As System.Windows.Forms.ComboBox
    Friend WithEvents cmbID_khoa As System.Windows.Forms.ComboBox
    Friend WithEvents cmbID_he As System.Windows.Forms.ComboBox
    Friend WithEvents grdDanh_sach As System.Windows.Forms.DataGrid
    Friend WithEvents chkKQ_truoc As System.Windows.Forms.CheckBox
    Friend WithEvents LinkLop As System.Windows.Forms.LinkLabel
    Friend WithEvents lsvField_HoSo As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnDel_Field1 As System.Windows.Forms.Button
    Friend WithEvents btnAdd_Field1 As System.Windows.Forms.Button
    Friend WithEvents ListView2 As System.Windows.Forms.ListView
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lsvDS_Lop As System.Windows.Forms.ListView
    Friend WithEvents btnDel_Field2 As System.Windows.Forms.Button
    Friend WithEvents btnAdd_Field2 As System.Windows.Forms.Button
    Friend WithEvents lblNum_sv2 As System.Windows.Forms.Label
    Friend WithEvents lblSo_sv2 As System.Windows.Forms.Label
    Friend WithEvents grdDanh_sach_Theolop As System.Windows.Forms.DataGrid
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents lblNum_sv1 As System.Windows.Forms.Label
    Friend WithEvents lblSo_sv1 As System.Windows.Forms.Label
    Friend WithEvents cmbField1 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbValue1 As System.Windows.Forms.ComboBox
    Friend WithEvents lblValues1 As System.Windows.Forms.Label
    Friend WithEvents lblFields As System.Windows.Forms.Label
    Friend WithEvents cmbOperator1 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents lblOperators As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cmbCN As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cmbKhoaHoc As System.Windows.Forms.ComboBox
    Friend WithEvents cmbKhoa As System.Windows.Forms.ComboBox
    Friend WithEvents ErrPro As System.Windows.Forms.ErrorProvider
    Friend WithEvents lblSo_sv As System.Windows.Forms.Label
    Friend WithEvents ImgMain As DevExpress.Utils.ImageCollection
    Friend WithEvents cmdRemove1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdAdd1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbHe As System.Windows.Forms.ComboBox
    Friend WithEvents ckHo_ten As System.Windows.Forms.CheckBox
    Friend WithEvents ckKhoiThi As System.Windows.Forms.CheckBox
    Friend WithEvents ckNganhHoc As System.Windows.Forms.CheckBox
    Friend WithEvents ckTong_diem As System.Windows.Forms.CheckBox
    Friend WithEvents ckGioiTinh As System.Windows.Forms.CheckBox
    Friend WithEvents grcLop As DevExpress.XtraGrid.GridControl
    Friend WithEvents grvLop As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents grcDanhSachChuaPhanLop As DevExpress.XtraGrid.GridControl
    Friend WithEvents grvDanhSachChuaPhanLop As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents grcDanhSachPhanLop As DevExpress.XtraGrid.GridControl
    Friend WithEvents grvDanhSachPhanLop As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnTimKiem As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnPhanLop As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnThoat As System.Windows.Forms.ToolStripButton
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents cmbNam As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
End Class
