Imports System.Reflection
Imports DrariRex
Imports ESS.Machine
Imports DevExpress.XtraReports.UI

''' <summary>
''' Admissions (tuyển sinh): entry of an applicant, the registration list, approval, admission
''' notices, quotas per teacher and the admissions summary, through the screens' own code.
''' </summary>
Public Class admissionsTests
    ' Reports the screens showed in a preview, in order.
    Private Shared Printed As List(Of XtraReport)

    ' Opens the main window (logged in), then keeps the reports previewed.
    Private Shared Function OpenMain() As frmESS_Main
        Dim main As frmESS_Main = MainTests.OpenMain()
        Printed = CatchReports()
        Return main
    End Function

    Private Shared ReadOnly Nam As String = CStr(Now.Year)

    ' Puts the grid's focus on a row, as a click on it does.
    Private Shared Sub FocusRow(ByVal grid As Control, ByVal i As Integer)
        Dim dgv As DataGridView = grid.Controls.OfType(Of DataGridView).First
        dgv.CurrentCell = dgv.Rows(i).Cells.Cast(Of DataGridViewCell).First(Function(c) c.Visible)
    End Sub

    ' Clicks a menu item of a bar the way its menu does.
    Private Shared Sub ClickItem(ByVal item As DevExpress.XtraBars.BarItem)
        GetType(DevExpress.XtraBars.BarItem).GetMethod("PerformClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(item, New Object() {Nothing})
    End Sub

    ' Enters a new applicant of level 30 (trade Kế toán, faculty 2) through the entry form and
    ' returns its ID_sv.
    Private Shared Function NewApplicant(ByVal name As String, Optional ByVal referrer As String = "") As Integer
        Dim frm As New frmDangKyTuyenSinh(30, Nam)
        frm.Show()
        Application.DoEvents()
        Fill(frm, name)
        frm.txtNguoi_tiep_nhan.Text = "Quản trị hệ thống"
        frm.cmbGiao_vien.Text = referrer
        frm.cmdSave.PerformClick()
        frm.Close()
        Return CInt(Scalar("SELECT MAX(ID_sv) FROM STU_HoSoSinhVien WHERE Ho_ten = @p0", name))
    End Function

    ' Fills the required boxes of the entry form: level 30, faculty 2, trade Kế toán, the name and
    ' the schooling level.
    Private Shared Sub Fill(ByVal frm As frmDangKyTuyenSinh, ByVal name As String)
        frm.cbId_he.SelectedValue = 30
        frm.cmbID_khoa.SelectedValue = 2
        frm.cmbID_nganh.SelectedValue = 2
        frm.txtHo_ten.Text = name
        frm.txtDoi_tuong_TS.SelectedValue = 3
    End Sub

    Private Shared Function Stamp() As String
        Return (DateTime.Now.Ticks Mod 1000000).ToString
    End Function

    <Fact>
    Public Sub ApplicantIsEnteredWithAddressAndDocumentsThenEdited()
        Gui.Run(Sub()
                    OpenMain()
                    Dim name As String = "Nguyễn Thị Tuyển " & Stamp()
                    Dim frm As New frmDangKyTuyenSinh(30, Nam)
                    frm.Show()
                    Application.DoEvents()
                    ' An empty form is refused with the fields marked.
                    frm.cmdSave.PerformClick()
                    Assert.DoesNotContain(Messages, Function(m) m.Contains("Lưu hồ sơ thành công"))
                    Assert.Equal("Bạn phải nhập họ tên", frm.ErrorProvider1.GetError(frm.txtHo_ten))
                    Fill(frm, name)
                    Dim code As String = frm.txtMa_ho_so.Text
                    Assert.StartsWith("TCKTO" & Nam.Substring(2, 2) & ".", code)
                    frm.txtNguoi_tiep_nhan.Text = "Quản trị hệ thống"
                    ' Province, then district, then ward; the address is built from them.
                    frm.cmbID_tinh.SelectedValue = 10
                    Assert.True(frm.cmbID_huyen.Items.Count >= 3)
                    frm.cmbID_huyen.SelectedValue = 1
                    Assert.Equal(2, frm.cmbXa.Items.Count)
                    frm.cmbXa.SelectedValue = 2
                    Assert.Equal("Phường Đa Kao, Quận 1, TP. Hồ Chí Minh", frm.txtDia_chi.Text)
                    frm.pcAnh.Image = New Bitmap(8, 8)
                    Dim doc As Integer = CInt(Scalar("SELECT MIN(ID_giay_to) FROM STU_LoaiGiayTo WHERE ID_he = 30 AND Nam_nhap_hoc = @p0", Nam))
                    Dim docs As DataView = CType(frm.grvGiayTo.DataSource, DataView)
                    Dim d As DataRowView = docs.Cast(Of DataRowView).Single(Function(x) CInt(x("ID_giay_to")) = doc)
                    d("Chon1") = True
                    d("Ban_chinh") = True
                    ' The total adds the three scores to the priority points (kept in Diem4).
                    frm.txtToan.Text = "7.5"
                    frm.txtLy.Text = "6"
                    frm.txtHoa.Text = "8"
                    frm.cmdSave.PerformClick()
                    Assert.Contains(Messages, Function(m) m.Contains("Lưu hồ sơ thành công"))
                    frm.Close()

                    Dim r As DataRow = UDB.SelectTableP("SELECT * FROM STU_HoSoSinhVien WHERE Ho_ten = @p0", name).Rows(0)
                    Dim id As Integer = CInt(r("ID_sv"))
                    Assert.Equal(code, r("Ma_ho_so"))
                    Assert.Equal(2, CInt(r("Nganh_tuyen_sinh")))
                    Assert.Equal(21.5 + CDbl(r("Diem4")), CDbl(r("Tong_diem")))
                    Assert.Equal("2", r("Xa_phuong_tt").ToString)
                    Assert.False(IsDBNull(r("Anh")))
                    Assert.False(CBool(r("Trung_tuyen")))
                    Assert.Equal(1L, CLng(Scalar("SELECT COUNT(*) FROM STU_MAHOSO WHERE Ma_ho_so = @p0", code)))
                    Assert.Equal(1L, CLng(Scalar("SELECT COUNT(*) FROM STU_HoSoNop WHERE ID_sv = @p0 AND Ban_chinh = 1", id)))

                    ' Editing loads the record with its address lists and documents, and saves the change.
                    Dim edit As New frmDangKyTuyenSinh
                    edit.ShowDialog(id, False, False, Nam)
                    Application.DoEvents()
                    Assert.Equal(name, edit.txtHo_ten.Text)
                    Assert.Equal(1, CInt(edit.cmbID_huyen.SelectedValue))
                    Assert.Equal(2, CInt(edit.cmbXa.SelectedValue))
                    Dim editDoc As DataRowView = CType(edit.grvGiayTo.DataSource, DataView).Cast(Of DataRowView).Single(Function(x) CInt(x("ID_giay_to")) = doc)
                    Assert.True(CBool(editDoc("Chon1")))
                    editDoc("Chon1") = False
                    edit.txtGhiChu.Text = "Đã sửa"
                    edit.cmdSave.PerformClick()
                    edit.Close()
                    r = UDB.SelectTableP("SELECT Ghi_chu, Ma_ho_so FROM STU_HoSoSinhVien WHERE ID_sv = @p0", id).Rows(0)
                    Assert.Equal("Đã sửa", r("Ghi_chu"))
                    Assert.Equal(code, r("Ma_ho_so"))
                    Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM STU_HoSoNop WHERE ID_sv = @p0", id)))
                End Sub)
    End Sub

    <Fact>
    Public Sub RegistrationListFiltersByReferrerPrintsAndDeletes()
        Gui.Run(Sub()
                    Dim main As frmESS_Main = OpenMain()
                    Dim referrer As String = "Giáo viên " & Stamp()
                    Dim name As String = "Trần Văn Danh Sách " & Stamp()
                    Dim id As Integer = NewApplicant(name, referrer)
                    Dim frm As frmDangKyTuyenSinh_List = CType(MainTests.OpenScreen(main, "Quản lý gói đăng ký tuyển sinh"), frmDangKyTuyenSinh_List)
                    frm.cboNam_nhap_hoc.Text = Nam
                    frm.cmbID_he.SelectedValue = 30
                    frm.cmdNguon_du_lieu.SelectedIndex = 2
                    frm.txtNguoi_tiep_nhan.Text = referrer
                    frm.cmdLietKe.PerformClick()
                    Assert.Equal(1, frm.grvDanhSach.RowCount)
                    Assert.Equal(name, frm.grvDanhSach.GetRowCellValue(0, "Ho_ten"))
                    frm.cmdIn.PerformClick()
                    Assert.IsType(Of rptDanhSachTrungTuyen_CaoDang)(Printed.Single)
                    Assert.Equal(1, CType(Printed.Single.DataSource, DataView).Count)
                    FocusRow(frm.grcDanhSach, 0)
                    frm.cmdDelete.PerformClick()
                    Assert.Contains(Messages, Function(m) m.Contains("Xóa thông tin thành công"))
                    Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM STU_HoSoSinhVien WHERE ID_sv = @p0", id)))
                    Assert.Equal(0, frm.grvDanhSach.RowCount)
                End Sub)
    End Sub

    <Fact>
    Public Sub ApprovalGivesDecisionNumberPrintsListsAndCancels()
        Gui.Run(Sub()
                    Dim main As frmESS_Main = OpenMain()
                    Dim name As String = "Lê Thị Xét Duyệt " & Stamp()
                    Dim id As Integer = NewApplicant(name)
                    Dim frm As frmDangKyTuyenSinh_XetDuyet = CType(MainTests.OpenScreen(main, "Xét duyệt sinh viên đăng ký"), frmDangKyTuyenSinh_XetDuyet)
                    frm.cmbNam.Text = Nam
                    frm.cboID_he.SelectedValue = 30
                    Dim waiting As DataView = CType(frm.grvDanhSach.DataSource, DataView)
                    Dim row As DataRowView = waiting.Cast(Of DataRowView).Single(Function(x) CInt(x("ID_sv")) = id)
                    row("Chon") = True
                    frm.cmdSave.PerformClick()
                    Dim r As DataRow = UDB.SelectTableP("SELECT Trung_tuyen, So_qd FROM STU_HoSoSinhVien WHERE ID_sv = @p0", id).Rows(0)
                    Assert.True(CBool(r("Trung_tuyen")))
                    Assert.NotEqual("", r("So_qd").ToString)
                    Dim approved As DataView = CType(frm.GridView1.DataSource, DataView)
                    Assert.Contains(approved.Cast(Of DataRowView), Function(x) CInt(x("ID_sv")) = id)

                    ' NV1 print: the statistics by trade, then the list.
                    frm.cmdIn.PerformClick()
                    Assert.Equal(2, Printed.Count)
                    Assert.IsType(Of rptThongKeSVTuyenSinh)(Printed(0))
                    Assert.IsType(Of rptDanhSachTrungTuyen_NLDB_new)(Printed(1))

                    ' NV2 print for one trade: the second-choice groups count only that trade.
                    Dim other As Integer = NewApplicant("Lê Văn Nguyện Vọng " & Stamp())
                    UDB.ExecuteP("UPDATE STU_HoSoSinhVien SET Trung_tuyen = 1, Nganh_tuyen_sinh_NV2 = 4, Nganh_tuyen_sinh = IF(ID_sv = @p1, 3, 2) WHERE ID_sv IN (@p0, @p1)", id, other)
                    frm.ckTrung_NV2.Checked = True
                    frm.cmbNgheTS.SelectedValue = 2
                    frm.cmdIn.PerformClick()
                    ' The group of trade 4 (code 6520227), looked up by its code: other applicants may add groups.
                    Dim nhom As DataRow = CType(Printed(2).DataSource, DataTable).Select("Nganh_tuyen_sinh_NV2 = '6520227'")(0)
                    Assert.Equal(1, CInt(nhom("Tong_so_sv")))
                    frm.ckTrung_NV2.Checked = False
                    UDB.ExecuteP("DELETE FROM STU_HoSoSinhVien WHERE ID_sv = @p0", other)

                    approved = CType(frm.GridView1.DataSource, DataView)
                    approved.Cast(Of DataRowView).Single(Function(x) CInt(x("ID_sv")) = id)("Chon1") = True
                    frm.cmdDelete.PerformClick()
                    Assert.False(CBool(Scalar("SELECT Trung_tuyen FROM STU_HoSoSinhVien WHERE ID_sv = @p0", id)))

                    ' A score typed with the decimal comma of the user's culture filters the waiting list.
                    UDB.ExecuteP("UPDATE STU_HoSoSinhVien SET Tong_diem = 15.5 WHERE ID_sv = @p0", id)
                    frm.cmbNganh.SelectedValue = Scalar("SELECT n.Ma_nganh FROM STU_HoSoSinhVien hs INNER JOIN STU_ChuyenNganh cn ON cn.ID_chuyen_nganh = hs.Nganh_tuyen_sinh INNER JOIN STU_Nganh n ON n.ID_nganh = cn.ID_nganh WHERE hs.ID_sv = @p0", id)
                    Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
                    Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("vi-VN")
                    Try
                        frm.txtTongDiem.Text = "15,5"
                        frm.btLoc.PerformClick()
                    Finally
                        Threading.Thread.CurrentThread.CurrentCulture = culture
                    End Try
                    waiting = CType(frm.grvDanhSach.DataSource, DataView)
                    Assert.Contains(waiting.Cast(Of DataRowView), Function(x) CInt(x("ID_sv")) = id)
                    Assert.DoesNotContain(waiting.Cast(Of DataRowView), Function(x) CDbl(x("Tong_diem")) < 15.5)
                End Sub)
    End Sub

    <Fact>
    Public Sub AdmissionNoticeScreenListsAdmittedApplicantsAndPrintsBlankNotices()
        Gui.Run(Sub()
                    Dim main As frmESS_Main = OpenMain()
                    Dim name As String = "Phạm Văn Giấy Báo " & Stamp()
                    Dim id As Integer = NewApplicant(name)
                    UDB.ExecuteP("UPDATE STU_HoSoSinhVien SET Trung_tuyen = 1 WHERE ID_sv = @p0", id)
                    Dim frm As frmESS_InGiayBaoTrungTuyen = CType(MainTests.OpenScreen(main, "In giấy báo trúng tuyển"), frmESS_InGiayBaoTrungTuyen)
                    frm.cboNam_nhap_hoc.Text = Nam
                    frm.cboTen_he.SelectedValue = 30
                    Dim dv As DataView = CType(frm.grvDanhSachSinhVien.DataSource, DataView)
                    Dim row As DataRowView = dv.Cast(Of DataRowView).Single(Function(x) CInt(x("ID_sv")) = id)
                    Assert.Equal("Kế toán", row("Chuyen_nganh"))
                    Assert.False(CBool(row("Da_nhap_truong")))
                    ' "In phiếu nhập học" > "Cao đẳng": a blank notice with the level and course length.
                    ClickItem(frm.BarButtonItem4)
                    Dim rpt As rpt_GiayBaoNhapHoc_SELBETOR = CType(Printed.Single, rpt_GiayBaoNhapHoc_SELBETOR)
                    Assert.Equal("24 tháng", rpt.Thoi_gian.Text)
                    Assert.True(rpt.Pages.Count > 0)
                End Sub)
    End Sub

    <Fact>
    Public Sub QuotaIsAddedRefusedTwicePrintedAndDeleted()
        Gui.Run(Sub()
                    Dim main As frmESS_Main = OpenMain()
                    Dim frm As frm_QL_ChiTieu_TS = CType(MainTests.OpenScreen(main, "Quản lý chỉ tiêu tuyển sinh"), frm_QL_ChiTieu_TS)
                    frm.cmbNam.Text = Nam
                    Dim before As Integer = frm.grvDanhSach.RowCount
                    frm.cmdAdd.PerformClick()
                    frm.cmbGiao_vien.Text = "Phạm Thị Hồng"
                    frm.cmbNam1.Text = Nam
                    frm.btnLuu1.PerformClick()
                    Assert.Equal("Chỉ tiêu không được bỏ trống!", frm.ErrorProvider1.GetError(frm.txtChi_tieu))
                    frm.txtChi_tieu.Text = "12"
                    frm.btnLuu1.PerformClick()
                    Assert.Equal(before + 1, frm.grvDanhSach.RowCount)
                    ' The same teacher and year again is refused.
                    frm.cmdAdd.PerformClick()
                    frm.cmbGiao_vien.Text = "Phạm Thị Hồng"
                    frm.cmbNam1.Text = Nam
                    frm.txtChi_tieu.Text = "3"
                    frm.btnLuu1.PerformClick()
                    Assert.StartsWith("Năm nay giáo viên này đã có chỉ tiêu", frm.ErrorProvider1.GetError(frm.cmbGiao_vien))
                    frm.btnHuy.PerformClick()
                    frm.SimpleButton3.PerformClick()
                    Dim stats As DataView = CType(Printed.Last.DataSource, DataView)
                    Dim hong As DataRowView = stats.Cast(Of DataRowView).Single(Function(x) x("Ho_ten_gv").ToString = "Phạm Thị Hồng")
                    Assert.Equal(12, CInt(hong("So_ct_gv")))
                    frm.SimpleButton4.PerformClick()
                    Assert.IsType(Of rpt_ThongKe_CT_GV)(Printed.Last)
                    Dim dv As DataView = CType(frm.grvDanhSach.DataSource, DataView)
                    Dim i As Integer = dv.Cast(Of DataRowView).ToList.FindIndex(Function(x) x("Ho_ten_gv").ToString = "Phạm Thị Hồng")
                    FocusRow(frm.grcDanhSach, i)
                    frm.cmdDelete.PerformClick()
                    Assert.Equal(before, frm.grvDanhSach.RowCount)
                End Sub)
    End Sub

    <Fact>
    Public Sub AdmissionsSummaryCountsEnrolledStudentsByTradeAndLevel()
        Gui.Run(Sub()
                    OpenMain()
                    Dim frm As New frmGoiNhapHoc_New
                    frm.Show()
                    Application.DoEvents()
                    frm.cmbNam_nhap_hoc.Text = Nam
                    ClickItem(frm.BarButtonItem11)
                    Dim rpt As rpt_TongHopTuyenSinh = CType(Printed.Single, rpt_TongHopTuyenSinh)
                    Dim dt As DataTable = CType(rpt.DataSource, DataTable)
                    Dim expected As Long = CLng(Scalar("SELECT COUNT(*) FROM STU_HoSoSinhVien WHERE Nam_nhap_hoc = @p0 AND Da_nhap_truong = 1", Nam))
                    Assert.Equal(expected, dt.Rows.Cast(Of DataRow).Sum(Function(x) CLng(x("HSSV_TS"))))
                End Sub)
    End Sub

    <Fact>
    Public Sub NewApplicantFromTheRibbonSavesTheYearsDocumentsAndClearsGroupAndArea()
        Gui.Run(Sub()
                    Dim main As frmESS_Main = OpenMain()
                    Dim frm As frmDangKyTuyenSinh = CType(MainTests.OpenScreen(main, "Đăng ký tuyển sinh mới"), frmDangKyTuyenSinh)
                    ' Each clear button empties its own box with one press: Khu vực, then ĐTƯT.
                    frm.cmbID_doi_tuong_TS.SelectedIndex = 2
                    frm.cmbID_khu_vuc.SelectedIndex = 1
                    frm.SimpleButton3.PerformClick()
                    Assert.Equal(-1, frm.cmbID_khu_vuc.SelectedIndex)
                    Assert.Equal(2, frm.cmbID_doi_tuong_TS.SelectedIndex)
                    frm.SimpleButton2.PerformClick()
                    Assert.Equal(-1, frm.cmbID_doi_tuong_TS.SelectedIndex)
                    Dim docs As DataView = CType(frm.grvGiayTo.DataSource, DataView)
                    Assert.Equal(CLng(Scalar("SELECT COUNT(*) FROM STU_LoaiGiayTo WHERE Nam_nhap_hoc = @p0", Nam)), CLng(docs.Count))
                    Dim name As String = "Võ Thị Giấy Tờ " & Stamp()
                    Fill(frm, name)
                    docs(0)("Chon1") = True
                    frm.cmdSave.PerformClick()
                    Assert.Contains(Messages, Function(m) m.Contains("Lưu hồ sơ thành công"))
                    Dim id As Integer = CInt(Scalar("SELECT MAX(ID_sv) FROM STU_HoSoSinhVien WHERE Ho_ten = @p0", name))
                    Assert.Equal(CInt(docs(0)("ID_giay_to")), CInt(Scalar("SELECT ID_giay_to FROM STU_HoSoNop WHERE ID_sv = @p0", id)))
                    Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM STU_HoSoSinhVien WHERE ID_sv = @p0 AND (ID_doi_tuong_TS IS NOT NULL OR ID_khu_vuc_TS IS NOT NULL)", id)))
                End Sub)
    End Sub

    <Fact>
    Public Sub NextApplicantIsSavedWithoutThePreviousOnesDocuments()
        Gui.Run(Sub()
                    Dim main As frmESS_Main = OpenMain()
                    Dim frm As frmDangKyTuyenSinh = CType(MainTests.OpenScreen(main, "Đăng ký tuyển sinh mới"), frmDangKyTuyenSinh)
                    Dim names() As String = {"Lê Văn Trước " & Stamp(), "Lê Văn Sau " & Stamp()}
                    For Each name As String In names
                        If name Is names(0) Then CType(frm.grvGiayTo.DataSource, DataView)(0)("Chon1") = True
                        Fill(frm, name)
                        frm.cmdSave.PerformClick()
                    Next
                    Dim sql As String = "SELECT COUNT(*) FROM STU_HoSoNop n JOIN STU_HoSoSinhVien hs ON hs.ID_sv = n.ID_sv WHERE hs.Ho_ten = @p0"
                    Assert.Equal(1L, CLng(Scalar(sql, names(0))))
                    Assert.Equal(0L, CLng(Scalar(sql, names(1))))
                End Sub)
    End Sub

    <Fact>
    Public Sub RegistrationListShowsRowsAgainAfterAnEmptyList()
        Gui.Run(Sub()
                    Dim main As frmESS_Main = OpenMain()
                    ' A wide screen, where the empty list's columns fit and are stretched.
                    main.Width = 2000
                    Dim referrer As String = "Giáo viên " & Stamp()
                    NewApplicant("Lê Văn Trở Lại " & Stamp(), referrer)
                    Dim it As Integer = NewApplicant("Đỗ Văn Nghề " & Stamp())
                    UDB.ExecuteP("UPDATE STU_HoSoSinhVien SET ID_he = 29, Nganh_tuyen_sinh = 1 WHERE ID_sv = @p0", it)
                    Dim frm As frmDangKyTuyenSinh_List = CType(MainTests.OpenScreen(main, "Quản lý gói đăng ký tuyển sinh"), frmDangKyTuyenSinh_List)
                    frm.cboNam_nhap_hoc.Text = Nam
                    frm.cmbID_he.SelectedValue = 30
                    frm.txtNguoi_tiep_nhan.Text = referrer & " khác"
                    frm.cmdLietKe.PerformClick()
                    Assert.Equal(0, frm.grvDanhSach.RowCount)
                    frm.txtNguoi_tiep_nhan.Text = referrer
                    frm.cmdLietKe.PerformClick()
                    Assert.Equal(1, frm.grvDanhSach.RowCount)
                    ' A trade chosen at one level does not narrow the next level's list.
                    frm.cmbChuyenNganh.Text = "Kế toán"
                    Assert.Equal("Kế toán", frm.cmbChuyenNganh.Text)
                    frm.cmbID_he.SelectedValue = 29
                    Assert.Equal("Công nghệ thông tin", frm.cmbChuyenNganh.Text)
                End Sub)
    End Sub
End Class
