<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cmbFieldGroup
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
        Me.components = New System.ComponentModel.Container()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbField = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmbOpera = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtValue = New System.Windows.Forms.TextBox()
        Me.cmdSearch = New DevExpress.XtraEditors.SimpleButton()
        Me.chkOld = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblSo_sv = New System.Windows.Forms.Label()
        Me.grdKetQua = New System.Windows.Forms.DataGridView()
        Me.colMa_sv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colHo_ten = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colNgay_sinh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colGioi_tinh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colTen_lop = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colTen_he = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colChuyen_nganh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colTong_diem = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colSBD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cmdClose = New DevExpress.XtraEditors.SimpleButton()
        Me.ErrPro = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.grdKetQua, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(5, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 20)
        Me.Label1.Text = "Trường"
        '
        'cmbField
        '
        Me.cmbField.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.cmbField.Location = New System.Drawing.Point(60, 6)
        Me.cmbField.Name = "cmbField"
        Me.cmbField.Size = New System.Drawing.Size(170, 24)
        Me.cmbField.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label3
        '
        Me.Label3.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(240, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 20)
        Me.Label3.Text = "Toán tử"
        '
        'cmbOpera
        '
        Me.cmbOpera.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.cmbOpera.Location = New System.Drawing.Point(300, 6)
        Me.cmbOpera.Name = "cmbOpera"
        Me.cmbOpera.Size = New System.Drawing.Size(70, 24)
        Me.cmbOpera.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label4
        '
        Me.Label4.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(380, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 20)
        Me.Label4.Text = "Giá trị"
        '
        'txtValue
        '
        Me.txtValue.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.txtValue.Location = New System.Drawing.Point(435, 6)
        Me.txtValue.Name = "txtValue"
        Me.txtValue.Size = New System.Drawing.Size(200, 23)
        '
        'cmdSearch
        '
        Me.cmdSearch.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.cmdSearch.Location = New System.Drawing.Point(645, 3)
        Me.cmdSearch.Name = "cmdSearch"
        Me.cmdSearch.Size = New System.Drawing.Size(100, 30)
        Me.cmdSearch.Text = "Tìm kiếm"
        '
        'chkOld
        '
        Me.chkOld.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.chkOld.BackColor = System.Drawing.Color.Transparent
        Me.chkOld.Location = New System.Drawing.Point(755, 8)
        Me.chkOld.Name = "chkOld"
        Me.chkOld.Size = New System.Drawing.Size(190, 22)
        Me.chkOld.Text = "Tìm trong kết quả trước"
        '
        'Label2
        '
        Me.Label2.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(5, 575)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 20)
        Me.Label2.Text = "Số sinh viên:"
        '
        'lblSo_sv
        '
        Me.lblSo_sv.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.lblSo_sv.BackColor = System.Drawing.Color.Transparent
        Me.lblSo_sv.Location = New System.Drawing.Point(110, 575)
        Me.lblSo_sv.Name = "lblSo_sv"
        Me.lblSo_sv.Size = New System.Drawing.Size(80, 20)
        Me.lblSo_sv.Text = "0"
        '
        'grdKetQua
        '
        Me.grdKetQua.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdKetQua.Location = New System.Drawing.Point(5, 40)
        Me.grdKetQua.Name = "grdKetQua"
        Me.grdKetQua.Size = New System.Drawing.Size(990, 510)
        Me.grdKetQua.AllowUserToAddRows = False
        Me.grdKetQua.AllowUserToDeleteRows = False
        Me.grdKetQua.AutoGenerateColumns = False
        Me.grdKetQua.BackgroundColor = System.Drawing.Color.White
        Me.grdKetQua.RowHeadersVisible = False
        Me.grdKetQua.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdKetQua.ReadOnly = True
        Me.grdKetQua.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colMa_sv, Me.colHo_ten, Me.colNgay_sinh, Me.colGioi_tinh, Me.colTen_lop, Me.colTen_he, Me.colChuyen_nganh, Me.colTong_diem, Me.colSBD})
        '
        'colMa_sv
        '
        Me.colMa_sv.DataPropertyName = "Ma_sv"
        Me.colMa_sv.HeaderText = "Mã SV"
        Me.colMa_sv.Name = "colMa_sv"
        Me.colMa_sv.Width = 100
        Me.colMa_sv.ReadOnly = True
        '
        'colHo_ten
        '
        Me.colHo_ten.DataPropertyName = "Ho_ten"
        Me.colHo_ten.HeaderText = "Họ và tên"
        Me.colHo_ten.Name = "colHo_ten"
        Me.colHo_ten.Width = 200
        Me.colHo_ten.ReadOnly = True
        '
        'colNgay_sinh
        '
        Me.colNgay_sinh.DataPropertyName = "Ngay_sinh"
        Me.colNgay_sinh.HeaderText = "Ngày sinh"
        Me.colNgay_sinh.Name = "colNgay_sinh"
        Me.colNgay_sinh.Width = 100
        Me.colNgay_sinh.ReadOnly = True
        Me.colNgay_sinh.DefaultCellStyle.Format = "dd/MM/yyyy"
        '
        'colGioi_tinh
        '
        Me.colGioi_tinh.DataPropertyName = "Gioi_tinh"
        Me.colGioi_tinh.HeaderText = "Giới tính"
        Me.colGioi_tinh.Name = "colGioi_tinh"
        Me.colGioi_tinh.Width = 70
        Me.colGioi_tinh.ReadOnly = True
        '
        'colTen_lop
        '
        Me.colTen_lop.DataPropertyName = "Ten_lop"
        Me.colTen_lop.HeaderText = "Lớp"
        Me.colTen_lop.Name = "colTen_lop"
        Me.colTen_lop.Width = 110
        Me.colTen_lop.ReadOnly = True
        '
        'colTen_he
        '
        Me.colTen_he.DataPropertyName = "Ten_he"
        Me.colTen_he.HeaderText = "Hệ"
        Me.colTen_he.Name = "colTen_he"
        Me.colTen_he.Width = 150
        Me.colTen_he.ReadOnly = True
        '
        'colChuyen_nganh
        '
        Me.colChuyen_nganh.DataPropertyName = "Chuyen_nganh"
        Me.colChuyen_nganh.HeaderText = "Nghề"
        Me.colChuyen_nganh.Name = "colChuyen_nganh"
        Me.colChuyen_nganh.Width = 160
        Me.colChuyen_nganh.ReadOnly = True
        '
        'colTong_diem
        '
        Me.colTong_diem.DataPropertyName = "Tong_diem"
        Me.colTong_diem.HeaderText = "Tổng điểm"
        Me.colTong_diem.Name = "colTong_diem"
        Me.colTong_diem.Width = 80
        Me.colTong_diem.ReadOnly = True
        '
        'colSBD
        '
        Me.colSBD.DataPropertyName = "SBD"
        Me.colSBD.HeaderText = "SBD"
        Me.colSBD.Name = "colSBD"
        Me.colSBD.Width = 80
        Me.colSBD.ReadOnly = True
        '
        'cmdClose
        '
        Me.cmdClose.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.cmdClose.Location = New System.Drawing.Point(890, 560)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(100, 30)
        Me.cmdClose.Text = "Thoát"
        '
        'ErrPro
        '
        Me.ErrPro.ContainerControl = Me
        '
        'cmbFieldGroup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmbField)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cmbOpera)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtValue)
        Me.Controls.Add(Me.cmdSearch)
        Me.Controls.Add(Me.chkOld)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblSo_sv)
        Me.Controls.Add(Me.grdKetQua)
        Me.Controls.Add(Me.cmdClose)
        Me.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Name = "cmbFieldGroup"
        Me.Text = "TRA CUU TIM KIEM NANG CAO"
        CType(Me.grdKetQua, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbField As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbOpera As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtValue As System.Windows.Forms.TextBox
    Friend WithEvents cmdSearch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkOld As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblSo_sv As System.Windows.Forms.Label
    Friend WithEvents grdKetQua As System.Windows.Forms.DataGridView
    Friend WithEvents colMa_sv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colHo_ten As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colNgay_sinh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colGioi_tinh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colTen_lop As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colTen_he As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colChuyen_nganh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colTong_diem As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colSBD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmdClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ErrPro As System.Windows.Forms.ErrorProvider
End Class
