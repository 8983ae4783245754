<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmESS_DanhSachHB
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
        Me.cmbNam_hoc = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbHoc_ky = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.grcDanhSach = New DevExpress.XtraGrid.GridControl()
        Me.grvDanhSach = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.Ma_sv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Ho_ten = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Ngay_sinh = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Ten_lop = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Doi_tuong = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.So_tien = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Loai_HB = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Ten_he = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Khoa_hoc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Chuyen_nganh = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Chon = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Ghi_chu = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSo_tien_tren_thang = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnAuto = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCapNhat = New DevExpress.XtraEditors.SimpleButton()
        Me.btnThoat = New DevExpress.XtraEditors.SimpleButton()
        Me.chkAll = New System.Windows.Forms.CheckBox()
        Me.btnExcel = New DevExpress.XtraEditors.SimpleButton()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnAll = New System.Windows.Forms.Button()
        CType(Me.grcDanhSach, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grvDanhSach, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmbNam_hoc
        '
        Me.cmbNam_hoc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbNam_hoc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNam_hoc.FormattingEnabled = True
        Me.cmbNam_hoc.Location = New System.Drawing.Point(749, 11)
        Me.cmbNam_hoc.Name = "cmbNam_hoc"
        Me.cmbNam_hoc.Size = New System.Drawing.Size(138, 24)
        Me.cmbNam_hoc.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(688, 13)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 16)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Năm học: "
        '
        'cmbHoc_ky
        '
        Me.cmbHoc_ky.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbHoc_ky.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHoc_ky.FormattingEnabled = True
        Me.cmbHoc_ky.Location = New System.Drawing.Point(561, 10)
        Me.cmbHoc_ky.Name = "cmbHoc_ky"
        Me.cmbHoc_ky.Size = New System.Drawing.Size(121, 24)
        Me.cmbHoc_ky.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(501, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 16)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Học kỳ: "
        '
        'grcDanhSach
        '
        Me.grcDanhSach.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grcDanhSach.Location = New System.Drawing.Point(2, 44)
        Me.grcDanhSach.MainView = Me.grvDanhSach
        Me.grcDanhSach.Name = "grcDanhSach"
        Me.grcDanhSach.Size = New System.Drawing.Size(1253, 581)
        Me.grcDanhSach.TabIndex = 222
        Me.grcDanhSach.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvDanhSach})
        '
        'grvDanhSach
        '
        Me.grvDanhSach.Appearance.HeaderPanel.Font = New System.Drawing.Font("Times New Roman", 11.25!)
        Me.grvDanhSach.Appearance.HeaderPanel.Options.UseFont = True
        Me.grvDanhSach.Appearance.Row.Font = New System.Drawing.Font("Times New Roman", 11.25!)
        Me.grvDanhSach.Appearance.Row.Options.UseFont = True
        Me.grvDanhSach.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.Ma_sv, Me.Ho_ten, Me.Ngay_sinh, Me.Ten_lop, Me.Doi_tuong, Me.So_tien, Me.Loai_HB, Me.Ten_he, Me.Khoa_hoc, Me.Chuyen_nganh, Me.Chon, Me.Ghi_chu, Me.colSo_tien_tren_thang})
        Me.grvDanhSach.GridControl = Me.grcDanhSach
        Me.grvDanhSach.Name = "grvDanhSach"
        Me.grvDanhSach.OptionsSelection.MultiSelect = True
        Me.grvDanhSach.OptionsView.ShowAutoFilterRow = True
        Me.grvDanhSach.OptionsView.ShowGroupPanel = False
        Me.grvDanhSach.OptionsView.ShowViewCaption = True
        '
        'Ma_sv
        '
        Me.Ma_sv.Caption = "Mã sv"
        Me.Ma_sv.FieldName = "Ma_sv"
        Me.Ma_sv.Name = "Ma_sv"
        Me.Ma_sv.Visible = True
        Me.Ma_sv.VisibleIndex = 1
        '
        'Ho_ten
        '
        Me.Ho_ten.Caption = "Họ tên"
        Me.Ho_ten.FieldName = "Ho_ten"
        Me.Ho_ten.Name = "Ho_ten"
        Me.Ho_ten.Visible = True
        Me.Ho_ten.VisibleIndex = 2
        '
        'Ngay_sinh
        '
        Me.Ngay_sinh.Caption = "Ngày sinh"
        Me.Ngay_sinh.FieldName = "Ngay_sinh"
        Me.Ngay_sinh.Name = "Ngay_sinh"
        Me.Ngay_sinh.Visible = True
        Me.Ngay_sinh.VisibleIndex = 3
        '
        'Ten_lop
        '
        Me.Ten_lop.Caption = "Tên lớp"
        Me.Ten_lop.FieldName = "Ten_lop"
        Me.Ten_lop.Name = "Ten_lop"
        Me.Ten_lop.Visible = True
        Me.Ten_lop.VisibleIndex = 4
        '
        'Doi_tuong
        '
        Me.Doi_tuong.Caption = "Đối tượng trợ cấp , ưu đãi"
        Me.Doi_tuong.FieldName = "Doi_tuong"
        Me.Doi_tuong.Name = "Doi_tuong"
        Me.Doi_tuong.Visible = True
        Me.Doi_tuong.VisibleIndex = 12
        '
        'So_tien
        '
        Me.So_tien.Caption = "Số tiền học bổng"
        Me.So_tien.DisplayFormat.FormatString = "##,###,###"
        Me.So_tien.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.So_tien.FieldName = "So_tien_hb"
        Me.So_tien.Name = "So_tien"
        Me.So_tien.Visible = True
        Me.So_tien.VisibleIndex = 10
        '
        'Loai_HB
        '
        Me.Loai_HB.Caption = "Mức học bổng"
        Me.Loai_HB.FieldName = "Ten_kkht"
        Me.Loai_HB.Name = "Loai_HB"
        Me.Loai_HB.Visible = True
        Me.Loai_HB.VisibleIndex = 8
        '
        'Ten_he
        '
        Me.Ten_he.Caption = "Tên hệ"
        Me.Ten_he.FieldName = "Ten_he"
        Me.Ten_he.Name = "Ten_he"
        Me.Ten_he.Visible = True
        Me.Ten_he.VisibleIndex = 5
        '
        'Khoa_hoc
        '
        Me.Khoa_hoc.Caption = "Khóa"
        Me.Khoa_hoc.FieldName = "Khoa_hoc"
        Me.Khoa_hoc.Name = "Khoa_hoc"
        Me.Khoa_hoc.Visible = True
        Me.Khoa_hoc.VisibleIndex = 6
        '
        'Chuyen_nganh
        '
        Me.Chuyen_nganh.Caption = "Chuyên ngành"
        Me.Chuyen_nganh.FieldName = "Chuyen_nganh"
        Me.Chuyen_nganh.Name = "Chuyen_nganh"
        Me.Chuyen_nganh.Visible = True
        Me.Chuyen_nganh.VisibleIndex = 7
        '
        'Chon
        '
        Me.Chon.Caption = "Chọn"
        Me.Chon.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Chon.FieldName = "Chon"
        Me.Chon.Name = "Chon"
        Me.Chon.Visible = True
        Me.Chon.VisibleIndex = 0
        '
        'Ghi_chu
        '
        Me.Ghi_chu.Caption = "Ghi chú"
        Me.Ghi_chu.FieldName = "Ghi_chu"
        Me.Ghi_chu.Name = "Ghi_chu"
        Me.Ghi_chu.Visible = True
        Me.Ghi_chu.VisibleIndex = 11
        '
        'colSo_tien_tren_thang
        '
        Me.colSo_tien_tren_thang.Caption = "Số tiền trên tháng"
        Me.colSo_tien_tren_thang.DisplayFormat.FormatString = "###,###"
        Me.colSo_tien_tren_thang.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSo_tien_tren_thang.FieldName = "So_tien_tren_thang"
        Me.colSo_tien_tren_thang.Name = "colSo_tien_tren_thang"
        Me.colSo_tien_tren_thang.Visible = True
        Me.colSo_tien_tren_thang.VisibleIndex = 9
        '
        'btnAuto
        '
        Me.btnAuto.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAuto.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAuto.Appearance.Options.UseFont = True
        Me.btnAuto.Image = My.Resources.Resources.Untitled_1
        Me.btnAuto.ImageIndex = 0
        Me.btnAuto.Location = New System.Drawing.Point(841, 631)
        Me.btnAuto.Name = "btnAuto"
        Me.btnAuto.Size = New System.Drawing.Size(115, 30)
        Me.btnAuto.TabIndex = 223
        Me.btnAuto.Text = "Gán tự động"
        '
        'btnCapNhat
        '
        Me.btnCapNhat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCapNhat.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCapNhat.Appearance.Options.UseFont = True
        Me.btnCapNhat.Image = My.Resources.Resources.View
        Me.btnCapNhat.ImageIndex = 0
        Me.btnCapNhat.Location = New System.Drawing.Point(960, 631)
        Me.btnCapNhat.Name = "btnCapNhat"
        Me.btnCapNhat.Size = New System.Drawing.Size(92, 30)
        Me.btnCapNhat.TabIndex = 223
        Me.btnCapNhat.Text = "Cập nhật"
        '
        'btnThoat
        '
        Me.btnThoat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnThoat.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnThoat.Appearance.Options.UseFont = True
        Me.btnThoat.Image = My.Resources.Resources.Delete
        Me.btnThoat.ImageIndex = 0
        Me.btnThoat.Location = New System.Drawing.Point(1165, 631)
        Me.btnThoat.Name = "btnThoat"
        Me.btnThoat.Size = New System.Drawing.Size(79, 30)
        Me.btnThoat.TabIndex = 223
        Me.btnThoat.Text = "Thoát"
        '
        'chkAll
        '
        Me.chkAll.AutoSize = True
        Me.chkAll.Location = New System.Drawing.Point(22, 21)
        Me.chkAll.Name = "chkAll"
        Me.chkAll.Size = New System.Drawing.Size(92, 20)
        Me.chkAll.TabIndex = 224
        Me.chkAll.Text = "Chọn tất cả"
        Me.chkAll.UseVisualStyleBackColor = True
        '
        'btnExcel
        '
        Me.btnExcel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExcel.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExcel.Appearance.Options.UseFont = True
        Me.btnExcel.Image = My.Resources.Resources.Excel
        Me.btnExcel.ImageIndex = 0
        Me.btnExcel.Location = New System.Drawing.Point(1056, 631)
        Me.btnExcel.Name = "btnExcel"
        Me.btnExcel.Size = New System.Drawing.Size(105, 30)
        Me.btnExcel.TabIndex = 223
        Me.btnExcel.Text = "Xuất Excel"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(1076, 12)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(145, 23)
        Me.TextBox1.TabIndex = 225
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(904, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(176, 16)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Số tiền học bổng trên tháng: "
        '
        'btnAll
        '
        Me.btnAll.FlatAppearance.BorderSize = 0
        Me.btnAll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAll.Image = My.Resources.Resources.Untitled_11
        Me.btnAll.Location = New System.Drawing.Point(1227, 12)
        Me.btnAll.Name = "btnAll"
        Me.btnAll.Size = New System.Drawing.Size(28, 23)
        Me.btnAll.TabIndex = 226
        Me.btnAll.UseVisualStyleBackColor = True
        '
        'frmESS_DanhSachHB
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1256, 669)
        Me.Controls.Add(Me.btnAll)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.chkAll)
        Me.Controls.Add(Me.btnExcel)
        Me.Controls.Add(Me.btnThoat)
        Me.Controls.Add(Me.btnCapNhat)
        Me.Controls.Add(Me.btnAuto)
        Me.Controls.Add(Me.grcDanhSach)
        Me.Controls.Add(Me.cmbNam_hoc)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmbHoc_ky)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmESS_DanhSachHB"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmESS_DanhSachHB"
        CType(Me.grcDanhSach, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grvDanhSach, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmbNam_hoc As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbHoc_ky As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents grcDanhSach As DevExpress.XtraGrid.GridControl
    Friend WithEvents grvDanhSach As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Ma_sv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Ho_ten As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Ngay_sinh As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Ten_lop As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Doi_tuong As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents So_tien As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Loai_HB As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Ten_he As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Khoa_hoc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Chuyen_nganh As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Chon As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnAuto As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCapNhat As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnThoat As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Ghi_chu As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkAll As System.Windows.Forms.CheckBox
    Friend WithEvents btnExcel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colSo_tien_tren_thang As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnAll As System.Windows.Forms.Button
End Class
