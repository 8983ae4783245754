Imports DrariRex
Imports ESS.Machine

''' <summary>Catalogue and system screens, trades, print log and transfer of old data.</summary>
Public Class catalogueTests
    ' Focuses the only row that the filter leaves in a catalogue screen's grid.
    Private Shared Sub Focus(ByVal f As ESS.Catalogue.frmESS_DMBase, ByVal filter As String)
        f.grvDanhSach.ActiveFilterString = filter
        f.grvDanhSach.MoveFirst()
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub CatalogueScreenAddsEditsAndDeletesARow()
        Gui.Run(Sub()
                    Login("112020")
                    UDB.ExecuteP("DELETE FROM STU_Khoa WHERE Ten_khoa LIKE 'TKHOA%'")
                    Dim f As New ESS.Catalogue.frmESS_DMKhoa
                    f.Show()
                    Assert.True(f.cmdAdd.Enabled)
                    ' An empty name is refused.
                    Click(f, "cmdAdd")
                    Click(f, "btnLuu")
                    Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM STU_Khoa WHERE Ten_khoa = ''")))
                    Ctl(f, "txtTen_khoa").Text = "TKHOA1"
                    Click(f, "btnLuu")
                    Dim id As Integer = CInt(Scalar("SELECT ID_khoa FROM STU_Khoa WHERE Ten_khoa = 'TKHOA1'"))
                    Focus(f, "Ten_khoa = 'TKHOA1'")
                    Click(f, "cmdEdit")
                    Assert.Equal("TKHOA1", Ctl(f, "txtTen_khoa").Text)
                    Ctl(f, "txtTen_khoa").Text = "TKHOA2"
                    Click(f, "btnLuu")
                    Assert.Equal("TKHOA2", Scalar("SELECT Ten_khoa FROM STU_Khoa WHERE ID_khoa = @p0", id))
                    Focus(f, "Ten_khoa = 'TKHOA2'")
                    Click(f, "cmdDelete")
                    Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM STU_Khoa WHERE ID_khoa = @p0", id)))
                End Sub)
    End Sub

    <Fact>
    Public Sub CatalogueWithLookupsAndCompositeKeyEditsTheFees()
        Gui.Run(Sub()
                    Login("1003")
                    UDB.ExecuteP("DELETE FROM STU_HocPhiNhapHoc_KhuVuc WHERE Nam_tuyen_sinh = 2099")
                    Dim f As New ESS.Catalogue.frmESS_DM_HocPhiNhapHoc_KhuVuc
                    f.Show()
                    Click(f, "cmdAdd")
                    CType(Ctl(f, "cboID_he"), ComboBox).SelectedValue = 29
                    Dim kv As Integer = CInt(Scalar("SELECT MIN(ID_kv) FROM STU_KhuVuc"))
                    CType(Ctl(f, "cboID_kv"), ComboBox).SelectedValue = kv
                    Ctl(f, "txtNam_tuyen_sinh").Text = "2099"
                    Ctl(f, "txtSo_tien").Text = "1500000"
                    Click(f, "btnLuu")
                    Assert.Equal(1500000D, CDec(Scalar("SELECT So_tien FROM STU_HocPhiNhapHoc_KhuVuc WHERE ID_he = 29 AND ID_kv = @p0 AND Nam_tuyen_sinh = 2099", kv)))
                    ' The grid shows the level's name.
                    Focus(f, "Nam_tuyen_sinh = 2099")
                    Assert.Equal(Scalar("SELECT Ten_he FROM STU_He WHERE ID_he = 29"), f.grvDanhSach.GetFocusedDataRow()("ID_he_Ten"))
                    Click(f, "cmdEdit")
                    Ctl(f, "txtSo_tien").Text = "1600000"
                    Click(f, "btnLuu")
                    Assert.Equal(1600000D, CDec(Scalar("SELECT So_tien FROM STU_HocPhiNhapHoc_KhuVuc WHERE ID_he = 29 AND ID_kv = @p0 AND Nam_tuyen_sinh = 2099", kv)))
                    Focus(f, "Nam_tuyen_sinh = 2099")
                    Click(f, "cmdDelete")
                    Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM STU_HocPhiNhapHoc_KhuVuc WHERE Nam_tuyen_sinh = 2099")))
                End Sub)
    End Sub

    <Fact>
    Public Sub SystemParametersEditTheDefaultReportHeaderAndVersions()
        Gui.Run(Sub()
                    Login("11256")
                    Dim old As Object = Scalar("SELECT Ten_truong FROM SYS_TieuDeBaoCao WHERE UserID = 0")
                    Dim f As New frmESS_ThamSoHeThong
                    f.Show()
                    f.tabMain.SelectedIndex = 1
                    Application.DoEvents()
                    Focus(f.frmTieuDe, "UserID = 0")
                    Click(f.frmTieuDe, "cmdEdit")
                    Ctl(f.frmTieuDe, "txtTen_truong").Text = "TRUONG THU"
                    Click(f.frmTieuDe, "btnLuu")
                    Assert.Equal("TRUONG THU", Scalar("SELECT Ten_truong FROM SYS_TieuDeBaoCao WHERE UserID = 0"))
                    UDB.ExecuteP("UPDATE SYS_TieuDeBaoCao SET Ten_truong = @p0 WHERE UserID = 0", old)

                    UDB.ExecuteP("DELETE FROM SYS_PhienBan WHERE Phien_ban = '0.0.9'")
                    f.tabMain.SelectedIndex = 0
                    Application.DoEvents()
                    Click(f.frmPhienBan, "cmdAdd")
                    Ctl(f.frmPhienBan, "txtPhien_ban").Text = "0.0.9"
                    Click(f.frmPhienBan, "btnLuu")
                    Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM SYS_PhienBan WHERE Phien_ban = '0.0.9' AND Bat_buoc = 0")))
                    Assert.Equal("0", UCheckVersion())
                    UDB.ExecuteP("DELETE FROM SYS_PhienBan WHERE Phien_ban = '0.0.9'")
                End Sub)
    End Sub

    <Fact>
    Public Sub TradeScreenAddsEditsAndDeletesTheTradeAndItsMajor()
        Gui.Run(Sub()
                    Login("11203")
                    UDB.ExecuteP("DELETE FROM STU_ChuyenNganh WHERE Ma_chuyen_nganh LIKE 'TCN%'")
                    UDB.ExecuteP("DELETE FROM STU_Nganh WHERE Ma_nganh LIKE 'TCN%'")
                    Dim f As New frm_DMChuyenNganh_new
                    f.Show()
                    Click(f, "cmdAdd")
                    f.txtMa_nganh.Text = "TCN1"
                    f.txtTen_nganh.Text = "Nghề thử"
                    f.txtMa_hs.Text = "TCN"
                    Click(f, "btnLuu1")
                    Dim idNganh As Integer = CInt(Scalar("SELECT ID_nganh FROM STU_Nganh WHERE Ma_nganh = 'TCN1'"))
                    Assert.Equal(idNganh, CInt(Scalar("SELECT ID_nganh FROM STU_ChuyenNganh WHERE Ma_chuyen_nganh = 'TCN1'")))
                    f.grvDanhSach.ActiveFilterString = "Ma_chuyen_nganh = 'TCN1'"
                    f.grvDanhSach.MoveFirst()
                    Click(f, "cmdEdit")
                    f.txtMa_nganh.Text = "TCN2"
                    f.txtTen_nganh.Text = "Nghề thử 2"
                    Click(f, "btnLuu2")
                    Assert.Equal("Nghề thử 2", Scalar("SELECT Ten_nganh FROM STU_Nganh WHERE ID_nganh = @p0", idNganh))
                    Assert.Equal("TCN2", Scalar("SELECT Ma_chuyen_nganh FROM STU_ChuyenNganh WHERE ID_nganh = @p0", idNganh))
                    f.grvDanhSach.ActiveFilterString = "Ma_chuyen_nganh = 'TCN2'"
                    f.grvDanhSach.MoveFirst()
                    Click(f, "cmdDelete")
                    Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM STU_Nganh WHERE ID_nganh = @p0", idNganh)))
                    Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM STU_ChuyenNganh WHERE ID_nganh = @p0", idNganh)))
                End Sub)
    End Sub

    <Fact>
    Public Sub PrintLogListsByAccountAndKeepsDeletedEntries()
        Gui.Run(Sub()
                    Login("0")
                    Dim id As Integer = CInt(Scalar("INSERT INTO STU_NhatKyIn (UserName, ID_giay_to, ID_sv, Ma_so, Ngay_in) VALUES ('admin', 1, 6, 'XN-T1', NOW()); SELECT LAST_INSERT_ID()"))
                    Dim f As New frmESS_NhatKyIn
                    f.Show()
                    Dim dv As DataView = CType(f.grcDanhSach.DataSource, DataView)
                    dv.RowFilter = "ID_nhat_ky = " & id
                    Assert.Equal(1, dv.Count)
                    Assert.Equal(Scalar("SELECT Ma_sv FROM STU_HoSoSinhVien WHERE ID_sv = 6"), dv(0)("Ma_sv"))
                    Assert.True(f.btnXoa.Enabled)
                    Call New ESS.DAL.NhatKyIn().Delete(New ESS.Entity.NhatKyIn With {.ID_nhat_ky = id, .Ghi_chu = "in nhầm"})
                    Dim row As DataRow = f.loadByUserName("admin").Select("ID_nhat_ky = " & id)(0)
                    Assert.False(CBool(row("Trang_thai")))
                    Assert.Equal("in nhầm", row("Ghi_chu"))
                    f.checkAll.Checked = False
                    f.btnTongHop.PerformClick()
                    Assert.Equal(0, CType(f.grcDanhSach.DataSource, DataView).ToTable.Select("ID_nhat_ky = " & id).Length)
                    UDB.ExecuteP("DELETE FROM STU_NhatKyIn WHERE ID_nhat_ky = @p0", id)
                End Sub)
    End Sub

    <Fact>
    Public Sub TransferOfOldDataAddsValidStudentsAndRejectsTheOthers()
        Gui.Run(Sub()
                    Login("11221")
                    UDB.ExecuteP("DELETE FROM STU_DanhSach WHERE ID_sv IN (SELECT ID_sv FROM STU_HoSoSinhVien WHERE Ma_sv LIKE 'TCD%')")
                    UDB.ExecuteP("DELETE FROM STU_HoSoSinhVien WHERE Ma_sv LIKE 'TCD%'")
                    Dim lop As String = CStr(Scalar("SELECT Ten_lop FROM STU_Lop WHERE ID_lop = 1"))
                    Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "catalogue_transfer.xlsx")
                    Using wb As New ClosedXML.Excel.XLWorkbook
                        Dim ws = wb.Worksheets.Add("SV")
                        Dim rows As String()() = {New String() {"Ma_sv", "Ho_ten", "Ngay_sinh", "Gioi_tinh", "Ten_lop"},
                                                  New String() {"TCD1", "Nguyễn Thị Thử", "05/03/2008", "Nữ", lop},
                                                  New String() {"TCD2", "Lê Văn Lỗi", "05/03/2008", "Nam", "KHONGCO"},
                                                  New String() {"TCD1", "Trùng Mã", "05/03/2008", "Nam", lop}}
                        For r As Integer = 0 To rows.Length - 1
                            For c As Integer = 0 To 4
                                ws.Cell(r + 1, c + 1).Value = rows(r)(c)
                            Next
                        Next
                        wb.SaveAs(path)
                    End Using
                    Dim f As New frmESS_ChuyenDuLieuList
                    f.Show()
                    Dim dt As DataTable = f.DocFile(path)
                    Assert.Equal(3, dt.Rows.Count)
                    Dim loi As DataTable = Nothing
                    Assert.Equal(1, f.ChuyenDuLieu(dt, loi))
                    Assert.Equal(2, loi.Rows.Count)
                    Assert.Equal(1, CInt(Scalar("SELECT ID_gioi_tinh FROM STU_HoSoSinhVien WHERE Ma_sv = 'TCD1'")))
                    Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM STU_DanhSach d JOIN STU_HoSoSinhVien h ON h.ID_sv = d.ID_sv WHERE h.Ma_sv = 'TCD1' AND d.ID_lop = 1")))
                    ' The preview counts the rows it is given.
                    Dim v As New frmESS_ChuyenDuLieuView
                    v.Show()
                    v.grcDuLieuErrr.DataSource = dt.DefaultView
                    Assert.Equal("3", v.txtSo_sv.Text)
                    UDB.ExecuteP("DELETE FROM STU_DanhSach WHERE ID_sv IN (SELECT ID_sv FROM STU_HoSoSinhVien WHERE Ma_sv LIKE 'TCD%')")
                    UDB.ExecuteP("DELETE FROM STU_HoSoSinhVien WHERE Ma_sv LIKE 'TCD%'")
                End Sub)
    End Sub

    ' The screen that a menu entry of the main window opens (the last MDI child).
    Private Shared Function Open(ByVal main As frmESS_Main, ByVal caption As String) As Form
        MainTests.OpenScreen(main, caption)
        Assert.True(main.MdiChildren.Length > 0, caption & ": " & String.Join(" | ", Messages))
        Dim frm As Form = main.MdiChildren.Last
        frm.Close()
        Return frm
    End Function

    <Fact>
    Public Sub EveryCatalogueOpensFromItsMenuEntryAndListsItsTable()
        Gui.Run(Sub()
                    Dim main As frmESS_Main = MainTests.OpenMain()
                    Dim screens As New Dictionary(Of String, String) From {
                        {"Quản lý hệ đào tạo", "STU_He"}, {"Quản lý khoa-chuyên ngành", "STU_Khoa_ChuyenNganh"},
                        {"Quản lý các cấp khen thưởng kỷ luật", "STU_CapKhenThuongKyLuat"}, {"Quản lý loại rèn luyện", "STU_LoaiRenLuyen"},
                        {"Quản lý các cấp rèn luyện", "STU_XeploaiRenLuyen"}, {"Quản lý chức danh sinh viên", "STU_ChucDanh"},
                        {"Quản lý dân tộc", "STU_DanToc"}, {"Quản lý tỉnh, thành phố", "STU_Tinh"}, {"Quản lý Quận/Huyện", "STU_HUYEN"},
                        {"Quản lý đối tượng", "STU_DoiTuong"},
                        {"Quản lý hành vi", "STU_HanhVi"}, {"Quản lý khu vực", "STU_KhuVuc"}, {"Quản lý giấy tờ nộp", "STU_LoaiGiayTo"},
                        {"Quản lý loại khen thưởng kỷ luật", "STU_LoaiKhenThuong"}, {"Quản lý các hình thức xử lý", "STU_XuLy"},
                        {"Quản lý các Nhóm đối tượng", "STU_NhomDoiTuong"}, {"Quản lý khoa", "STU_Khoa"},
                        {"Quản lý tòa nhà ký túc xá", "STU_ToaNhaKyTucXa"}, {"Quản lý tầng ký túc xá", "PLAN_TANG"},
                        {"Quản lý phường xã trung tâm", "STU_XAPHUONG"}, {"Quản lý giấy tờ gửi giấy báo nhập học", "STU_GiayToGiayBao"},
                        {"Quản lý khoản nộp, dịch vụ", "STU_KhoanNop_NhapHoc"}}
                    For Each kv In screens
                        Dim frm As ESS.Catalogue.frmESS_DMBase = Assert.IsAssignableFrom(Of ESS.Catalogue.frmESS_DMBase)(Open(main, kv.Key))
                        Assert.Equal(CInt(Scalar("SELECT COUNT(*) FROM " & kv.Value)), CType(frm.grcDanhSach.DataSource, DataView).Count)
                    Next
                    Assert.IsType(Of frm_DMChuyenNganh_new)(Open(main, "Quản lý chuyên ngành"))
                    Assert.IsType(Of frmESS_ThamSoHeThong)(Open(main, "Tham số hệ thống"))
                    Assert.IsType(Of ESS.Catalogue.frmESS_DMPhongKTX)(Open(main, "Quản lý phòng ký túc xá"))
                End Sub)
    End Sub

    <Fact>
    Public Sub EmptyOptionalLookupStaysEmptyWhenEdited()
        Gui.Run(Sub()
                    Login("112011")
                    UDB.ExecuteP("UPDATE STU_DoiTuong SET ID_nhom_dt = IF(ID_dt = 2, 2, NULL) WHERE ID_dt IN (1, 2)")
                    Dim f As New ESS.Catalogue.frmESS_DMDoiTuong
                    f.Show()
                    ' A row with a group is looked at first, then one without.
                    Focus(f, "ID_dt = 2")
                    Click(f, "cmdEdit")
                    Click(f, "btnHuy")
                    Focus(f, "ID_dt = 1")
                    Click(f, "cmdEdit")
                    Assert.Equal(-1, Combo(f, "cboID_nhom_dt").SelectedIndex)
                    Click(f, "btnLuu")
                    Assert.True(IsDBNull(Scalar("SELECT ID_nhom_dt FROM STU_DoiTuong WHERE ID_dt = 1")))
                    UDB.ExecuteP("UPDATE STU_DoiTuong SET ID_nhom_dt = NULL WHERE ID_dt = 2")
                End Sub)
    End Sub

    <Fact>
    Public Sub ThoatOnACatalogueClosesOnlyItsTab()
        Gui.Run(Sub()
                    Dim main As frmESS_Main = MainTests.OpenMain()
                    Dim frm As Form = MainTests.OpenScreen(main, "Quản lý dân tộc")
                    Click(frm, "cmdClose")
                    Assert.True(frm.IsDisposed)
                    Assert.Empty(main.MdiChildren)
                    Assert.True(main.Visible)
                End Sub)
    End Sub
End Class
