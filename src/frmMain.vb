' Main MDI window of the program. At load it checks the version, runs a modal login, then turns
' the logged-in user's permissions into navigation-bar items and ribbon menu buttons, each tagged
' with its permission ID. Clicks from either control pass that ID and caption to Show_form, which
' maps the ID to a child form. FormSelected then opens that form maximized inside this window,
' unless a form with the same Name is already open. A skin menu is also built from every
' registered skin, and the active skin is ticked each time the menu opens.
Imports System.Data.SqlClient
Imports DevExpress.XtraPrinting.Localization
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraNavBar
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraBars
Public Class frmMain
    ''' <summary>
    ''' Set to True only at the end of a successful load, after the menus and skin list have been
    ''' built.
    ''' </summary>
    Private Loader As Boolean = False
    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' FunctionID is the permission ID that Load_chuc_nang stored in each item's Tag. An ID that
    ''' matches no Case leaves frmESS_ as Nothing, so the click opens nothing.
    ''' </summary>
    Private Sub Show_form(ByVal FunctionID As String, ByVal Caption As String)
        Try
            Dim frmESS_ As Form = Nothing
            Select Case FunctionID
                'Chuc Nang
                Case "11201"
                    frmESS_ = New ESS.Catalogue.frmESS_DMHeDaoTao()
                Case "11202"
                    frmESS_ = New ESS.Catalogue.frmESS_DMNganhDaoTao()
                Case "11203"
                    frmESS_ = New ESS.Catalogue.frmESS_DMChuyenNganh()
                Case "11204"
                    frmESS_ = New ESS.Catalogue.frmESS_DMCapKhenThuongKyLuat()
                Case "11205"
                    frmESS_ = New ESS.Catalogue.frmESS_DMLoaiRenLuyen()
                Case "11206"
                    frmESS_ = New ESS.Catalogue.frmESS_DMCapRenLuyen()
                Case "11207"
                    frmESS_ = New ESS.Catalogue.frmESS_DMChucDanhSV()
                Case "11208"
                    frmESS_ = New ESS.Catalogue.frmESS_DMDanToc()
                Case "11209"
                    frmESS_ = New ESS.Catalogue.frmESS_DMTinh()
                ' Matching is exact string comparison, not numeric. "112010" is its own case and
                ' does not follow "11209" as a number would.
                Case "112010"
                    frmESS_ = New ESS.Catalogue.frmESS_DMHuyen()
                Case "112011"
                    frmESS_ = New ESS.Catalogue.frmESS_DMDoiTuong()
                Case "112012"
                    frmESS_ = New ESS.Catalogue.frmESS_DMDoiTuongHocBong()
                Case "112013"
                    frmESS_ = New ESS.Catalogue.frmESS_DMHanhVi()
                Case "112014"
                    frmESS_ = New ESS.Catalogue.frmESS_DMKhuVuc()
                Case "112015"
                    frmESS_ = New ESS.Catalogue.frmESS_DMLoaiGiayTo()
                Case "112016"
                    frmESS_ = New ESS.Catalogue.frmESS_DMLoaiKhenThuong()
                Case "112017"
                    frmESS_ = New ESS.Catalogue.frmESS_DMXuLy()
                Case "112018"
                    frmESS_ = New ESS.Catalogue.frmESS_DMNhomDoiTuong()
                Case "112019"
                    ' Unlike most cases, this form is built with the global user object.
                    frmESS_ = New frmESS_TieuDeBaoCao(gobjUser)
                Case "112020"
                    frmESS_ = New ESS.Catalogue.frmESS_DMKhoa()
                Case "112021"
                    frmESS_ = New frmESS_ChangePassword()
                Case "112022"
                    frmESS_ = New ESS.Catalogue.frmESS_DMNganHang()
                Case "112023"
                    frmESS_ = New frmESS_PhongHocList()
                Case "112024"
                    frmESS_ = New ESS.Catalogue.frmESS_DMToaNha_KTX()
                Case "112027"
                    frmESS_ = New frmESS_TongHopCacKhoanNop_NhapHoc()
                Case "117314"
                    frmESS_ = New frmESS_ThongKeKyLuat()
                Case "117315"
                    frmESS_ = New frmESS_ThongKeKhenThuong()
                Case "117316"
                    frmESS_ = New frmESS_ThongKeHoSoSinhVien()
                Case "117317"
                    frmESS_ = New frmESS_ThongKeHTRenLuyen()
                Case "117318"
                    frmESS_ = New frmESS_ThongKeBDSinhVien()
                Case "112318"
                    frmESS_ = New frmESS_DanhSachSinhVienNgoaiNganSach()
                Case "11221"
                    frmESS_ = New frmESS_ChuyenDuLieuList()
                Case "11222"
                    frmESS_ = New frmGoiNhapHoc_New()
                Case "11223"
                    frmESS_ = New frmESS_LopList()
                Case "11224"
                    frmESS_ = New frmESS_PhanLop()
                Case "11226"
                    frmESS_ = New frmESS_LapMaSinhVien()
                Case "11227"
                    frmESS_ = New frmESS_CapNhatAnh()
                Case "11228"
                    frmESS_ = New frmDangKyTuyenSinh()
                Case "11229"
                    frmESS_ = New frmDangKyTuyenSinh_List()
                Case "11230"
                    frmESS_ = New frmDangKyTuyenSinh_XetDuyet()
                Case "11231"
                    frmESS_ = New frmESS_DanhSachLop()
                Case "11232"
                    frmESS_ = New frmESS_HoSoSinhVien()
                Case "11233"
                    frmESS_ = New frmESS_NhapGiayToNhan()
                Case "11234"
                    frmESS_ = New frmESS_GiayToTra()
                Case "11235"
                    frmESS_ = New frmESS_CanBoLopList()
                Case "11236"
                    frmESS_ = New frmESS_DoiTuongChinhSach()
                Case "11237"
                    frmESS_ = New frmESS_DoiTuongTroCap()
                Case "11238"
                    frmESS_ = New frmESS_KhenThuongList()
                Case "11239"
                    frmESS_ = New frmESS_KyLuatList()
                Case "112391"
                    frmESS_ = New frmESS_QuyetDinhThoiHocList()
                Case "11240"
                    frmESS_ = New frmESS_DanhSachSinhVienLopTinChi()
                Case "112310"
                    frmESS_ = New frmESS_NhapSinhVienNoiNgoaiTruList()
                Case "112311"
                    frmESS_ = New frmESS_DiemRenLuyen()
                Case "112312"
                    frmESS_ = New frmESS_HoatDongDoanTheXaHoiList()
                Case "112314", "112315"
                Case "112316"
                    frmESS_ = New frmESS_DiemRenLuyenLopTinChi()
                Case "112317"
                    frmESS_ = New frmESS_DanhSachVayVonNganHang()
                Case "11241"
                    frmESS_ = New frmESS_TimKiemDonGian()
                Case "11242"
                    frmESS_ = New cmbFieldGroup()
                Case "11251"
                    frmESS_ = New frmESS_DiemRenLuyenKy()
                Case "11252"
                    frmESS_ = New frmESS_DiemRenLuyenNam()
                Case "11253"
                    frmESS_ = New frmESS_DiemRenLuyenToanKhoa()
                Case "11254"
                    frmESS_ = New frmESS_DanhHieuThiDuaCaNhan()
                Case "11255"
                    frmESS_ = New frmESS_DanhHieuThiDuaTapThe()
                Case "11256"
                    frmESS_ = New frmESS_ThamSoHeThong()
                Case "11257"
                    frmESS_ = New frmESS_DanhHieuThiDuaCaNhanNamHoc()
                Case "110601"
                    frmESS_ = New frmESS_QuyHocBongList()
                Case "110602"
                    frmESS_ = New frmEDU_XetHocBong()
            End Select
            ' The caption is assigned before FormSelected because FormSelected copies the form's
            ' Text into the status bar.
            If Not frmESS_ Is Nothing Then
                frmESS_.Text = Caption
                FormSelected(frmESS_)
            End If
        Catch ex As Exception
            ' Any exception from constructing or showing the chosen form is reported in a message
            ' box instead of escaping the click handler. This includes a NullReferenceException
            ' from FormSelected's ToUpper calls when the user's name or email is Nothing.
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub
    ''' <summary>
    ''' Makes six passes over the permission list, one per group ID (8, 3, 4, 5, 19, 2). Each
    ''' matching permission becomes a NavBarItem in that group's navigation group and a
    ''' BarButtonItem in that group's ribbon menu. Permissions with any other group ID get no item.
    ''' Within a group, items keep their order in the list.
    ''' </summary>
    Private Sub Load_chuc_nang()
        ' k counts items within the current group only, so it restarts at 0 for each group. For
        ' example, the third group-3 permission gets image index 2 wherever it sits in the full
        ' list.
        Dim k As Integer = 0
        For i As Integer = 0 To gobjUser.Quyen.Count - 1
            If gobjUser.Quyen.Quyen(i).ID_nhom_quyen = 8 Then
                Dim Items As New DevExpress.XtraNavBar.NavBarItem
                ' Tag carries the ID that NavBarMain_LinkClicked and RibMain_ItemClick hand to
                ' Show_form, so it must match a Case there for the item to open anything.
                Items.Tag = gobjUser.Quyen.Quyen(i).ID_quyen
                Items.Name = gobjUser.Quyen.Quyen(i).ID_quyen
                Items.Caption = gobjUser.Quyen.Quyen(i).Ten_quyen
                Items.Hint = gobjUser.Quyen.Quyen(i).Ten_quyen
                Items.SmallImageIndex = k
                NavSinhVienNhapTruong.ItemLinks.Add(Items)

                Dim bar As New DevExpress.XtraBars.BarButtonItem
                bar.Tag = gobjUser.Quyen.Quyen(i).ID_quyen
                bar.Name = gobjUser.Quyen.Quyen(i).ID_quyen
                bar.Caption = gobjUser.Quyen.Quyen(i).Ten_quyen
                bar.Hint = gobjUser.Quyen.Quyen(i).Ten_quyen
                bar.ImageIndex = k
                menuSinhVienNhapTruong.AddItem(bar)
                k += 1
            End If
        Next
        ' Resets the image counter so the next group's icons also start from index 0.
        k = 0
        For i As Integer = 0 To gobjUser.Quyen.Count - 1
            If gobjUser.Quyen.Quyen(i).ID_nhom_quyen = 3 Then
                Dim Items As New DevExpress.XtraNavBar.NavBarItem
                Items.Tag = gobjUser.Quyen.Quyen(i).ID_quyen
                Items.Name = gobjUser.Quyen.Quyen(i).ID_quyen
                Items.Caption = gobjUser.Quyen.Quyen(i).Ten_quyen
                Items.Hint = gobjUser.Quyen.Quyen(i).Ten_quyen
                Items.SmallImageIndex = k
                NavHoSoSinhVien.ItemLinks.Add(Items)

                Dim bar As New DevExpress.XtraBars.BarButtonItem
                bar.Tag = gobjUser.Quyen.Quyen(i).ID_quyen
                bar.Name = gobjUser.Quyen.Quyen(i).ID_quyen
                bar.Caption = gobjUser.Quyen.Quyen(i).Ten_quyen
                bar.Hint = gobjUser.Quyen.Quyen(i).Ten_quyen
                bar.ImageIndex = k
                menuHoSoSinhVien.AddItem(bar)
                k += 1
            End If
        Next
        k = 0
        For i As Integer = 0 To gobjUser.Quyen.Count - 1
            If gobjUser.Quyen.Quyen(i).ID_nhom_quyen = 4 Then
                Dim Items As New DevExpress.XtraNavBar.NavBarItem
                Items.Tag = gobjUser.Quyen.Quyen(i).ID_quyen
                Items.Name = gobjUser.Quyen.Quyen(i).ID_quyen
                Items.Caption = gobjUser.Quyen.Quyen(i).Ten_quyen
                Items.Hint = gobjUser.Quyen.Quyen(i).Ten_quyen
                Items.SmallImageIndex = k
                NavTimKiem.ItemLinks.Add(Items)

                Dim bar As New DevExpress.XtraBars.BarButtonItem
                bar.Tag = gobjUser.Quyen.Quyen(i).ID_quyen
                bar.Name = gobjUser.Quyen.Quyen(i).ID_quyen
                bar.Caption = gobjUser.Quyen.Quyen(i).Ten_quyen
                bar.Hint = gobjUser.Quyen.Quyen(i).Ten_quyen
                bar.ImageIndex = k
                menuTimKiem.AddItem(bar)
                k += 1
            End If
        Next
        k = 0
        For i As Integer = 0 To gobjUser.Quyen.Count - 1
            If gobjUser.Quyen.Quyen(i).ID_nhom_quyen = 5 Then
                Dim Items As New DevExpress.XtraNavBar.NavBarItem
                Items.Tag = gobjUser.Quyen.Quyen(i).ID_quyen
                Items.Name = gobjUser.Quyen.Quyen(i).ID_quyen
                Items.Caption = gobjUser.Quyen.Quyen(i).Ten_quyen
                Items.Hint = gobjUser.Quyen.Quyen(i).Ten_quyen
                Items.SmallImageIndex = k
                NavTongHopBaoCao.ItemLinks.Add(Items)

                Dim bar As New DevExpress.XtraBars.BarButtonItem
                bar.Tag = gobjUser.Quyen.Quyen(i).ID_quyen
                bar.Name = gobjUser.Quyen.Quyen(i).ID_quyen
                bar.Caption = gobjUser.Quyen.Quyen(i).Ten_quyen
                bar.Hint = gobjUser.Quyen.Quyen(i).Ten_quyen
                bar.ImageIndex = k
                menuTongHopBaoCao.AddItem(bar)
                k += 1
            End If
        Next
        k = 0
        For i As Integer = 0 To gobjUser.Quyen.Count - 1
            If gobjUser.Quyen.Quyen(i).ID_nhom_quyen = 19 Then
                Dim Items As New DevExpress.XtraNavBar.NavBarItem
                Items.Tag = gobjUser.Quyen.Quyen(i).ID_quyen
                Items.Name = gobjUser.Quyen.Quyen(i).ID_quyen
                Items.Caption = gobjUser.Quyen.Quyen(i).Ten_quyen
                Items.Hint = gobjUser.Quyen.Quyen(i).Ten_quyen
                Items.SmallImageIndex = k
                NavThongKe.ItemLinks.Add(Items)

                Dim bar As New DevExpress.XtraBars.BarButtonItem
                bar.Tag = gobjUser.Quyen.Quyen(i).ID_quyen
                bar.Name = gobjUser.Quyen.Quyen(i).ID_quyen
                bar.Caption = gobjUser.Quyen.Quyen(i).Ten_quyen
                bar.Hint = gobjUser.Quyen.Quyen(i).Ten_quyen
                bar.ImageIndex = k
                menuThongKe.AddItem(bar)
                k += 1
            End If
        Next
        Dim j As Integer = 0
        k = 0
        For i As Integer = 0 To gobjUser.Quyen.Count - 1
            If gobjUser.Quyen.Quyen(i).ID_nhom_quyen = 2 Then
                Dim Items As New DevExpress.XtraNavBar.NavBarItem
                Items.Tag = gobjUser.Quyen.Quyen(i).ID_quyen
                Items.Name = gobjUser.Quyen.Quyen(i).ID_quyen
                Items.Caption = gobjUser.Quyen.Quyen(i).Ten_quyen
                Items.Hint = gobjUser.Quyen.Quyen(i).Ten_quyen
                Items.SmallImageIndex = k
                NavDanhMuc.ItemLinks.Add(Items)

                Dim bar As New DevExpress.XtraBars.BarButtonItem
                bar.Tag = gobjUser.Quyen.Quyen(i).ID_quyen
                bar.Name = gobjUser.Quyen.Quyen(i).ID_quyen
                bar.Caption = gobjUser.Quyen.Quyen(i).Ten_quyen
                bar.Hint = gobjUser.Quyen.Quyen(i).Ten_quyen
                bar.ImageIndex = k
                menuDanhMuc.AddItem(bar)
                k += 1
            End If
        Next
    End Sub
    ''' <summary>
    ''' Compares by the Name property, not by instance. Every click creates a new form object, so
    ''' this is what keeps a second click on the same function from opening a duplicate. When a
    ''' match is found, the open child is focused and the freshly created instance passed in is
    ''' never shown.
    ''' </summary>
    Private Function CheckFormExist(ByVal frmESS_ As Form) As Boolean
        For Each frm As Form In Me.MdiChildren
            If frm.Name = frmESS_.Name Then
                frm.Select()
                Return True
            End If
        Next
        Return False
    End Function


    ''' <summary>
    ''' An already open form only gets focus; the status bar and window settings are not touched.
    ''' </summary>
    Private Sub FormSelected(ByVal frmESS_ As Form)
        If CheckFormExist(frmESS_) Then Exit Sub
        ' Reads frmESS_.Text, so the caption has to be set before this call. Show_form does that.
        staInfomation.Caption = "CHỨC NĂNG: " + frmESS_.Text + " - " + "NGƯỜI DÙNG: " + gobjUser.FullName.ToUpper() + " - HÒM THƯ: " + gobjUser.Email.ToUpper() + " -ĐANG SỬ DỤNG"
        ' MdiParent must be set before Show so the child opens inside this window instead of as a
        ' separate top-level form.
        frmESS_.MdiParent = Me
        frmESS_.StartPosition = FormStartPosition.CenterScreen
        frmESS_.WindowState = FormWindowState.Maximized
        frmESS_.Show()
    End Sub

    ''' <summary>
    ''' Steps run in a fixed order: report-preview localization, version check, modal login, then
    ''' menu building. The menus depend on the permissions of the user who just logged in, so they
    ''' can only be built after the login succeeds.
    ''' </summary>
    Private Sub frmMain_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        DevExpress.XtraPrinting.Localization.PreviewLocalizer.Active = New VietnameseReportPreview()
        ' When UCheckVersion returns "1", End terminates the whole application at once. No login
        ' is shown and no further events run.
        If UCheckVersion() = "1" Then
            End
        End If
        Dim frm As New frmESS_Login()
        frm.ShowDialog()
        ' The login form signals success by leaving 1 in its Tag. Any other value, including an
        ' unset Tag, is treated as failure and the main window closes.
        If frm.Tag = 1 Then
            Load_chuc_nang()

            ' Creates one check item per registered skin, with the skin name as both caption and
            ' Tag. Because these items belong to RibMain, clicking one also raises
            ' RibMain_ItemClick. Skin names match no Case in Show_form, so that path opens nothing
            ' and only OnPaintStyleClick has an effect.
            For Each Skin As DevExpress.Skins.SkinContainer In DevExpress.Skins.SkinManager.Default.Skins
                Dim bar As BarCheckItem = RibMain.Items.CreateCheckItem(Skin.SkinName, False)
                bar.Tag = Skin.SkinName
                AddHandler bar.ItemClick, AddressOf Me.OnPaintStyleClick
                menuStyle.ItemLinks.Add(bar)
            Next
            Loader = True
        Else
            Me.Close()
        End If
    End Sub

    Private Sub frmMain_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Try
            ' Writes a logout entry to the log. Any failure is swallowed so that closing the
            ' window cannot raise an error at this point.
            SaveLog(LoaiSuKien.Them, "Người dùng: " + gobjUser.UserName + " - đăng xuất khỏi hệ thống")
        Catch ex As Exception

        End Try

    End Sub

    Private Sub NavBarMain_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarMain.LinkClicked
        ' Links without an item are ignored. The object Tag is converted implicitly to the String
        ' parameter.
        If Not e.Link.Item Is Nothing Then
            Show_form(e.Link.Item.Tag, e.Link.Item.Caption)
        End If
    End Sub

    Private Sub RibMain_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles RibMain.ItemClick
        ' Ribbon items whose Tag is Nothing are skipped, so only the permission buttons and the
        ' skin items reach Show_form. e.Item and e.Link.Item refer to the same clicked item.
        If Not e.Item.Tag Is Nothing Then
            Show_form(e.Link.Item.Tag, e.Link.Item.Caption)
        End If
    End Sub

    ''' <summary>
    ''' Hỗ trợ StyleChange
    ''' </summary>
    Private Sub OnPaintStyleClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        ' The Tag holds the skin name set when the item was created at load. Applying it to the
        ' default look-and-feel restyles every form that uses it.
        DefaultLookAndFeelMain.LookAndFeel.SetSkinStyle(e.Item.Tag.ToString())
    End Sub

    ''' <summary>
    ''' Every time the menu opens, each item is re-ticked by comparing its caption with the active
    ''' skin name, so only the current skin shows as checked. This works because captions were set
    ''' to skin names at load. The cast requires every link in menuStyle to be a BarCheckItem, as
    ''' the ones added at load are.
    ''' </summary>
    Private Sub menuStyle_Popup(sender As System.Object, e As System.EventArgs) Handles menuStyle.Popup
        For Each bar As DevExpress.XtraBars.BarItemLink In menuStyle.ItemLinks
            CType(bar.Item, DevExpress.XtraBars.BarCheckItem).Checked = (bar.Item.Caption = DefaultLookAndFeelMain.LookAndFeel.ActiveSkinName)
        Next

    End Sub

End Class
