<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDangKyTuyenSinh_TuyChonIn
    Inherits DevExpress.XtraEditors.XtraForm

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
        Me.cboNam_nhap_hoc = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.grcDanhSachSinhVien = New DevExpress.XtraGrid.GridControl()
        Me.grvDanhSachSinhVien = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colMa_HS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHo_ten = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGioi_tinh = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNganh_tuyen_sinh = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTen_tinh = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTen_truong_THCS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDia_chi_tt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDia_chi_bao_tin = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDienthoai_canhan = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cbChon_tat_ca = New System.Windows.Forms.CheckBox()
        Me.cmdPrint2 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdClose = New DevExpress.XtraEditors.SimpleButton()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.BarDockControl1 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl2 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl3 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl4 = New DevExpress.XtraBars.BarDockControl()
        Me.cmdPrint_TheoKy = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdPrint_TheoKhoiKT = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdAdd_HP = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdRemove_HP = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdAdd_CT = New DevExpress.XtraBars.BarButtonItem()
        Me.btnThuong = New DevExpress.XtraBars.BarButtonItem()
        Me.btnGianThu = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDacBiet = New DevExpress.XtraBars.BarButtonItem()
        Me.bbtnTH_TheoNguoiThu = New DevExpress.XtraBars.BarButtonItem()
        Me.bbtnInTH = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTinChi = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbTuy_chon_in = New System.Windows.Forms.ComboBox()
        CType(Me.grcDanhSachSinhVien, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grvDanhSachSinhVien, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cboNam_nhap_hoc
        '
        Me.cboNam_nhap_hoc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboNam_nhap_hoc.FormattingEnabled = True
        Me.cboNam_nhap_hoc.Location = New System.Drawing.Point(237, 11)
        Me.cboNam_nhap_hoc.Name = "cboNam_nhap_hoc"
        Me.cboNam_nhap_hoc.Size = New System.Drawing.Size(91, 24)
        Me.cboNam_nhap_hoc.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(131, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(103, 17)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Năm nhập học:"
        '
        'grcDanhSachSinhVien
        '
        Me.grcDanhSachSinhVien.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grcDanhSachSinhVien.Location = New System.Drawing.Point(3, 48)
        Me.grcDanhSachSinhVien.MainView = Me.grvDanhSachSinhVien
        Me.grcDanhSachSinhVien.Name = "grcDanhSachSinhVien"
        Me.grcDanhSachSinhVien.Size = New System.Drawing.Size(939, 520)
        Me.grcDanhSachSinhVien.TabIndex = 6
        Me.grcDanhSachSinhVien.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvDanhSachSinhVien})
        '
        'grvDanhSachSinhVien
        '
        Me.grvDanhSachSinhVien.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colMa_HS, Me.colHo_ten, Me.colGioi_tinh, Me.colNganh_tuyen_sinh, Me.colTen_tinh, Me.colTen_truong_THCS, Me.colDia_chi_tt, Me.colDia_chi_bao_tin, Me.colDienthoai_canhan, Me.GridColumn1})
        Me.grvDanhSachSinhVien.GridControl = Me.grcDanhSachSinhVien
        Me.grvDanhSachSinhVien.Name = "grvDanhSachSinhVien"
        Me.grvDanhSachSinhVien.OptionsSelection.MultiSelect = True
        Me.grvDanhSachSinhVien.OptionsView.ShowAutoFilterRow = True
        Me.grvDanhSachSinhVien.OptionsView.ShowGroupPanel = False
        Me.grvDanhSachSinhVien.OptionsView.ShowViewCaption = True
        '
        'colMa_HS
        '
        Me.colMa_HS.Caption = "Mã HS"
        Me.colMa_HS.FieldName = "Ma_ho_so"
        Me.colMa_HS.Name = "colMa_HS"
        Me.colMa_HS.Visible = True
        Me.colMa_HS.VisibleIndex = 0
        Me.colMa_HS.Width = 64
        '
        'colHo_ten
        '
        Me.colHo_ten.Caption = "Họ tên"
        Me.colHo_ten.FieldName = "Ho_ten"
        Me.colHo_ten.Name = "colHo_ten"
        Me.colHo_ten.Visible = True
        Me.colHo_ten.VisibleIndex = 1
        Me.colHo_ten.Width = 135
        '
        'colGioi_tinh
        '
        Me.colGioi_tinh.Caption = "Giới tính"
        Me.colGioi_tinh.FieldName = "Gioi_tinh"
        Me.colGioi_tinh.Name = "colGioi_tinh"
        Me.colGioi_tinh.Visible = True
        Me.colGioi_tinh.VisibleIndex = 3
        Me.colGioi_tinh.Width = 68
        '
        'colNganh_tuyen_sinh
        '
        Me.colNganh_tuyen_sinh.Caption = "Nghề TS"
        Me.colNganh_tuyen_sinh.FieldName = "Nganh_tuyen_sinh"
        Me.colNganh_tuyen_sinh.Name = "colNganh_tuyen_sinh"
        Me.colNganh_tuyen_sinh.Visible = True
        Me.colNganh_tuyen_sinh.VisibleIndex = 7
        Me.colNganh_tuyen_sinh.Width = 97
        '
        'colTen_tinh
        '
        Me.colTen_tinh.Caption = "Tên tỉnh"
        Me.colTen_tinh.FieldName = "Ten_tinh"
        Me.colTen_tinh.Name = "colTen_tinh"
        Me.colTen_tinh.Visible = True
        Me.colTen_tinh.VisibleIndex = 4
        Me.colTen_tinh.Width = 89
        '
        'colTen_truong_THCS
        '
        Me.colTen_truong_THCS.Caption = "Email/Facebook"
        Me.colTen_truong_THCS.FieldName = "Ten_truong_THCS"
        Me.colTen_truong_THCS.Name = "colTen_truong_THCS"
        Me.colTen_truong_THCS.Visible = True
        Me.colTen_truong_THCS.VisibleIndex = 5
        Me.colTen_truong_THCS.Width = 111
        '
        'colDia_chi_tt
        '
        Me.colDia_chi_tt.Caption = "Địa chỉ TT"
        Me.colDia_chi_tt.FieldName = "Dia_chi_tt"
        Me.colDia_chi_tt.Name = "colDia_chi_tt"
        Me.colDia_chi_tt.Visible = True
        Me.colDia_chi_tt.VisibleIndex = 8
        Me.colDia_chi_tt.Width = 133
        '
        'colDia_chi_bao_tin
        '
        Me.colDia_chi_bao_tin.Caption = "Địa chỉ báo tin"
        Me.colDia_chi_bao_tin.FieldName = "Dia_chi_bao_tin"
        Me.colDia_chi_bao_tin.Name = "colDia_chi_bao_tin"
        Me.colDia_chi_bao_tin.Visible = True
        Me.colDia_chi_bao_tin.VisibleIndex = 9
        Me.colDia_chi_bao_tin.Width = 101
        '
        'colDienthoai_canhan
        '
        Me.colDienthoai_canhan.Caption = "Điện thoại cá nhân"
        Me.colDienthoai_canhan.FieldName = "Dienthoai_canhan"
        Me.colDienthoai_canhan.Name = "colDienthoai_canhan"
        Me.colDienthoai_canhan.Visible = True
        Me.colDienthoai_canhan.VisibleIndex = 6
        Me.colDienthoai_canhan.Width = 120
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Ngày sinh"
        Me.GridColumn1.FieldName = "Ngay_sinh"
        Me.GridColumn1.GroupFormat.FormatString = "dd/MM/yyyy"
        Me.GridColumn1.GroupFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 2
        '
        'cbChon_tat_ca
        '
        Me.cbChon_tat_ca.AutoSize = True
        Me.cbChon_tat_ca.Location = New System.Drawing.Point(8, 13)
        Me.cbChon_tat_ca.Name = "cbChon_tat_ca"
        Me.cbChon_tat_ca.Size = New System.Drawing.Size(99, 21)
        Me.cbChon_tat_ca.TabIndex = 4
        Me.cbChon_tat_ca.Text = "Chọn tất cả"
        Me.cbChon_tat_ca.UseVisualStyleBackColor = True
        Me.cbChon_tat_ca.Visible = False
        '
        'cmdPrint2
        '
        Me.cmdPrint2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdPrint2.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrint2.Appearance.Options.UseFont = True
        Me.cmdPrint2.Image = My.Resources.Resources.Print
        Me.cmdPrint2.ImageIndex = 16
        Me.cmdPrint2.Location = New System.Drawing.Point(195, 575)
        Me.cmdPrint2.Name = "cmdPrint2"
        Me.cmdPrint2.Size = New System.Drawing.Size(104, 27)
        Me.cmdPrint2.TabIndex = 257
        Me.cmdPrint2.Text = "In danh sách"
        Me.cmdPrint2.Visible = False
        '
        'cmdClose
        '
        Me.cmdClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdClose.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.Appearance.Options.UseFont = True
        Me.cmdClose.Image = My.Resources.Resources.quit1
        Me.cmdClose.ImageIndex = 7
        Me.cmdClose.Location = New System.Drawing.Point(112, 575)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(77, 27)
        Me.cmdClose.TabIndex = 251
        Me.cmdClose.Text = "Thoát"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Image = My.Resources.Resources.excel1
        Me.SimpleButton1.ImageIndex = 4
        Me.SimpleButton1.Location = New System.Drawing.Point(9, 575)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(97, 27)
        Me.SimpleButton1.TabIndex = 253
        Me.SimpleButton1.Text = "Xuất Excel"
        '
        'PopupMenu1
        '
        Me.PopupMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem3)})
        Me.PopupMenu1.Manager = Me.BarManager1
        Me.PopupMenu1.Name = "PopupMenu1"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "DSSV Nội tỉnh"
        Me.BarButtonItem1.Id = 11
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "DSSV Ngoại tỉnh"
        Me.BarButtonItem3.Id = 13
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarManager1
        '
        Me.BarManager1.Categories.AddRange(New DevExpress.XtraBars.BarManagerCategory() {New DevExpress.XtraBars.BarManagerCategory("PopupMenu", New System.Guid("e259ec3f-8673-4306-bb4f-94322df1890e"))})
        Me.BarManager1.DockControls.Add(Me.BarDockControl1)
        Me.BarManager1.DockControls.Add(Me.BarDockControl2)
        Me.BarManager1.DockControls.Add(Me.BarDockControl3)
        Me.BarManager1.DockControls.Add(Me.BarDockControl4)
        Me.BarManager1.DockWindowTabFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.cmdPrint_TheoKy, Me.cmdPrint_TheoKhoiKT, Me.cmdAdd_HP, Me.cmdRemove_HP, Me.cmdAdd_CT, Me.btnThuong, Me.btnGianThu, Me.btnDacBiet, Me.bbtnTH_TheoNguoiThu, Me.bbtnInTH, Me.btnTinChi, Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3})
        Me.BarManager1.MaxItemId = 14
        '
        'BarDockControl1
        '
        Me.BarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.BarDockControl1.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl1.Size = New System.Drawing.Size(948, 0)
        '
        'BarDockControl2
        '
        Me.BarDockControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BarDockControl2.Location = New System.Drawing.Point(0, 604)
        Me.BarDockControl2.Size = New System.Drawing.Size(948, 0)
        '
        'BarDockControl3
        '
        Me.BarDockControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.BarDockControl3.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl3.Size = New System.Drawing.Size(0, 604)
        '
        'BarDockControl4
        '
        Me.BarDockControl4.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl4.Location = New System.Drawing.Point(948, 0)
        Me.BarDockControl4.Size = New System.Drawing.Size(0, 604)
        '
        'cmdPrint_TheoKy
        '
        Me.cmdPrint_TheoKy.Caption = "In theo kỳ"
        Me.cmdPrint_TheoKy.Id = 0
        Me.cmdPrint_TheoKy.ImageIndex = 16
        Me.cmdPrint_TheoKy.Name = "cmdPrint_TheoKy"
        '
        'cmdPrint_TheoKhoiKT
        '
        Me.cmdPrint_TheoKhoiKT.Caption = "In theo khối kiến thức"
        Me.cmdPrint_TheoKhoiKT.Id = 1
        Me.cmdPrint_TheoKhoiKT.ImageIndex = 16
        Me.cmdPrint_TheoKhoiKT.Name = "cmdPrint_TheoKhoiKT"
        '
        'cmdAdd_HP
        '
        Me.cmdAdd_HP.Caption = "Thêm học phần"
        Me.cmdAdd_HP.Id = 2
        Me.cmdAdd_HP.ImageIndex = 0
        Me.cmdAdd_HP.Name = "cmdAdd_HP"
        '
        'cmdRemove_HP
        '
        Me.cmdRemove_HP.Caption = "Loại học phần"
        Me.cmdRemove_HP.Id = 3
        Me.cmdRemove_HP.ImageIndex = 4
        Me.cmdRemove_HP.Name = "cmdRemove_HP"
        '
        'cmdAdd_CT
        '
        Me.cmdAdd_CT.Caption = "Thêm"
        Me.cmdAdd_CT.Id = 4
        Me.cmdAdd_CT.ImageIndex = 0
        Me.cmdAdd_CT.Name = "cmdAdd_CT"
        '
        'btnThuong
        '
        Me.btnThuong.Caption = "Viết biên lai thường"
        Me.btnThuong.Id = 5
        Me.btnThuong.ImageIndex = 4
        Me.btnThuong.Name = "btnThuong"
        '
        'btnGianThu
        '
        Me.btnGianThu.Caption = "Viết biên lai - Gián thu"
        Me.btnGianThu.Id = 6
        Me.btnGianThu.ImageIndex = 18
        Me.btnGianThu.Name = "btnGianThu"
        '
        'btnDacBiet
        '
        Me.btnDacBiet.Caption = "Viết biên lai - khác"
        Me.btnDacBiet.Id = 7
        Me.btnDacBiet.ImageIndex = 11
        Me.btnDacBiet.Name = "btnDacBiet"
        '
        'bbtnTH_TheoNguoiThu
        '
        Me.bbtnTH_TheoNguoiThu.Caption = "Tổng hợp theo người thu"
        Me.bbtnTH_TheoNguoiThu.Id = 8
        Me.bbtnTH_TheoNguoiThu.Name = "bbtnTH_TheoNguoiThu"
        '
        'bbtnInTH
        '
        Me.bbtnInTH.Caption = "In tổng hợp"
        Me.bbtnInTH.Id = 9
        Me.bbtnInTH.Name = "bbtnInTH"
        '
        'btnTinChi
        '
        Me.btnTinChi.Caption = "Viết biên lai - Học phần"
        Me.btnTinChi.Id = 10
        Me.btnTinChi.Name = "btnTinChi"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Id = 12
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(372, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 17)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Lọc theo:"
        '
        'cmbTuy_chon_in
        '
        Me.cmbTuy_chon_in.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTuy_chon_in.FormattingEnabled = True
        Me.cmbTuy_chon_in.Items.AddRange(New Object() {"Họ tên/ Địa chỉ/ SĐT", "Địa chỉ Email", "Địa chỉ Facebook"})
        Me.cmbTuy_chon_in.Location = New System.Drawing.Point(449, 13)
        Me.cmbTuy_chon_in.Name = "cmbTuy_chon_in"
        Me.cmbTuy_chon_in.Size = New System.Drawing.Size(224, 24)
        Me.cmbTuy_chon_in.TabIndex = 2
        '
        'frmDangKyTuyenSinh_TuyChonIn
        '
        Me.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(948, 604)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.cmdPrint2)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.grcDanhSachSinhVien)
        Me.Controls.Add(Me.cbChon_tat_ca)
        Me.Controls.Add(Me.cmbTuy_chon_in)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cboNam_nhap_hoc)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.BarDockControl3)
        Me.Controls.Add(Me.BarDockControl4)
        Me.Controls.Add(Me.BarDockControl2)
        Me.Controls.Add(Me.BarDockControl1)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmDangKyTuyenSinh_TuyChonIn"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gọi nhập học"
        CType(Me.grcDanhSachSinhVien, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grvDanhSachSinhVien, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cboNam_nhap_hoc As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents grcDanhSachSinhVien As DevExpress.XtraGrid.GridControl
    Friend WithEvents grvDanhSachSinhVien As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents cbChon_tat_ca As System.Windows.Forms.CheckBox
    Friend WithEvents cmdPrint2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colMa_HS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHo_ten As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGioi_tinh As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTen_tinh As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTen_truong_THCS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colNganh_tuyen_sinh As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDia_chi_tt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarDockControl1 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl2 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl3 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl4 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents PopupMenu1 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents cmdPrint_TheoKy As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdPrint_TheoKhoiKT As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents cmdAdd_HP As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdRemove_HP As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAdd_CT As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnThuong As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnGianThu As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDacBiet As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtnTH_TheoNguoiThu As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtnInTH As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTinChi As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmbTuy_chon_in As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents colDia_chi_bao_tin As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDienthoai_canhan As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
End Class
