Public Class frmESS_Main
    Dim Loader As Boolean = False
    Dim lookAndFeelOfDevButton As String = "Office 2010 Blue"
    Dim lookAndFeelOfGridControl As String = "Office 2010 Blue"
    ''' <summary>
    ''' Reset and counted per form in designFormSelected to number its grids.
    ''' </summary>
    Dim countGridControl As Integer = 0
    Dim countGridView As Integer = 0

    Public Sub New()
        InitializeComponent()
        ' Must follow InitializeComponent, which creates riicStyle.
        InitEditors()
        ' Runs after InitializeComponent, so it comes after the designer's skin settings.
        DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle("DevExpress Style")
    End Sub

#Region "Trạng thái của Form"

    ''' <summary>
    ''' Writes the logout entry on every close. Errors are ignored so closing can never be blocked
    ''' by logging.
    ''' </summary>
    Private Sub frmESS_Main_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            'Lưu nhật ký hệ thống : Đăng xuất
            SaveLog(mdlEnumNConst.LoaiSuKien.Them, "Người dùng: " & gobjUser.UserName & " - đăng xuất khỏi hệ thống")
        Catch ex As Exception

        End Try
    End Sub

    Public Sub InitEditors()
        ' Image index -1 shows the entry without an image.
        riicStyle.Items.Add(New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Office 2007", DevExpress.XtraBars.Ribbon.RibbonControlStyle.Office2007, -1))
        riicStyle.Items.Add(New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Office 2010", DevExpress.XtraBars.Ribbon.RibbonControlStyle.Office2010, -1))
    End Sub
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' End stops the process at once. No login is shown, and no FormClosed logging runs.
        If UCheckVersion() = "1" Then
            End
        End If

        '''''''''''''''''''''''''''' Login Form '''''''''''''''''''''''''''''''''''''
        Dim frm As New frmESS_Login
        frm.ShowDialog()
        ' The login form reports success by setting its Tag to 1. Any other value closes the main
        ' window.
        If frm.Tag = 1 Then
            ' Lets the ribbon finish initializing while the form is still loading, so the items
            ' below can be created and linked.
            RibMain.ForceInitialize()

            'THêm Khoi cho menu giao dien
            Dim item As DevExpress.XtraBars.BarCheckItem
            For Each skin As DevExpress.Skins.SkinContainer In DevExpress.Skins.SkinManager.Default.Skins
                ' The caption equals the skin name, which mnuPainStyle_Popup compares against the
                ' active skin.
                item = RibMain.Items.CreateCheckItem(skin.SkinName, False)
                item.Tag = skin.SkinName
                ' Skin items have their own handler. RibMain.ItemClick still fires for them, but
                ' it exits because a skin name in Tag is not numeric.
                AddHandler item.ItemClick, AddressOf OnPaintStyleClick
                Me.mnuPainStyle.ItemLinks.Add(item)
            Next
            '-----------------------------------------------------------

            'Khởi tọa tab chức năng cho từng quyền
            Load_chuc_nang()
            ' True only after a successful login and after the menus are built.
            Loader = True
        Else
            ' FormClosed still runs after a failed login. Its Try swallows any error from writing
            ' the log. Closed once shown: Mono's Show touches the form again after Load.
            Me.BeginInvoke(New MethodInvoker(AddressOf Close))
        End If

    End Sub

    Private Sub OnPaintStyleClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        ' Applied through defaultLookAndFeel1, the same object the popup reads the active skin
        ' name from.
        defaultLookAndFeel1.LookAndFeel.SetSkinStyle(e.Item.Tag.ToString())
    End Sub

    Private Sub ribMain_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles RibMain.ItemClick
        Dim obj As Object = e.Item.Tag
        If obj Is Nothing Then Exit Sub
        ' Only the permission buttons from Load_chuc_nang carry a numeric Tag. Skin items carry
        ' names, and the designer submenus have no Tag.
        If Not (IsNumeric(e.Item.Tag)) Then Exit Sub
        Show_form(e.Item.Tag, e.Item.Caption)
    End Sub

    Private Sub mnuPainStyle_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuPainStyle.Popup
        For Each bar As DevExpress.XtraBars.BarItemLink In mnuPainStyle.ItemLinks
            ' The cast holds because only check items are added to this menu. Exactly the active
            ' skin's item ends up checked.
            CType(bar.Item, DevExpress.XtraBars.BarCheckItem).Checked = (bar.Item.Caption = defaultLookAndFeel1.LookAndFeel.ActiveSkinName)
        Next
    End Sub

    Private Sub Show_form(ByVal FunctionID As String, ByVal Caption As String)
        Try
            ' Set before any form is built, even when no case matches, so a form's constructor can
            ' read the current function ID.
            gFunctionID = FunctionID

            Dim frmESS_ As Form = Nothing
            ' FunctionID arrives as a string and is compared with whole-number cases. Select Case
            ' runs only the first case that matches. An ID with no case leaves frmESS_ Nothing, so
            ' nothing opens.
            Select Case FunctionID
                      '+++++++++++++ Quản lý hệ đào tạo  ++++++++++++++
                Case 11201
                    frmESS_ = New ESS.Catalogue.frmESS_DMHeDaoTao

                    '+++++++++++++ Quản lý khoa-chuyên ngành  ++++++++++++++
                Case 112025
                    frmESS_ = New ESS.Catalogue.frmESS_DMKhoa_ChuyenNganh

                    '+++++++++++++ Quản lý chuyên ngành  ++++++++++++++
                Case 11203
                    ' Takes the shared default instance from My.Forms, unlike the other cases,
                    ' which build a new form.
                    frmESS_ = My.Forms.frm_DMChuyenNganh_new

                    '+++++++++++++ Quản lý các cấp khen thưởng kỷ luật  ++++++++++++++
                Case 11204
                    frmESS_ = New ESS.Catalogue.frmESS_DMCapKhenThuongKyLuat

                    '+++++++++++++ Quản lý loại rèn luyện  ++++++++++++++
                Case 11205
                    frmESS_ = New ESS.Catalogue.frmESS_DMLoaiRenLuyen

                    '+++++++++++++ Quản lý các cấp rèn luyện  ++++++++++++++
                Case 11206
                    frmESS_ = New ESS.Catalogue.frmESS_DMCapRenLuyen

                    '+++++++++++++ Quản lý chức danh sinh viên  ++++++++++++++
                Case 11207
                    frmESS_ = New ESS.Catalogue.frmESS_DMChucDanhSV

                    '+++++++++++++ Quản lý dân tộc  ++++++++++++++
                Case 11208
                    frmESS_ = New ESS.Catalogue.frmESS_DMDanToc

                    '+++++++++++++ Quản lý tỉnh, thành phố  ++++++++++++++
                Case 11209
                    frmESS_ = New ESS.Catalogue.frmESS_DMTinh

                    '+++++++++++++ Quản lý Quận/Huyện  ++++++++++++++
                Case 112010
                    frmESS_ = New ESS.Catalogue.frmESS_DMHuyen

                    '+++++++++++++ Quản lý đối tượng ++++++++++++++
                Case 112011
                    frmESS_ = New ESS.Catalogue.frmESS_DMDoiTuong

                    '+++++++++++++ Quản lý đối tượng hưởng học bổng ++++++++++++++
                Case 112012
                    frmESS_ = New ESS.Catalogue.frmESS_DMDoiTuongHocBong

                    '+++++++++++++ Quản lý hạnh vi ++++++++++++++
                Case 112013
                    frmESS_ = New ESS.Catalogue.frmESS_DMHanhVi

                    '+++++++++++++ Quản lý khu vực ++++++++++++++
                Case 112014
                    frmESS_ = New ESS.Catalogue.frmESS_DMKhuVuc

                    '+++++++++++++ Quản lý giấy tờ nộp  ++++++++++++++
                Case 112015
                    frmESS_ = New frmESS_DM_GiayToNop

                    '+++++++++++++ Quản lý loai khen thưởng kỷ luật ++++++++++++++
                Case 112016
                    frmESS_ = New ESS.Catalogue.frmESS_DMLoaiKhenThuong

                    '+++++++++++++ Quản lý các hình thức xử lý ++++++++++++++
                Case 112017
                    frmESS_ = New ESS.Catalogue.frmESS_DMXuLy

                    '+++++++++++++ Quản lý các Nhóm đối tượng ++++++++++++++
                Case 112018
                    frmESS_ = New ESS.Catalogue.frmESS_DMNhomDoiTuong

                    '+++++++++++++ Quản lý các Tiêu đề báo cáo ++++++++++++++
                Case 112019
                    frmESS_ = New frmESS_TieuDeBaoCao(gobjUser)

                Case 112020
                    frmESS_ = New ESS.Catalogue.frmESS_DMKhoa

                    '+++++++++++++ Đổi password ++++++++++++++
                Case 112021
                    frmESS_ = New frmESS_ChangePassword

                    '+++++++++++++ Quản lý giấy tờ gửi giấy báo nhập học ++++++++++++++
                Case 1006
                    frmESS_ = New frmESS_DM_GiayToGiayBao

                    '+++++++++++++ Quản lý chỉ tiêu tuyển sinh ++++++++++++++
                Case 1007
                    frmESS_ = New frm_QL_ChiTieu_TS

                    '+++++++++++++ Quản lý khoản nộp, dịch vụ ++++++++++++++
                Case 1005
                    frmESS_ = New frmESS_DM_KhoanNopGiayBao

                    '+++++++++++++ Thống kê sinh viên bị kỷ luật ++++++++++++++
                Case 117314
                    frmESS_ = New frmESS_ThongKeKyLuat

                    '+++++++++++++ Thống kê sinh viên khen thưởng ++++++++++++++
                Case 117315
                    frmESS_ = New frmESS_ThongKeKhenThuong

                    '+++++++++++++ Thống kê hồ sơ sinh viên ++++++++++++++
                Case 117316
                    frmESS_ = New frmESS_ThongKeHoSoSinhVien

                    '+++++++++++++ Thống kê hạnh kiểm rèn luyện ++++++++++++++
                Case 117317
                    frmESS_ = New frmESS_ThongKeHTRenLuyen

                    '+++++++++++++ Thống kê ban đại diện ++++++++++++++
                Case 117318
                    frmESS_ = New frmESS_ThongKeBDSinhVien

                    '+++++++++++++ Thống kê sinh số ++++++++++++++
                Case 117319
                    frmESS_ = New frmESS_ThongKeSiSo_New

                    '+++++++++++++ Danh sách sinh viên ngoài ngân sách  ++++++++++++++
                Case 112318
                    frmESS_ = New frmESS_DanhSachSinhVienNgoaiNganSach

                    '+++++++++++++ Chuyển Dữ Liệu Từ ESS Cũ ++++++++++++++
                Case 11221
                    frmESS_ = New frmESS_ChuyenDuLieuList

                    '+++++++++++++ Gọi nhập học   ++++++++++++++
                Case 1004
                    frmESS_ = New frmGoiNhapHoc_New

                    '+++++++++++++ Đưa các phiếu thu lên kế toán  ++++++++++++++
                Case 11225

                    '+++++++++++++ In giấy báo trúng tuyển  ++++++++++++++
                Case 1003
                    frmESS_ = New frmESS_InGiayBaoTrungTuyen

                    '+++++++++++++ Tổng hợp các khoản nộp bước nhập học *Đã nộp, Nộ theo DS SV xét tuyển  ++++++++++++++
                Case 112027
                    frmESS_ = New frmESS_TongHopCacKhoanNop_NhapHoc

                    '+++++++++++++ Quản lý lớp  ++++++++++++++
                Case 11223
                    frmESS_ = New frmESS_LopList

                    '+++++++++++++ Phan lop cho sinh vien  ++++++++++++++
                Case 11224
                    frmESS_ = New frmESS_PhanLopChoSinhVien

                    '+++++++++++++ Lập mã sinh viên  ++++++++++++++
                Case 11226
                    frmESS_ = New frmESS_LapMaSinhVien

                    '+++++++++++++ Import ảnh   ++++++++++++++
                Case 11227
                    frmESS_ = New frmESS_CapNhatAnh

                    '+++++++++++++ Đăng ký tuyển sinh mới  ++++++++++++++
                Case 11228
                    frmESS_ = New frmDangKyTuyenSinh

                    '+++++++++++++ Quản lý gói đăng ký tuyển sinh  ++++++++++++++
                Case 1001
                    frmESS_ = New frmDangKyTuyenSinh_List

                    '+++++++++++++ Xét duyệt sinh viên đăng ký  ++++++++++++++
                Case 1002
                    frmESS_ = New frmDangKyTuyenSinh_XetDuyet


                    '+++++++++++++ Danh sách lớp  ++++++++++++++
                Case 11231
                    frmESS_ = New frmESS_DanhSachLop

                    '+++++++++++++ Hồ sơ sinh viên  ++++++++++++++
                Case 11232
                    frmESS_ = New frmESS_HoSoSinhVien

                    '+++++++++++++ Nhập giấy tờ nhận  ++++++++++++++
                Case 11233
                    frmESS_ = New frmESS_NhapGiayToNhan

                    '+++++++++++++ Giấy tờ trả  ++++++++++++++
                Case 11234
                    frmESS_ = New frmESS_GiayToTra

                    '+++++++++++++ Quản lý đối tượng chính sách  ++++++++++++++
                Case 11236
                    frmESS_ = New frmESS_DoiTuongChinhSach

                    '+++++++++++++ Quản lý đối tượng trợ cấp  ++++++++++++++
                Case 11237
                    frmESS_ = New frmESS_DoiTuongTroCap

                    '+++++++++++++ Khen thưởng  ++++++++++++++
                Case 11238
                    frmESS_ = New frmESS_KhenThuongList

                    '+++++++++++++ Kỷ luật  ++++++++++++++
                Case 11239
                    frmESS_ = New frmESS_KyLuatList

                    '+++++++++++++ QĐ thôi học *Khác với QĐ nguyên nhân bên tiếp nhận hồ sơ* ++++++++++++++
                Case 112391
                    frmESS_ = New frmESS_QuyetDinhThoiHocList

                    '+++++++++++++ Quyết định thôi học tổng hợp ++++++++++++++
                Case 112392
                    frmESS_ = New frmTongHopQuyetDinhThoiHoc

                    '+++++++++++++ Quản lý lớp tín chỉ ++++++++++++++
                Case 11240
                    frmESS_ = New frmESS_DanhSachSinhVienLopTinChi

                    '+++++++++++++ Nhập sinh viên nội trú, ngoại trú ++++++++++++++
                Case 112310
                    frmESS_ = New frmESS_NhapSinhVienNoiNgoaiTruList

                    '+++++++++++++ Điểm rèn luyện sinh viên ++++++++++++++
                Case 112311
                    frmESS_ = New frmESS_DiemRenLuyen

                    '+++++++++++++ Hoạt động đoàn thể xã hội ++++++++++++++
                Case 112312
                    frmESS_ = New frmESS_HoatDongDoanTheXaHoiList

                    '+++++++++++++ Nhập đăng ký môn học nhanh ++++++++++++++
                Case 112314
                    '+++++++++++++ Nhập đăng ký môn học nhanh ++++++++++++++
                Case 112315
                    '+++++++++++++ Nhập điểm rèn luyện lớp tín chỉ ++++++++++++++
                Case 112316
                    frmESS_ = New frmESS_DiemRenLuyenLopTinChi
                Case 112317
                    '+++++++++++++ Danh sách vay vốn ngân hàng ++++++++++++++
                    frmESS_ = New frmESS_DanhSachVayVonNganHang

                    '+++++++++++++ Tìm kiếm đơn giản  ++++++++++++++
                Case 11241
                    frmESS_ = New frmESS_TimKiemDonGian

                    '+++++++++++++ Tra cứu tìm kiếm nâng cao  ++++++++++++++
                Case 11242
                    frmESS_ = New cmbFieldGroup

                    '+++++++++++++ Điểm rèn luyện kỳ  ++++++++++++++
                Case 11251
                    frmESS_ = New frmESS_DiemRenLuyenKy

                    '+++++++++++++ Điểm rèn luyện năm  ++++++++++++++
                Case 11252
                    frmESS_ = New frmESS_DiemRenLuyenNam

                    '+++++++++++++ Điểm rèn luyện toàn khóa ++++++++++++++
                Case 11253
                    frmESS_ = New frmESS_DiemRenLuyenToanKhoa

                    '+++++++++++++ Danh hiệu thi đua cá nhân ++++++++++++++
                Case 11254
                    frmESS_ = New frmESS_DanhHieuThiDuaCaNhan

                    '+++++++++++++ Danh hiệu thi đua tập thể ++++++++++++++
                Case 11255
                    frmESS_ = New frmESS_DanhHieuThiDuaTapThe

                    '+++++++++++++ Tham số hệ thống ++++++++++++++
                Case 11256
                    frmESS_ = New frmESS_ThamSoHeThong

                    '+++++++++++++ Danh hiệu thi đua cá nhân ++++++++++++++
                Case 11257
                    frmESS_ = New frmESS_DanhHieuThiDuaCaNhanNamHoc

                    '+++++++++++++ Quản lý đối tượng hưởng học bổng  +++++++++++++++
                Case 522
                    frmESS_ = New frmESS_DoiTuongHocBong

                    '+++++++++++++ Phân loại hưởng học bổng +++++++++++++++
                Case 523
                    frmESS_ = New frmESS_PhanLoaiHocBongTheoDoiTuong

                    '+++++++++++++ Quỹ học bổng +++++++++++++++
                Case 531
                    frmESS_ = New frmESS_QuyHocBongList

                    '+++++++++++++ Lập danh sách trợ cấp học bổng +++++++++++++++
                Case 533
                    frmESS_ = New frmESS_LapDanhSachTroCapHocBong

                    '+++++++++++++ Xét học bổng +++++++++++++++
                Case 534
                    frmESS_ = New frmEDU_XetHocBong

                    '+++++++++++++ Quản lý học bổng +++++++++++++++
                Case 535
                    frmESS_ = New frmESS_QuanLyHocBong

                    '+++++++++++++ Quản lý toàn nhà ký túc xá +++++++++++++++
                Case 112022
                    frmESS_ = New ESS.Catalogue.frmESS_DMToaNha_KTX

                    '+++++++++++++ Quản lý tầng ký túc xá +++++++++++++++
                Case 112024
                    frmESS_ = New ESS.Catalogue.frmESS_DMTang

                    '+++++++++++++ Quản lý phòng ký túc xá +++++++++++++++
                Case 112023
                    frmESS_ = New ESS.Catalogue.frmESS_DMPhongKTX

                    '+++++++++++++ Quản lý cán bộ lớp +++++++++++++++
                Case 117320
                    frmESS_ = New frmESS_CanBoLopList

                    '+++++++++++++ Quản lý phường xã trung tâm +++++++++++++++
                Case 112026
                    frmESS_ = New ESS.Catalogue.frmESS_DM_Xa_phuong_tt

                    '+++++++++++++ Quỹ học bổng +++++++++++++++
                Case 110601
                    frmESS_ = New frmESS_QuyHocBongList

                    '+++++++++++++ Xét học bổng +++++++++++++++
                Case 110602
                    frmESS_ = New frmEDU_XetHocBong

            End Select

            'Khởi tạo design cho form
            If Not frmESS_ Is Nothing Then
                ' When a window with the same Name is already open, this new instance is never
                ' shown: the existing window is brought forward and keeps its grid handlers.
                If CheckFormExist(frmESS_) Then Exit Sub
                designFormSelected(frmESS_, FunctionID, Caption)
                FormSelected(frmESS_)
            End If
        Catch ex As Exception
            ' Any error while building or showing the form is shown as a message and not rethrown.
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

#Region "Event cho GRID"
    ''' <summary>
    ''' These hold up to three grids of the form most recently passed to designFormSelected.
    ''' Reassigning a WithEvents field moves its handlers to the new grid.
    ''' </summary>
    Public WithEvents _gridControl1 As DevExpress.XtraGrid.GridControl
    Public WithEvents _gridControl2 As DevExpress.XtraGrid.GridControl
    Public WithEvents _gridControl3 As DevExpress.XtraGrid.GridControl

    Public WithEvents _gridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Public WithEvents _gridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Public WithEvents _gridView3 As DevExpress.XtraGrid.Views.Grid.GridView

    ''' <summary>
    ''' Fits the columns of the grid's first view. If their best-fit widths together fit the
    ''' control, columns stretch to fill it; otherwise they keep their natural widths and the grid
    ''' scrolls sideways. With a control 800 px wide, columns totalling 650 stretch, and columns
    ''' totalling 1000 scroll. Errors are ignored.
    ''' </summary>
    Public Sub gridControlOnDataSourceChanged(ByVal grcDanhSach As DevExpress.XtraGrid.GridControl)
        Try
            Dim _WitdhControl As Integer = grcDanhSach.Width
            Dim _WitdhColumns As Integer = 0
            Dim GridView As New DevExpress.XtraGrid.Views.Grid.GridView
            GridView = grcDanhSach.ViewCollection(0)
            'Chỉnh sửa tự động dãn ngang cột
            GridView.OptionsView.ColumnAutoWidth = False
            GridView.BestFitColumns()
            'Tính độ rộng tất cả Column
            For Each column As DevExpress.XtraGrid.Columns.GridColumn In GridView.Columns
                If column.Visible Then
                    ' Hidden columns take no space and are left out of the total.
                    _WitdhColumns += column.VisibleWidth
                End If
            Next
            If _WitdhColumns > _WitdhControl Then
                'Dãn trả lại bình thường
                GridView.OptionsView.ColumnAutoWidth = False
                GridView.BestFitColumns()
            Else
                GridView.OptionsView.ColumnAutoWidth = True
                GridView.BestFitColumns()
            End If
        Catch ex As Exception

        End Try
    End Sub
    Public Sub _grc1DoubleClick() Handles _gridControl1.DoubleClick
        CoppyToClipBoard(_gridControl1, 0)
    End Sub
    Public Sub _grc2DoubleClick() Handles _gridControl2.DoubleClick
        CoppyToClipBoard(_gridControl2, 0)
    End Sub
    Public Sub _grc3DoubleClick() Handles _gridControl3.DoubleClick
        CoppyToClipBoard(_gridControl3, 0)
    End Sub
    Public Sub _grc1DataSourceChanged() Handles _gridControl1.DataSourceChanged
        'Gọi hàm custom data source
        gridControlOnDataSourceChanged(_gridControl1)
    End Sub
    Public Sub _grc2DataSourceChanged() Handles _gridControl2.DataSourceChanged
        'Gọi hàm custom data source
        gridControlOnDataSourceChanged(_gridControl2)
    End Sub
    Public Sub _grc3DataSourceChanged() Handles _gridControl3.DataSourceChanged
        'Gọi hàm custom data source
        gridControlOnDataSourceChanged(_gridControl3)
    End Sub

    Public Sub _grv1Indecator(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowIndicatorCustomDrawEventArgs) Handles _gridView1.CustomDrawRowIndicator
        Try
            If e.Info.IsRowIndicator Then
                ' RowHandle counts data rows from 0, so adding 1 shows numbers starting at 1.
                e.Info.DisplayText = (e.RowHandle + 1).ToString()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Public Sub _grv2Indecator(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowIndicatorCustomDrawEventArgs) Handles _gridView2.CustomDrawRowIndicator
        Try
            If e.Info.IsRowIndicator Then
                e.Info.DisplayText = (e.RowHandle + 1).ToString()
            End If
        Catch ex As Exception
        End Try

    End Sub
    Public Sub _grv3Indecator(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowIndicatorCustomDrawEventArgs) Handles _gridView3.CustomDrawRowIndicator
        Try
            If e.Info.IsRowIndicator Then
                e.Info.DisplayText = (e.RowHandle + 1).ToString()
            End If
        Catch ex As Exception
        End Try

    End Sub
#End Region

    ''' <summary>
    ''' Stores the function ID in the form's Tag, upper-cases the caption, skins the buttons and
    ''' wires the grids. Only direct children of the form are scanned, so controls inside panels or
    ''' tabs are not reached.
    ''' </summary>
    Public Sub designFormSelected(ByVal frmESS_ As System.Windows.Forms.Form, ByVal FunctionID As Integer, ByVal Caption As String)

        Dim btnCtrl As DevExpress.XtraEditors.SimpleButton
        Dim btnDropDown As DevExpress.XtraEditors.SimpleButton
        Dim grcCtrl As DevExpress.XtraGrid.GridControl
        Dim grvCtrl As DevExpress.XtraGrid.Views.Grid.GridView

        frmESS_.Tag = FunctionID
        frmESS_.BackColor = Color.White
        frmESS_.Text = Caption.ToUpper
        ' Reset per form so grid numbering starts at that form's first grid.
        countGridControl = 0
        countGridView = 0

        For Each ctrl As Control In frmESS_.Controls
            'Kiểm tra các Button
            If ctrl.GetType().Name = "SimpleButton" Then
                btnCtrl = New DevExpress.XtraEditors.SimpleButton
                btnCtrl = ctrl
                btnCtrl.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
            End If
            If ctrl.GetType().Name = "DropDownButton" Then
                btnDropDown = New DevExpress.XtraEditors.SimpleButton
                btnDropDown = ctrl
                btnDropDown.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
            End If

            'Kiểm tra các Grid
            If ctrl.GetType().Name = "GridControl" Then
                countGridControl += 1
                grcCtrl = New DevExpress.XtraGrid.GridControl
                grcCtrl = ctrl
                ' A fourth or later grid is counted but gets no double-click, data-source or
                ' row-number handler.
                If countGridControl = 1 Then _gridControl1 = grcCtrl
                If countGridControl = 2 Then _gridControl2 = grcCtrl
                If countGridControl = 3 Then _gridControl3 = grcCtrl

                ' Only the first view is used, and it is assumed to be a GridView.
                grvCtrl = grcCtrl.ViewCollection(0)
                countGridView += 1
                ' Widened so the row numbers drawn by the indicator handlers fit.
                grvCtrl.IndicatorWidth = 40
                If countGridView = 1 Then _gridView1 = grvCtrl
                If countGridView = 2 Then _gridView2 = grvCtrl
                If countGridView = 3 Then _gridView3 = grvCtrl
            End If
        Next

    End Sub

    ''' <summary>
    ''' Builds one button for each permission of the logged-in user, grouped by ID_nhom_quyen: 8
    ''' intake, 1 admissions, 3 student files, 6 scholarships, 4 search, 5 summary reports, 19
    ''' statistics, 2 catalogues. Permissions in any other group get no button. Buttons keep the
    ''' order of gobjUser.Quyen.
    ''' </summary>
    Private Sub Load_chuc_nang()
        Dim i As Integer = 0
        Dim rol_Color As Integer = 0
        For i = 0 To gobjUser.Quyen.Count - 1
            If CType(gobjUser.Quyen.Quyen(i), ESS.Entity.Entity.Quyen).ID_nhom_quyen = 8 Then
                Dim barItem4 As New DevExpress.XtraBars.BarButtonItem
                ' ID_quyen in Tag is the value ribMain_ItemClick passes to Show_form, so it has to
                ' match a Case there.
                barItem4.Tag = CType(gobjUser.Quyen.Quyen(i), ESS.Entity.Entity.Quyen).ID_quyen
                barItem4.Name = CType(gobjUser.Quyen.Quyen(i), ESS.Entity.Entity.Quyen).ID_quyen
                barItem4.Caption = CType(gobjUser.Quyen.Quyen(i), ESS.Entity.Entity.Quyen).Ten_quyen
                barItem4.Hint = CType(gobjUser.Quyen.Quyen(i), ESS.Entity.Entity.Quyen).Ten_quyen
                ' The counter restarts at 0 in every group, so the third button of any group takes
                ' image 2.
                barItem4.ImageIndex = rol_Color
                barItem4.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
                barItem4.Width = 500
                'Thêm popup menu
                mnuSinhVienNhapTruong.AddItem(barItem4)
                'Thêm tab Jungle
                ribSinhVienNhapTruong.Groups(0).ItemLinks.Add(barItem4)

                rol_Color = rol_Color + 1
            End If
        Next

        i = 0
        rol_Color = 0
        For i = 0 To gobjUser.Quyen.Count - 1
            If CType(gobjUser.Quyen.Quyen(i), ESS.Entity.Entity.Quyen).ID_nhom_quyen = 1 Then
                Dim barItem4 As New DevExpress.XtraBars.BarButtonItem
                barItem4.Tag = CType(gobjUser.Quyen.Quyen(i), ESS.Entity.Entity.Quyen).ID_quyen
                barItem4.Name = CType(gobjUser.Quyen.Quyen(i), ESS.Entity.Entity.Quyen).ID_quyen
                barItem4.Caption = CType(gobjUser.Quyen.Quyen(i), ESS.Entity.Entity.Quyen).Ten_quyen
                barItem4.Hint = CType(gobjUser.Quyen.Quyen(i), ESS.Entity.Entity.Quyen).Ten_quyen
                barItem4.ImageIndex = rol_Color
                barItem4.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
                'Thêm popup menu
                mnuTuyenSinh.AddItem(barItem4)
                'Thêm tab Jungle
                ribTuyenSinh.Groups(0).ItemLinks.Add(barItem4)
                rol_Color = rol_Color + 1
            End If
        Next

        i = 0
        rol_Color = 0
        For i = 0 To gobjUser.Quyen.Count - 1
            If CType(gobjUser.Quyen.Quyen(i), ESS.Entity.Entity.Quyen).ID_nhom_quyen = 3 Then
                Dim barItem4 As New DevExpress.XtraBars.BarButtonItem
                barItem4.Tag = CType(gobjUser.Quyen.Quyen(i), ESS.Entity.Entity.Quyen).ID_quyen
                barItem4.Name = CType(gobjUser.Quyen.Quyen(i), ESS.Entity.Entity.Quyen).ID_quyen
                barItem4.Caption = CType(gobjUser.Quyen.Quyen(i), ESS.Entity.Entity.Quyen).Ten_quyen
                barItem4.Hint = CType(gobjUser.Quyen.Quyen(i), ESS.Entity.Entity.Quyen).Ten_quyen
                barItem4.ImageIndex = rol_Color
                barItem4.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
                'Thêm popup menu
                mnuHoSoSinhVien.AddItem(barItem4)


                'Thêm tab Jungle
                RibHoSoSinhVien.Groups(0).ItemLinks.Add(barItem4)
                rol_Color = rol_Color + 1
            End If
        Next


        i = 0
        rol_Color = 0
        For i = 0 To gobjUser.Quyen.Count - 1
            If CType(gobjUser.Quyen.Quyen(i), ESS.Entity.Entity.Quyen).ID_nhom_quyen = 6 Then
                Dim barItem4 As New DevExpress.XtraBars.BarButtonItem
                barItem4.Tag = CType(gobjUser.Quyen.Quyen(i), ESS.Entity.Entity.Quyen).ID_quyen
                barItem4.Name = CType(gobjUser.Quyen.Quyen(i), ESS.Entity.Entity.Quyen).ID_quyen
                barItem4.Caption = CType(gobjUser.Quyen.Quyen(i), ESS.Entity.Entity.Quyen).Ten_quyen
                barItem4.Hint = CType(gobjUser.Quyen.Quyen(i), ESS.Entity.Entity.Quyen).Ten_quyen
                barItem4.ImageIndex = rol_Color
                barItem4.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
                'Thêm popup menu
                mnuXetHB.AddItem(barItem4)
                'Thêm tab Jungle
                RibXetHB.Groups(0).ItemLinks.Add(barItem4)
                rol_Color = rol_Color + 1
            End If
        Next

        i = 0
        rol_Color = 0
        For i = 0 To gobjUser.Quyen.Count - 1
            If CType(gobjUser.Quyen.Quyen(i), ESS.Entity.Entity.Quyen).ID_nhom_quyen = 4 Then
                Dim barItem4 As New DevExpress.XtraBars.BarButtonItem
                barItem4.Tag = CType(gobjUser.Quyen.Quyen(i), ESS.Entity.Entity.Quyen).ID_quyen
                barItem4.Name = CType(gobjUser.Quyen.Quyen(i), ESS.Entity.Entity.Quyen).ID_quyen
                barItem4.Caption = CType(gobjUser.Quyen.Quyen(i), ESS.Entity.Entity.Quyen).Ten_quyen
                barItem4.Hint = CType(gobjUser.Quyen.Quyen(i), ESS.Entity.Entity.Quyen).Ten_quyen
                barItem4.ImageIndex = rol_Color
                barItem4.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
                'Thêm popup menu
                mnuTimKiem.AddItem(barItem4)
                'Thêm tab Jungle
                RibTimKiem.Groups(0).ItemLinks.Add(barItem4)
                rol_Color = rol_Color + 1
            End If
        Next

        i = 0
        rol_Color = 0
        For i = 0 To gobjUser.Quyen.Count - 1
            If CType(gobjUser.Quyen.Quyen(i), ESS.Entity.Entity.Quyen).ID_nhom_quyen = 5 Then
                Dim barItem4 As New DevExpress.XtraBars.BarButtonItem
                barItem4.Tag = CType(gobjUser.Quyen.Quyen(i), ESS.Entity.Entity.Quyen).ID_quyen
                barItem4.Name = CType(gobjUser.Quyen.Quyen(i), ESS.Entity.Entity.Quyen).ID_quyen
                barItem4.Caption = CType(gobjUser.Quyen.Quyen(i), ESS.Entity.Entity.Quyen).Ten_quyen
                barItem4.Hint = CType(gobjUser.Quyen.Quyen(i), ESS.Entity.Entity.Quyen).Ten_quyen
                barItem4.ImageIndex = rol_Color
                ' This is the only group not set to Large. It uses All.
                barItem4.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
                'Thêm popup menu
                mnuTongHopBaoCao.AddItem(barItem4)


                'Thêm tab Jungle
                RibTongHopBaoCao.Groups(0).ItemLinks.Add(barItem4)
                rol_Color = rol_Color + 1
            End If
        Next

        i = 0
        rol_Color = 0
        For i = 0 To gobjUser.Quyen.Count - 1
            If CType(gobjUser.Quyen.Quyen(i), ESS.Entity.Entity.Quyen).ID_nhom_quyen = 19 Then
                Dim barItem4 As New DevExpress.XtraBars.BarButtonItem
                barItem4.Tag = CType(gobjUser.Quyen.Quyen(i), ESS.Entity.Entity.Quyen).ID_quyen
                barItem4.Name = CType(gobjUser.Quyen.Quyen(i), ESS.Entity.Entity.Quyen).ID_quyen
                barItem4.Caption = CType(gobjUser.Quyen.Quyen(i), ESS.Entity.Entity.Quyen).Ten_quyen
                barItem4.Hint = CType(gobjUser.Quyen.Quyen(i), ESS.Entity.Entity.Quyen).Ten_quyen
                barItem4.ImageIndex = rol_Color
                barItem4.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
                'Thêm popup menu
                mnuThongKe.AddItem(barItem4)
                'Thêm tab Jungle
                RibThongKe.Groups(0).ItemLinks.Add(barItem4)
                rol_Color = rol_Color + 1
            End If
        Next
        'Danh mục hệ thống
        i = 0
        rol_Color = 0
        For i = 0 To gobjUser.Quyen.Count - 1
            If CType(gobjUser.Quyen.Quyen(i), ESS.Entity.Entity.Quyen).ID_nhom_quyen = 2 Then
                Dim barItem4 As New DevExpress.XtraBars.BarButtonItem
                barItem4.Tag = CType(gobjUser.Quyen.Quyen(i), ESS.Entity.Entity.Quyen).ID_quyen
                barItem4.Name = CType(gobjUser.Quyen.Quyen(i), ESS.Entity.Entity.Quyen).ID_quyen
                barItem4.Caption = CType(gobjUser.Quyen.Quyen(i), ESS.Entity.Entity.Quyen).Ten_quyen
                barItem4.Hint = CType(gobjUser.Quyen.Quyen(i), ESS.Entity.Entity.Quyen).Ten_quyen
                barItem4.ImageIndex = rol_Color
                barItem4.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.All
                'Thêm popup menu
                mnuDanhMuc.AddItem(barItem4)
                'Thêm tab Jungle
                RibDanhMuc.Groups(0).ItemLinks.Add(barItem4)
                rol_Color = rol_Color + 1
            End If
        Next
    End Sub

    ''' <summary>
    ''' Matches open children by Name only. Several function IDs create the same form class (531 and
    ''' 110601, 534 and 110602), so they share one tab: the second click selects the window opened
    ''' by the first.
    ''' </summary>
    Private Function CheckFormExist(ByVal frmESS_ As Form) As Boolean
        Dim f As Form
        For Each f In Me.MdiChildren
            If f.Name = frmESS_.Name Then
                f.Select()
                Return (True)
            End If
        Next
        Return (False)
    End Function

    Private Sub FormSelected(ByVal frmESS_ As System.Windows.Forms.Form)
        If CheckFormExist(frmESS_) = True Then
            Exit Sub
        End If
        ' Becoming an MDI child lets xtraTabbedMdiManager1 show the form as a tab.
        frmESS_.MdiParent = Me
        frmESS_.StartPosition = FormStartPosition.CenterScreen
        frmESS_.WindowState = FormWindowState.Maximized
        frmESS_.Show()
    End Sub

    Private Sub ckDesign_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles ckDesign.EditValueChanged
        Try
            ' Published globally for other forms to read. If the value cannot convert, the flag
            ' keeps its old value.
            gAllowDesign = CType(ckDesign.EditValue, Boolean)
        Catch ex As Exception

        End Try
    End Sub

#End Region

End Class
