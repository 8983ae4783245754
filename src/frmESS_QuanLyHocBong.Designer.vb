<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmESS_QuanLyHocBong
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmESS_QuanLyHocBong))
        Me.TreeViewLop1 = New DrariRex.TreeViewLop()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.cmdPrintList = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.btnTongHopTheoLop = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTongHopToanTruong = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTongHopPhanTram = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTonghop = New DevExpress.XtraBars.BarButtonItem()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.BarDockControl1 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl2 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl3 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl4 = New DevExpress.XtraBars.BarDockControl()
        Me.ImgMain = New DevExpress.Utils.ImageCollection(Me.components)
        Me.cmdPrint_DanhSach1 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdPrint_DonMienGiamHP = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdPrint_DonXacNhan = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdPrint_PhieuXacNhan = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdPrint_GiayXacNhan = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdPrint_DanhSach2 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdPrint_DanhSach3 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdPrint_DanhSach4 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnXacNhanVayVon = New DevExpress.XtraBars.BarButtonItem()
        Me.btnXacNhanSinhVien = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDanhSachLopHanhChinh = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDanhSachDiemDanh = New DevExpress.XtraBars.BarButtonItem()
        Me.btnBienBanXetDiemRenLuyen = New DevExpress.XtraBars.BarButtonItem()
        Me.btnThuXoaTen = New DevExpress.XtraBars.BarButtonItem()
        Me.btnThuTBDiemRL = New DevExpress.XtraBars.BarButtonItem()
        Me.btnThuTBKyLuat = New DevExpress.XtraBars.BarButtonItem()
        Me.ckDiem_RL = New System.Windows.Forms.CheckBox()
        Me.chkDiemTP = New System.Windows.Forms.CheckBox()
        Me.ckLoc_theo_DTBCHT = New System.Windows.Forms.CheckBox()
        Me.ckDiemTP_6 = New System.Windows.Forms.CheckBox()
        Me.ckThi_5 = New System.Windows.Forms.CheckBox()
        Me.txtTu_diem = New System.Windows.Forms.TextBox()
        Me.txtDen_diem = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnGanSoTien = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRemove = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCapNhatTT = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdAdd = New DevExpress.XtraEditors.SimpleButton()
        Me.grcDanhSach = New DevExpress.XtraGrid.GridControl()
        Me.grvDanhSach = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.cmbNam_hoc = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbHoc_ky = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnTongHopKhoa = New DevExpress.XtraBars.BarButtonItem()
        Me.Panel1.SuspendLayout()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImgMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcDanhSach, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grvDanhSach, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TreeViewLop1
        '
        Me.TreeViewLop1.Dock = System.Windows.Forms.DockStyle.Left
        Me.TreeViewLop1.dtLop = Nothing
        Me.TreeViewLop1.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.TreeViewLop1.Location = New System.Drawing.Point(0, 0)
        Me.TreeViewLop1.Name = "TreeViewLop1"
        Me.TreeViewLop1.Size = New System.Drawing.Size(273, 485)
        Me.TreeViewLop1.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.cmdPrintList)
        Me.Panel1.Controls.Add(Me.ckDiem_RL)
        Me.Panel1.Controls.Add(Me.chkDiemTP)
        Me.Panel1.Controls.Add(Me.ckLoc_theo_DTBCHT)
        Me.Panel1.Controls.Add(Me.ckDiemTP_6)
        Me.Panel1.Controls.Add(Me.ckThi_5)
        Me.Panel1.Controls.Add(Me.txtTu_diem)
        Me.Panel1.Controls.Add(Me.txtDen_diem)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.btnGanSoTien)
        Me.Panel1.Controls.Add(Me.btnRemove)
        Me.Panel1.Controls.Add(Me.btnCapNhatTT)
        Me.Panel1.Controls.Add(Me.cmdAdd)
        Me.Panel1.Controls.Add(Me.grcDanhSach)
        Me.Panel1.Controls.Add(Me.cmbNam_hoc)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.cmbHoc_ky)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(273, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(957, 485)
        Me.Panel1.TabIndex = 1
        '
        'cmdPrintList
        '
        Me.cmdPrintList.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdPrintList.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrintList.Appearance.Options.UseFont = True
        Me.cmdPrintList.DropDownControl = Me.PopupMenu1
        Me.cmdPrintList.Image = My.Resources.Resources.print1
        Me.cmdPrintList.ImageIndex = 16
        Me.cmdPrintList.Location = New System.Drawing.Point(834, 443)
        Me.cmdPrintList.Name = "cmdPrintList"
        Me.cmdPrintList.Size = New System.Drawing.Size(106, 30)
        Me.cmdPrintList.TabIndex = 230
        Me.cmdPrintList.Text = "In báo cáo"
        '
        'PopupMenu1
        '
        Me.PopupMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnTongHopTheoLop), New DevExpress.XtraBars.LinkPersistInfo(Me.btnTongHopToanTruong), New DevExpress.XtraBars.LinkPersistInfo(Me.btnTongHopPhanTram), New DevExpress.XtraBars.LinkPersistInfo(Me.btnTongHopKhoa), New DevExpress.XtraBars.LinkPersistInfo(Me.btnTonghop)})
        Me.PopupMenu1.Manager = Me.BarManager1
        Me.PopupMenu1.Name = "PopupMenu1"
        '
        'btnTongHopTheoLop
        '
        Me.btnTongHopTheoLop.Caption = "Tổng hợp theo lớp"
        Me.btnTongHopTheoLop.Id = 16
        Me.btnTongHopTheoLop.ImageIndex = 2
        Me.btnTongHopTheoLop.Name = "btnTongHopTheoLop"
        Me.btnTongHopTheoLop.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnTongHopToanTruong
        '
        Me.btnTongHopToanTruong.Caption = "Tổng hợp toàn trường"
        Me.btnTongHopToanTruong.Id = 17
        Me.btnTongHopToanTruong.ImageIndex = 15
        Me.btnTongHopToanTruong.Name = "btnTongHopToanTruong"
        '
        'btnTongHopPhanTram
        '
        Me.btnTongHopPhanTram.Caption = "Tổng hợp phần trăm theo khóa"
        Me.btnTongHopPhanTram.Id = 18
        Me.btnTongHopPhanTram.ImageIndex = 14
        Me.btnTongHopPhanTram.Name = "btnTongHopPhanTram"
        '
        'btnTonghop
        '
        Me.btnTonghop.Caption = "Tổng hợp phần trăm toàn trường"
        Me.btnTonghop.Id = 19
        Me.btnTonghop.ImageIndex = 9
        Me.btnTonghop.Name = "btnTonghop"
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.BarDockControl1)
        Me.BarManager1.DockControls.Add(Me.BarDockControl2)
        Me.BarManager1.DockControls.Add(Me.BarDockControl3)
        Me.BarManager1.DockControls.Add(Me.BarDockControl4)
        Me.BarManager1.DockWindowTabFont = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarManager1.Form = Me
        Me.BarManager1.Images = Me.ImgMain
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.cmdPrint_DanhSach1, Me.cmdPrint_DonMienGiamHP, Me.cmdPrint_DonXacNhan, Me.cmdPrint_PhieuXacNhan, Me.cmdPrint_GiayXacNhan, Me.cmdPrint_DanhSach2, Me.cmdPrint_DanhSach3, Me.cmdPrint_DanhSach4, Me.btnXacNhanVayVon, Me.btnXacNhanSinhVien, Me.btnDanhSachLopHanhChinh, Me.btnDanhSachDiemDanh, Me.btnBienBanXetDiemRenLuyen, Me.btnThuXoaTen, Me.btnThuTBDiemRL, Me.btnThuTBKyLuat, Me.btnTongHopTheoLop, Me.btnTongHopToanTruong, Me.btnTongHopPhanTram, Me.btnTonghop, Me.btnTongHopKhoa})
        Me.BarManager1.MaxItemId = 21
        '
        'BarDockControl1
        '
        Me.BarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.BarDockControl1.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl1.Size = New System.Drawing.Size(1230, 0)
        '
        'BarDockControl2
        '
        Me.BarDockControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BarDockControl2.Location = New System.Drawing.Point(0, 485)
        Me.BarDockControl2.Size = New System.Drawing.Size(1230, 0)
        '
        'BarDockControl3
        '
        Me.BarDockControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.BarDockControl3.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl3.Size = New System.Drawing.Size(0, 485)
        '
        'BarDockControl4
        '
        Me.BarDockControl4.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl4.Location = New System.Drawing.Point(1230, 0)
        Me.BarDockControl4.Size = New System.Drawing.Size(0, 485)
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
        'cmdPrint_DanhSach1
        '
        Me.cmdPrint_DanhSach1.Caption = "Danh sách trích ngang"
        Me.cmdPrint_DanhSach1.Id = 0
        Me.cmdPrint_DanhSach1.ImageIndex = 16
        Me.cmdPrint_DanhSach1.Name = "cmdPrint_DanhSach1"
        '
        'cmdPrint_DonMienGiamHP
        '
        Me.cmdPrint_DonMienGiamHP.Caption = "Đơn xin miễn giảm học phí"
        Me.cmdPrint_DonMienGiamHP.Id = 1
        Me.cmdPrint_DonMienGiamHP.ImageIndex = 16
        Me.cmdPrint_DonMienGiamHP.Name = "cmdPrint_DonMienGiamHP"
        '
        'cmdPrint_DonXacNhan
        '
        Me.cmdPrint_DonXacNhan.Caption = "Đơn xin xác nhận"
        Me.cmdPrint_DonXacNhan.Id = 2
        Me.cmdPrint_DonXacNhan.ImageIndex = 16
        Me.cmdPrint_DonXacNhan.Name = "cmdPrint_DonXacNhan"
        '
        'cmdPrint_PhieuXacNhan
        '
        Me.cmdPrint_PhieuXacNhan.Caption = "Phiếu xác nhận"
        Me.cmdPrint_PhieuXacNhan.Id = 3
        Me.cmdPrint_PhieuXacNhan.ImageIndex = 16
        Me.cmdPrint_PhieuXacNhan.Name = "cmdPrint_PhieuXacNhan"
        '
        'cmdPrint_GiayXacNhan
        '
        Me.cmdPrint_GiayXacNhan.Caption = "Giấy xác nhận"
        Me.cmdPrint_GiayXacNhan.Id = 4
        Me.cmdPrint_GiayXacNhan.ImageIndex = 16
        Me.cmdPrint_GiayXacNhan.Name = "cmdPrint_GiayXacNhan"
        '
        'cmdPrint_DanhSach2
        '
        Me.cmdPrint_DanhSach2.Caption = "Danh sách sinh viên 2"
        Me.cmdPrint_DanhSach2.Id = 5
        Me.cmdPrint_DanhSach2.ImageIndex = 16
        Me.cmdPrint_DanhSach2.Name = "cmdPrint_DanhSach2"
        '
        'cmdPrint_DanhSach3
        '
        Me.cmdPrint_DanhSach3.Caption = "Danh sách sinh viên 3"
        Me.cmdPrint_DanhSach3.Id = 6
        Me.cmdPrint_DanhSach3.ImageIndex = 16
        Me.cmdPrint_DanhSach3.Name = "cmdPrint_DanhSach3"
        '
        'cmdPrint_DanhSach4
        '
        Me.cmdPrint_DanhSach4.Caption = "Danh sách sinh viên 4"
        Me.cmdPrint_DanhSach4.Id = 7
        Me.cmdPrint_DanhSach4.ImageIndex = 11
        Me.cmdPrint_DanhSach4.Name = "cmdPrint_DanhSach4"
        '
        'btnXacNhanVayVon
        '
        Me.btnXacNhanVayVon.Caption = "Giấy xác nhận vay vốn"
        Me.btnXacNhanVayVon.Id = 8
        Me.btnXacNhanVayVon.ImageIndex = 16
        Me.btnXacNhanVayVon.Name = "btnXacNhanVayVon"
        '
        'btnXacNhanSinhVien
        '
        Me.btnXacNhanSinhVien.Caption = "Giấy xác nhận sinh viên"
        Me.btnXacNhanSinhVien.Id = 9
        Me.btnXacNhanSinhVien.ImageIndex = 16
        Me.btnXacNhanSinhVien.Name = "btnXacNhanSinhVien"
        '
        'btnDanhSachLopHanhChinh
        '
        Me.btnDanhSachLopHanhChinh.Caption = "Danh sách lớp hành chính"
        Me.btnDanhSachLopHanhChinh.Id = 10
        Me.btnDanhSachLopHanhChinh.ImageIndex = 16
        Me.btnDanhSachLopHanhChinh.Name = "btnDanhSachLopHanhChinh"
        '
        'btnDanhSachDiemDanh
        '
        Me.btnDanhSachDiemDanh.Caption = "Danh sách điểm danh"
        Me.btnDanhSachDiemDanh.Id = 11
        Me.btnDanhSachDiemDanh.ImageIndex = 16
        Me.btnDanhSachDiemDanh.Name = "btnDanhSachDiemDanh"
        '
        'btnBienBanXetDiemRenLuyen
        '
        Me.btnBienBanXetDiemRenLuyen.Caption = "Biên bản xét điểm rèn luyện"
        Me.btnBienBanXetDiemRenLuyen.Id = 12
        Me.btnBienBanXetDiemRenLuyen.ImageIndex = 16
        Me.btnBienBanXetDiemRenLuyen.Name = "btnBienBanXetDiemRenLuyen"
        '
        'btnThuXoaTen
        '
        Me.btnThuXoaTen.Caption = "Thư thông báo xóa tên"
        Me.btnThuXoaTen.Id = 13
        Me.btnThuXoaTen.ImageIndex = 5
        Me.btnThuXoaTen.Name = "btnThuXoaTen"
        '
        'btnThuTBDiemRL
        '
        Me.btnThuTBDiemRL.Caption = "Thư đề nghị theo dõi điểm rèn luyện"
        Me.btnThuTBDiemRL.Id = 14
        Me.btnThuTBDiemRL.ImageIndex = 5
        Me.btnThuTBDiemRL.Name = "btnThuTBDiemRL"
        '
        'btnThuTBKyLuat
        '
        Me.btnThuTBKyLuat.Caption = "Thư thông báo kỷ luật"
        Me.btnThuTBKyLuat.Id = 15
        Me.btnThuTBKyLuat.ImageIndex = 5
        Me.btnThuTBKyLuat.Name = "btnThuTBKyLuat"
        '
        'ckDiem_RL
        '
        Me.ckDiem_RL.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ckDiem_RL.AutoSize = True
        Me.ckDiem_RL.BackColor = System.Drawing.Color.Transparent
        Me.ckDiem_RL.Checked = True
        Me.ckDiem_RL.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckDiem_RL.Location = New System.Drawing.Point(463, 26)
        Me.ckDiem_RL.Name = "ckDiem_RL"
        Me.ckDiem_RL.Size = New System.Drawing.Size(136, 20)
        Me.ckDiem_RL.TabIndex = 229
        Me.ckDiem_RL.Text = "Lọc điểm RL >= 80"
        Me.ckDiem_RL.UseVisualStyleBackColor = False
        '
        'chkDiemTP
        '
        Me.chkDiemTP.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkDiemTP.AutoSize = True
        Me.chkDiemTP.BackColor = System.Drawing.Color.Transparent
        Me.chkDiemTP.Location = New System.Drawing.Point(463, 5)
        Me.chkDiemTP.Name = "chkDiemTP"
        Me.chkDiemTP.Size = New System.Drawing.Size(121, 20)
        Me.chkDiemTP.TabIndex = 229
        Me.chkDiemTP.Text = "Hiện thị điểm KT"
        Me.chkDiemTP.UseVisualStyleBackColor = False
        '
        'ckLoc_theo_DTBCHT
        '
        Me.ckLoc_theo_DTBCHT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ckLoc_theo_DTBCHT.AutoSize = True
        Me.ckLoc_theo_DTBCHT.BackColor = System.Drawing.Color.Transparent
        Me.ckLoc_theo_DTBCHT.Checked = True
        Me.ckLoc_theo_DTBCHT.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckLoc_theo_DTBCHT.Location = New System.Drawing.Point(764, 4)
        Me.ckLoc_theo_DTBCHT.Name = "ckLoc_theo_DTBCHT"
        Me.ckLoc_theo_DTBCHT.Size = New System.Drawing.Size(181, 20)
        Me.ckLoc_theo_DTBCHT.TabIndex = 229
        Me.ckLoc_theo_DTBCHT.Text = "Lọc theo điểm TBC Học tập"
        Me.ckLoc_theo_DTBCHT.UseVisualStyleBackColor = False
        '
        'ckDiemTP_6
        '
        Me.ckDiemTP_6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ckDiemTP_6.AutoSize = True
        Me.ckDiemTP_6.BackColor = System.Drawing.Color.Transparent
        Me.ckDiemTP_6.Checked = True
        Me.ckDiemTP_6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckDiemTP_6.Location = New System.Drawing.Point(620, 28)
        Me.ckDiemTP_6.Name = "ckDiemTP_6"
        Me.ckDiemTP_6.Size = New System.Drawing.Size(130, 20)
        Me.ckDiemTP_6.TabIndex = 228
        Me.ckDiemTP_6.Text = "Lọc điểm KT >= 6"
        Me.ckDiemTP_6.UseVisualStyleBackColor = True
        '
        'ckThi_5
        '
        Me.ckThi_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ckThi_5.AutoSize = True
        Me.ckThi_5.BackColor = System.Drawing.Color.Transparent
        Me.ckThi_5.Checked = True
        Me.ckThi_5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckThi_5.Location = New System.Drawing.Point(620, 4)
        Me.ckThi_5.Name = "ckThi_5"
        Me.ckThi_5.Size = New System.Drawing.Size(129, 20)
        Me.ckThi_5.TabIndex = 227
        Me.ckThi_5.Text = "Lọc điểm thi >= 6"
        Me.ckThi_5.UseVisualStyleBackColor = False
        '
        'txtTu_diem
        '
        Me.txtTu_diem.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTu_diem.BackColor = System.Drawing.Color.Khaki
        Me.txtTu_diem.Location = New System.Drawing.Point(788, 26)
        Me.txtTu_diem.Name = "txtTu_diem"
        Me.txtTu_diem.Size = New System.Drawing.Size(47, 23)
        Me.txtTu_diem.TabIndex = 225
        Me.txtTu_diem.Text = "7.5"
        Me.txtTu_diem.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDen_diem
        '
        Me.txtDen_diem.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDen_diem.BackColor = System.Drawing.Color.Khaki
        Me.txtDen_diem.Location = New System.Drawing.Point(890, 27)
        Me.txtDen_diem.Name = "txtDen_diem"
        Me.txtDen_diem.Size = New System.Drawing.Size(50, 23)
        Me.txtDen_diem.TabIndex = 226
        Me.txtDen_diem.Text = "10"
        Me.txtDen_diem.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(761, 26)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(65, 24)
        Me.Label6.TabIndex = 223
        Me.Label6.Text = "Từ: "
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(855, 26)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(60, 24)
        Me.Label5.TabIndex = 224
        Me.Label5.Text = "Đến: "
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnGanSoTien
        '
        Me.btnGanSoTien.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGanSoTien.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGanSoTien.Appearance.Options.UseFont = True
        Me.btnGanSoTien.Image = My.Resources.Resources.View
        Me.btnGanSoTien.ImageIndex = 0
        Me.btnGanSoTien.Location = New System.Drawing.Point(713, 443)
        Me.btnGanSoTien.Name = "btnGanSoTien"
        Me.btnGanSoTien.Size = New System.Drawing.Size(115, 30)
        Me.btnGanSoTien.TabIndex = 222
        Me.btnGanSoTien.Text = "Gán số tiền HB"
        '
        'btnRemove
        '
        Me.btnRemove.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRemove.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRemove.Appearance.Options.UseFont = True
        Me.btnRemove.Image = My.Resources.Resources.Delete
        Me.btnRemove.ImageIndex = 0
        Me.btnRemove.Location = New System.Drawing.Point(571, 443)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(131, 30)
        Me.btnRemove.TabIndex = 222
        Me.btnRemove.Text = "Xóa khỏi DS HB"
        '
        'btnCapNhatTT
        '
        Me.btnCapNhatTT.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCapNhatTT.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCapNhatTT.Appearance.Options.UseFont = True
        Me.btnCapNhatTT.Image = My.Resources.Resources.Add
        Me.btnCapNhatTT.ImageIndex = 0
        Me.btnCapNhatTT.Location = New System.Drawing.Point(440, 443)
        Me.btnCapNhatTT.Name = "btnCapNhatTT"
        Me.btnCapNhatTT.Size = New System.Drawing.Size(125, 30)
        Me.btnCapNhatTT.TabIndex = 222
        Me.btnCapNhatTT.Text = "Thêm vào DS HB"
        '
        'cmdAdd
        '
        Me.cmdAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdAdd.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAdd.Appearance.Options.UseFont = True
        Me.cmdAdd.Image = My.Resources.Resources.Search
        Me.cmdAdd.ImageIndex = 0
        Me.cmdAdd.Location = New System.Drawing.Point(308, 443)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.Size = New System.Drawing.Size(126, 30)
        Me.cmdAdd.TabIndex = 222
        Me.cmdAdd.Text = "Tổng hợp điểm"
        '
        'grcDanhSach
        '
        Me.grcDanhSach.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grcDanhSach.Location = New System.Drawing.Point(0, 54)
        Me.grcDanhSach.MainView = Me.grvDanhSach
        Me.grcDanhSach.Name = "grcDanhSach"
        Me.grcDanhSach.Size = New System.Drawing.Size(957, 383)
        Me.grcDanhSach.TabIndex = 221
        Me.grcDanhSach.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvDanhSach})
        '
        'grvDanhSach
        '
        Me.grvDanhSach.Appearance.HeaderPanel.Font = New System.Drawing.Font("Times New Roman", 11.25!)
        Me.grvDanhSach.Appearance.HeaderPanel.Options.UseFont = True
        Me.grvDanhSach.Appearance.Row.Font = New System.Drawing.Font("Times New Roman", 11.25!)
        Me.grvDanhSach.Appearance.Row.Options.UseFont = True
        Me.grvDanhSach.GridControl = Me.grcDanhSach
        Me.grvDanhSach.Name = "grvDanhSach"
        Me.grvDanhSach.OptionsSelection.MultiSelect = True
        Me.grvDanhSach.OptionsView.ShowAutoFilterRow = True
        Me.grvDanhSach.OptionsView.ShowGroupPanel = False
        Me.grvDanhSach.OptionsView.ShowViewCaption = True
        '
        'cmbNam_hoc
        '
        Me.cmbNam_hoc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbNam_hoc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNam_hoc.FormattingEnabled = True
        Me.cmbNam_hoc.Location = New System.Drawing.Point(296, 5)
        Me.cmbNam_hoc.Name = "cmbNam_hoc"
        Me.cmbNam_hoc.Size = New System.Drawing.Size(138, 24)
        Me.cmbNam_hoc.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(235, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 16)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Năm học: "
        '
        'cmbHoc_ky
        '
        Me.cmbHoc_ky.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbHoc_ky.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHoc_ky.FormattingEnabled = True
        Me.cmbHoc_ky.Location = New System.Drawing.Point(108, 4)
        Me.cmbHoc_ky.Name = "cmbHoc_ky"
        Me.cmbHoc_ky.Size = New System.Drawing.Size(121, 24)
        Me.cmbHoc_ky.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(48, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Học kỳ: "
        '
        'btnTongHopKhoa
        '
        Me.btnTongHopKhoa.Caption = "Tổng hợp phần trăm theo khoa"
        Me.btnTongHopKhoa.Id = 20
        Me.btnTongHopKhoa.ImageIndex = 18
        Me.btnTongHopKhoa.Name = "btnTongHopKhoa"
        '
        'frmESS_QuanLyHocBong
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1230, 485)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TreeViewLop1)
        Me.Controls.Add(Me.BarDockControl3)
        Me.Controls.Add(Me.BarDockControl4)
        Me.Controls.Add(Me.BarDockControl2)
        Me.Controls.Add(Me.BarDockControl1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmESS_QuanLyHocBong"
        Me.BarManager1.SetPopupContextMenu(Me, Me.PopupMenu1)
        Me.Text = "frmESS_QuanLyHocBong"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImgMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcDanhSach, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grvDanhSach, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TreeViewLop1 As DrariRex.TreeViewLop
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents cmbNam_hoc As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbHoc_ky As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents grcDanhSach As DevExpress.XtraGrid.GridControl
    Friend WithEvents grvDanhSach As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents cmdAdd As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtTu_diem As System.Windows.Forms.TextBox
    Friend WithEvents txtDen_diem As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ckDiemTP_6 As System.Windows.Forms.CheckBox
    Friend WithEvents ckThi_5 As System.Windows.Forms.CheckBox
    Friend WithEvents ckLoc_theo_DTBCHT As System.Windows.Forms.CheckBox
    Friend WithEvents btnCapNhatTT As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnGanSoTien As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRemove As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdPrintList As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents PopupMenu1 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents cmdPrint_DanhSach1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdPrint_DonMienGiamHP As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdPrint_DonXacNhan As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdPrint_PhieuXacNhan As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdPrint_GiayXacNhan As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnXacNhanVayVon As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnXacNhanSinhVien As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDanhSachLopHanhChinh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDanhSachDiemDanh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnBienBanXetDiemRenLuyen As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnThuXoaTen As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnThuTBDiemRL As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnThuTBKyLuat As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents BarDockControl1 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl2 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl3 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl4 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents ImgMain As DevExpress.Utils.ImageCollection
    Friend WithEvents cmdPrint_DanhSach2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdPrint_DanhSach3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdPrint_DanhSach4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTongHopTheoLop As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTongHopToanTruong As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents chkDiemTP As System.Windows.Forms.CheckBox
    Friend WithEvents btnTongHopPhanTram As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ckDiem_RL As System.Windows.Forms.CheckBox
    Friend WithEvents btnTonghop As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTongHopKhoa As DevExpress.XtraBars.BarButtonItem
End Class
