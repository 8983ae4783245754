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
        NhanTren(Me.Label1, "Label1", New Point(5, 10), New Size(55, 20), "Trường")
        '
        'cmbField
        '
        Me.cmbField.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.cmbField.Location = New System.Drawing.Point(60, 6)
        Me.cmbField.Name = "cmbField"
        Me.cmbField.Size = New System.Drawing.Size(170, 24)
        Me.cmbField.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        NhanTren(Me.Label3, "Label3", New Point(240, 10), New Size(60, 20), "Toán tử")
        '
        'cmbOpera
        '
        Me.cmbOpera.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.cmbOpera.Location = New System.Drawing.Point(300, 6)
        Me.cmbOpera.Name = "cmbOpera"
        Me.cmbOpera.Size = New System.Drawing.Size(70, 24)
        Me.cmbOpera.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        NhanTren(Me.Label4, "Label4", New Point(380, 10), New Size(55, 20), "Giá trị")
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
        NhanTren(Me.chkOld, "chkOld", New Point(755, 8), New Size(190, 22), "Tìm trong kết quả trước")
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
        LuoiSV(Me.grdKetQua, "grdKetQua", New Point(5, 40), New Size(990, 510))
        Me.grdKetQua.ReadOnly = True
        Me.grdKetQua.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colMa_sv, Me.colHo_ten, Me.colNgay_sinh, Me.colGioi_tinh, Me.colTen_lop, Me.colTen_he, Me.colChuyen_nganh, Me.colTong_diem, Me.colSBD})
        CotSV(Me.colMa_sv, "Ma_sv", "Mã SV", 100)
        CotSV(Me.colHo_ten, "Ho_ten", "Họ và tên", 200)
        CotSV(Me.colNgay_sinh, "Ngay_sinh", "Ngày sinh", 100, "dd/MM/yyyy")
        CotSV(Me.colGioi_tinh, "Gioi_tinh", "Giới tính", 70)
        CotSV(Me.colTen_lop, "Ten_lop", "Lớp", 110)
        CotSV(Me.colTen_he, "Ten_he", "Hệ", 150)
        CotSV(Me.colChuyen_nganh, "Chuyen_nganh", "Nghề", 160)
        CotSV(Me.colTong_diem, "Tong_diem", "Tổng điểm", 80)
        CotSV(Me.colSBD, "SBD", "SBD", 80)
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
