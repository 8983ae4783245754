Imports System.Reflection
Imports DrariRex
Imports ESS.Machine
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid.Views.Grid

''' <summary>Student affairs: rewards, discipline, dorms, beneficiaries, military service,
''' activities, study stops, loans.</summary>
Public Class affairsTests
    ' The screens here ask OK/Cancel (lifting, deleting) or Yes/No checked against No: the tests
    ' Watch with DialogResult.OK, which confirms both.

    ' Focuses and selects the grid row whose column has the value.
    Private Shared Sub ChonDong(ByVal view As GridView, ByVal column As String, ByVal value As Object)
        Dim grid As DataGridView = view.GridControl.Controls.OfType(Of DataGridView).First
        For Each r As DataGridViewRow In grid.Rows
            If CType(r.DataBoundItem, DataRowView)(column).ToString = value.ToString Then
                grid.ClearSelection()
                grid.CurrentCell = r.Cells.Cast(Of DataGridViewCell).First(Function(c) c.Visible)
                r.Selected = True
                Application.DoEvents()
                Return
            End If
        Next
        Throw New Exception(value.ToString & " is not in the grid")
    End Sub

    ' Ticks a date box and sets its date, as the user does.
    Private Shared Sub SetDate(ByVal f As Form, ByVal name As String, ByVal d As Date)
        Dim p As DateTimePicker = CType(Ctl(f, name), DateTimePicker)
        p.Checked = True
        p.Value = d
    End Sub

    ' Picks a student in frmESS_SearchSinhVien by code.
    Private Shared Sub TimSinhVien(ByVal f As frmESS_SearchSinhVien, ByVal Ma_sv As String)
        Ctl(f, "txtTu_khoa").Text = Ma_sv
        Click(f, "cmdSearch")
        Dim g As DataGridView = CType(Ctl(f, "grdDanhSach"), DataGridView)
        g.CurrentCell = g.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("colMa_sv").Value.ToString = Ma_sv).Cells("colMa_sv")
        Click(f, "cmdChon")
    End Sub

    <Fact>
    Public Sub RewardDecisionIsAddedEditedPrintedAndDeleted()
        Gui.Run(Sub()
                    Login("11238")
                    UDB.ExecuteP("DELETE FROM STU_KhenThuong WHERE So_QD LIKE 'TKT%'")
                    Watch(DialogResult.OK)
                    Dim lst As New frmESS_KhenThuongList
                    lst.Show()
                    ChonLop(lst, 1)
                    Answer(Of frmESS_KhenThuong)(Sub(f)
                                                     Click(f, "cmdSave")
                                                     Ctl(f, "txtSo_QD").Text = "TKT1"
                                                     Dim dv As DataView = CType(Ctl(f, "grdDanhSachSV"), DataGridView).DataSource
                                                     dv(0)("Chon") = True
                                                     Click(f, "cmdSave")
                                                 End Sub)
                    Click(lst, "cmdAdd")
                    Assert.Contains(Messages, Function(m) m.Contains("số quyết định"))
                    Dim id As Integer = CInt(Scalar("SELECT ID_khen_thuong FROM STU_KhenThuong WHERE So_QD = 'TKT1'"))
                    Assert.Equal(1L, CLng(Scalar("SELECT COUNT(*) FROM STU_KhenThuongSinhVien WHERE ID_khen_thuong = @p0", id)))
                    Dim grv As GridView = Member(lst, "grvDanhSach")
                    ChonDong(grv, "So_QD", "TKT1")
                    Assert.Equal(1, CType(Member(lst, "grvDanhSachSV"), GridView).RowCount)

                    Answer(Of frmESS_KhenThuong)(Sub(f)
                                                     Assert.Equal("TKT1", Ctl(f, "txtSo_QD").Text)
                                                     Ctl(f, "txtSo_QD").Text = "TKT2"
                                                     Click(f, "cmdSave")
                                                 End Sub)
                    Click(lst, "cmdEdit")
                    Assert.Equal("TKT2", Scalar("SELECT So_QD FROM STU_KhenThuong WHERE ID_khen_thuong = @p0", id))

                    ChonDong(grv, "So_QD", "TKT2")
                    Click(lst, "cmdPrint1")
                    Click(lst, "cmdPrint")
                    Assert.Equal(2, Reports.Count)
                    Assert.Contains("TKT2", ReportText(Reports(0)))

                    ChonDong(grv, "So_QD", "TKT2")
                    Click(lst, "cmdDelete")
                    Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM STU_KhenThuong WHERE ID_khen_thuong = @p0", id)))
                    Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM STU_KhenThuongSinhVien WHERE ID_khen_thuong = @p0", id)))
                End Sub)
    End Sub

    <Fact>
    Public Sub DisciplineDecisionIsAddedLiftedForAStudentAndDeleted()
        Gui.Run(Sub()
                    Login("11239")
                    UDB.ExecuteP("DELETE ks FROM STU_KyLuatSinhVien ks INNER JOIN STU_KyLuat k ON k.ID_ky_luat = ks.ID_ky_luat WHERE k.So_QD LIKE 'TKL%'")
                    UDB.ExecuteP("DELETE FROM STU_KyLuat WHERE So_QD LIKE 'TKL%'")
                    Watch(DialogResult.OK)
                    Dim lst As New frmESS_KyLuatList
                    lst.Show()
                    ChonLop(lst, 1)
                    Answer(Of frmESS_KyLuat)(Sub(f)
                                                 Answer(Of frmESS_SearchSinhVien)(Sub(s) TimSinhVien(s, "26CD003"))
                                                 Click(f, "cmdThem_sv")
                                                 Click(f, "cmdSave")
                                                 Ctl(f, "txtSo_QD").Text = "TKL1"
                                                 Click(f, "cmdSave")
                                             End Sub)
                    Click(lst, "cmdAdd")
                    Assert.Contains(Messages, Function(m) m.Contains("số quyết định"))
                    Dim id As Integer = CInt(Scalar("SELECT ID_ky_luat FROM STU_KyLuat WHERE So_QD = 'TKL1'"))
                    Assert.Equal(3, CInt(Scalar("SELECT ID_sv FROM STU_KyLuatSinhVien WHERE ID_ky_luat = @p0", id)))

                    ' Lifting asks for the tick and the date first.
                    Dim grv As GridView = Member(lst, "grvDanhSach")
                    ChonDong(grv, "So_QD", "TKL1")
                    ChonDong(CType(Member(lst, "grvDanhSachSV"), GridView), "ID_sv", 3)
                    Answer(Of frmESS_KyLuatXoaAn)(Sub(f)
                                                      Click(f, "cmdSave")
                                                      CType(Ctl(f, "chkXoa"), CheckBox).Checked = True
                                                      SetDate(f, "dtmNgay_xoa", New Date(2026, 5, 4))
                                                      Ctl(f, "txtLy_do").Text = "Tiến bộ"
                                                      Click(f, "cmdSave")
                                                  End Sub)
                    Click(lst, "cmdDelete_QL")
                    Assert.Contains(Messages, Function(m) m.Contains("dấu đỏ"))
                    Assert.True(CBool(Scalar("SELECT Xoa_ky_luat FROM STU_KyLuatSinhVien WHERE ID_ky_luat = @p0 AND ID_sv = 3", id)))
                    Assert.Equal(New Date(2026, 5, 4), CDate(Scalar("SELECT Ngay_xoa FROM STU_KyLuatSinhVien WHERE ID_ky_luat = @p0", id)))

                    ' Once lifted, the same student is refused; the summary counts the decision.
                    ChonDong(grv, "So_QD", "TKL1")
                    ChonDong(CType(Member(lst, "grvDanhSachSV"), GridView), "ID_sv", 3)
                    Click(lst, "cmdDelete_QL")
                    Assert.Contains(Messages, Function(m) m.Contains("Đã xóa án kỷ luật rồi"))
                    Dim nam As String = Combo(lst, "cmbNam_hoc").Text
                    Dim th As New frmESS_TongHopKyLuat(nam)
                    th.Show()
                    Application.DoEvents()
                    Assert.True(CType(CType(Ctl(th, "grdDanhSach"), DataGridView).DataSource, DataTable).Rows.Count > 0)
                    th.Close()

                    ChonDong(grv, "So_QD", "TKL1")
                    Click(lst, "cmdDelete")
                    Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM STU_KyLuat WHERE ID_ky_luat = @p0", id)))
                    Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM STU_KyLuatSinhVien WHERE ID_ky_luat = @p0", id)))
                End Sub)
    End Sub

    <Fact>
    Public Sub DormThenOffCampusStayIsRegisteredWithItsHistoryAndList()
        Gui.Run(Sub()
                    Login("112310")
                    UDB.ExecuteP("DELETE FROM STU_NoiNgoaiTru WHERE ID_sv = 3")
                    Watch(DialogResult.OK)
                    Dim lst As New frmESS_NhapSinhVienNoiNgoaiTruList
                    lst.Show()
                    ChonLop(lst, 1)
                    Dim grv As GridView = Member(lst, "grvDanhSach")
                    ChonDong(grv, "ID_sv", 3)
                    Answer(Of frmESS_NoiTru)(Sub(f)
                                                 Click(f, "cmdSave")
                                                 SetDate(f, "dtmTu_ngay", New Date(2026, 1, 10))
                                                 Combo(f, "cmbToa_nha").SelectedIndex = 0
                                                 Combo(f, "cmbTang").SelectedIndex = 0
                                                 Combo(f, "cmbSo_phong").SelectedIndex = 0
                                                 Click(f, "cmdSave")
                                             End Sub)
                    Click(lst, "cmdIn")
                    Assert.Contains(Messages, Function(m) m.Contains("từ ngày"))
                    Assert.Equal(1, CInt(Scalar("SELECT Trang_thai FROM STU_NoiNgoaiTru WHERE ID_sv = 3")))

                    ChonDong(grv, "ID_sv", 3)
                    Answer(Of frmESS_NgoaiTru)(Sub(f)
                                                   SetDate(f, "dtmTu_ngay", New Date(2026, 3, 1))
                                                   Ctl(f, "txtDia_chi").Text = "12 Lê Lợi"
                                                   Ctl(f, "TxtTen_chu_ho").Text = "Bà Tư"
                                                   Click(f, "cmdSave")
                                               End Sub)
                    Click(lst, "cmdOut")
                    Assert.Equal(New Date(2026, 3, 1), CDate(Scalar("SELECT Den_ngay FROM STU_NoiNgoaiTru WHERE ID_sv = 3 AND Tu_ngay = '2026-01-10'")))
                    Assert.Equal(0L, CLng(Scalar("SELECT SUM(Trang_thai) FROM STU_NoiNgoaiTru WHERE ID_sv = 3")))
                    Dim dv As DataView = grv.DataSource
                    dv.RowFilter = "ID_sv = 3"
                    Assert.Equal("12 Lê Lợi", dv(0)("Noi_o"))
                    dv.RowFilter = ""

                    ' The history lists both periods; the off-campus one is edited there.
                    ChonDong(grv, "ID_sv", 3)
                    Answer(Of frmESS_NgoaiTruXemQuaTrinh)(Sub(f)
                                                              Dim q As GridView = Member(f, "grvDanhSach")
                                                              Assert.Equal(2, q.RowCount)
                                                              ChonDong(q, "Dia_chi", "12 Lê Lợi")
                                                              Answer(Of frmESS_NgoaiTruSua)(Sub(s)
                                                                                                Ctl(s, "txtDien_thoai").Text = "0909"
                                                                                                Click(s, "cmdSave")
                                                                                            End Sub)
                                                              Click(f, "cmdEdit")
                                                              f.Close()
                                                          End Sub)
                    Click(lst, "cmdView")
                    Assert.Equal("0909", Scalar("SELECT Dien_thoai FROM STU_NoiNgoaiTru WHERE ID_sv = 3 AND Tu_ngay = '2026-03-01'"))
                    Assert.True(IsDBNull(Scalar("SELECT Den_ngay FROM STU_NoiNgoaiTru WHERE ID_sv = 3 AND Tu_ngay = '2026-03-01'")))

                    CType(Ctl(lst, "ckbNgoaiTru"), CheckBox).Checked = True
                    Click(lst, "cmdPrint")
                    WaitFor(Function() Reports.Count > 0)
                    Assert.Contains("12 Lê Lợi", ReportText(Reports.Last))
                End Sub)
    End Sub

    <Fact>
    Public Sub PolicyAndAllowanceGroupsAreSetPrintedAndCleared()
        Gui.Run(Sub()
                    Login("11236")
                    UDB.ExecuteP("UPDATE STU_HoSoSinhVien SET ID_doi_tuong_TS = NULL, ID_doi_tuong_TC = NULL WHERE ID_sv IN (1, 2, 3)")
                    Watch(DialogResult.OK)
                    Dim cs As New frmESS_DoiTuongChinhSach
                    cs.Show()
                    ChonLop(cs, 1)
                    Combo(cs, "cmbID_doi_tuong").SelectedValue = 2
                    Dim dv As DataView = CType(Member(cs, "grvDanhSach"), GridView).DataSource
                    dv.RowFilter = "ID_sv = 1"
                    dv(0)("Chon") = True
                    dv.RowFilter = ""
                    Click(cs, "cmdSave")
                    Assert.Equal(2, CInt(Scalar("SELECT ID_doi_tuong_TS FROM STU_HoSoSinhVien WHERE ID_sv = 1")))
                    CType(Ctl(cs, "optXac_dinhDT"), RadioButton).Checked = True
                    Click(cs, "cmdPrint")
                    Assert.Contains("Nguyễn Minh Anh", ReportText(Reports.Last))
                    ' Only the students still without a group are listed in the other view.
                    CType(Ctl(cs, "optChua_xac_dinhDT"), RadioButton).Checked = True
                    dv = CType(Member(cs, "grvDanhSach"), GridView).DataSource
                    Assert.Equal(0, dv.Table.Select("ID_sv = 1").Length)
                    CType(Ctl(cs, "optXac_dinhDT"), RadioButton).Checked = True
                    dv = CType(Member(cs, "grvDanhSach"), GridView).DataSource
                    dv.RowFilter = "ID_sv = 1"
                    dv(0)("Chon") = True
                    dv.RowFilter = ""
                    Click(cs, "cmdDelete")
                    Assert.True(IsDBNull(Scalar("SELECT ID_doi_tuong_TS FROM STU_HoSoSinhVien WHERE ID_sv = 1")))
                    cs.Close()

                    gFunctionID = "11237"
                    Dim tc As New frmESS_DoiTuongTroCap
                    tc.Show()
                    ChonLop(tc, 1)
                    ' Saving with no group chosen is refused.
                    Combo(tc, "cmbDoi_tuong_hb").SelectedIndex = -1
                    Click(tc, "cmdSave")
                    Assert.Contains(Messages, Function(m) m.Contains("dấu đỏ"))
                    Combo(tc, "cmbDoi_tuong_hb").SelectedValue = 3
                    dv = CType(Member(tc, "grvDanhSach"), GridView).DataSource
                    dv.RowFilter = "ID_sv = 2"
                    dv(0)("Chon") = True
                    dv.RowFilter = ""
                    Click(tc, "cmdSave")
                    Assert.Equal(3, CInt(Scalar("SELECT ID_doi_tuong_TC FROM STU_HoSoSinhVien WHERE ID_sv = 2")))
                    Click(tc, "cmdPrint")
                    Assert.Contains("Trợ cấp xã hội - khuyết tật", ReportText(Reports.Last))
                End Sub)
    End Sub

    <Fact>
    Public Sub MilitaryServiceListMarksWhoHandedInTheDocument()
        Gui.Run(Sub()
                    Login("0")
                    Watch(DialogResult.OK)
                    Dim f As New frmESS_NVQS
                    f.Show()
                    Combo(f, "cmbNam_hoc").SelectedValue = 2026
                    Combo(f, "cmbKhoa").SelectedValue = 1
                    Combo(f, "cmbHe").SelectedValue = 29
                    Combo(f, "cmbLoaiGiay").SelectedValue = 1
                    Click(f, "btnTongHop")
                    WaitFor(Function() Reports.Count > 0)
                    Dim text As String = ReportText(Reports.Last)
                    Assert.Contains("Nguyễn Minh Anh", text)
                    Assert.Contains("Đã nộp", text)
                End Sub)
    End Sub

    <Fact>
    Public Sub SocialActivityIsAddedFoundEditedAndDeleted()
        Gui.Run(Sub()
                    Login("112312")
                    UDB.ExecuteP("DELETE FROM STU_HoatDongXaHoi WHERE ID_sv = 4")
                    Watch(DialogResult.OK)
                    Dim lst As New frmESS_HoatDongDoanTheXaHoiList
                    lst.Show()
                    Combo(lst, "cmbID_he").SelectedValue = 30
                    Combo(lst, "cmbID_khoa").SelectedValue = 2
                    Combo(lst, "cmbKhoa_hoc").SelectedValue = 2026
                    Combo(lst, "cmbID_Lop").SelectedValue = 2
                    Answer(Of frmESS_HoatDongDoanTheXaHoi)(Sub(f)
                                                               ' No student chosen yet: refused.
                                                               SetDate(f, "dtmNgay_thang", New Date(2026, 4, 2))
                                                               Ctl(f, "txtKet_qua").Text = "Tốt"
                                                               Click(f, "cmdSave")
                                                               Answer(Of frmESS_SearchSinhVien)(Sub(s) TimSinhVien(s, "26TC001"))
                                                               Click(f, "cmdTim_sv")
                                                               Ctl(f, "txtDiem_thuong").Text = "3"
                                                               Ctl(f, "txtNoi_dung").Text = "Mùa hè xanh"
                                                               Click(f, "cmdSave")
                                                           End Sub)
                    Click(lst, "cmdAdd")
                    Assert.Contains(Messages, Function(m) m.Contains("chưa chọn sinh viên"))
                    Assert.Equal(3, CInt(Scalar("SELECT Diem_thuong FROM STU_HoatDongXaHoi WHERE ID_sv = 4")))
                    Click(lst, "cmdSearch")
                    Dim g As DataGridView = CType(Ctl(lst, "grdDanhSachSinhVien"), DataGridView)
                    Assert.Equal(1, g.Rows.Count)
                    Assert.Equal("Mùa hè xanh", g.Rows(0).Cells("Noi_dung").Value)
                    Answer(Of frmESS_HoatDongDoanTheXaHoi)(Sub(f)
                                                               Ctl(f, "txtKet_qua").Text = "Xuất sắc"
                                                               Click(f, "cmdSave")
                                                           End Sub)
                    Click(lst, "cmdEdit")
                    Assert.Equal("Xuất sắc", Scalar("SELECT Ket_qua FROM STU_HoatDongXaHoi WHERE ID_sv = 4"))
                    Click(lst, "cmdPrint")
                    Assert.Contains("Xuất sắc", ReportText(Reports.Last))
                    Click(lst, "cmdDelete")
                    Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM STU_HoatDongXaHoi WHERE ID_sv = 4")))
                End Sub)
    End Sub

    <Fact>
    Public Sub StopStudyDecisionIsEnteredSummedUpAndLetterPrinted()
        Gui.Run(Sub()
                    Login("112391")
                    UDB.ExecuteP("DELETE FROM MARK_QuyetDinhThoiHoc WHERE So_qd LIKE 'TQD%'")
                    Watch(DialogResult.OK)
                    Dim lst As New frmESS_QuyetDinhThoiHocList
                    lst.Show()
                    Click(lst, "cmdAdd")
                    Click(lst, "cmdSave")
                    Assert.Contains(Messages, Function(m) m.Contains("chưa chọn sinh viên"))
                    Answer(Of frmESS_SearchSinhVien)(Sub(s) TimSinhVien(s, "26TC002"))
                    Click(lst, "cmdTim_sv")
                    Ctl(lst, "txtSo_qd").Text = "TQD1"
                    SetDate(lst, "dtmNgay_qd", New Date(2026, 5, 20))
                    Combo(lst, "cmbLoai_qd").SelectedValue = 2
                    Ctl(lst, "txtLy_do").Text = "Nghỉ học quá hạn"
                    Click(lst, "cmdSave")
                    Assert.Equal(2, CInt(Scalar("SELECT Loai_qd FROM MARK_QuyetDinhThoiHoc WHERE So_qd = 'TQD1' AND ID_sv = 5")))
                    Dim g As DataGridView = CType(Ctl(lst, "grdDanhSach"), DataGridView)
                    Dim row As DataGridViewRow = g.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("So_qd").Value.ToString = "TQD1")
                    g.ClearSelection()
                    row.Selected = True
                    Click(lst, "cmdPrint")
                    Assert.Contains("Sơn Thị Sa Rây", ReportText(Reports.Last))
                    Dim nam As String = Combo(lst, "cmbNam_hoc").Text
                    lst.Close()

                    ' The summary screen finds it by time and counts it as "Xóa tên" for its faculty.
                    Dim th As New frmTongHopQuyetDinhThoiHoc
                    th.Show()
                    Combo(th, "cbxNamHoc").SelectedValue = nam
                    Combo(th, "cbxHinhThuc").SelectedIndex = 3
                    CType(Ctl(th, "dtpTuNgay"), DateTimePicker).Value = New Date(2026, 5, 1)
                    CType(Ctl(th, "dtpDenNgay"), DateTimePicker).Value = New Date(2026, 5, 31)
                    Click(th, "btnTongHop")
                    Dim dv As DataView = CType(Member(th, "grvDanhSach"), GridView).DataSource
                    Assert.Contains(dv.Cast(Of DataRowView), Function(r) r("So_qd").ToString = "TQD1" AndAlso r("Trang_thai_bao_luu").ToString = "Xóa tên")
                    Click(th, "btnInDS")
                    Assert.Contains("TQD1", ReportText(Reports.Last))
                    Combo(th, "cbxHinhThuc").SelectedIndex = 4
                    CType(Ctl(th, "dtpTuNgay"), DateTimePicker).Value = New Date(2026, 5, 1)
                    CType(Ctl(th, "dtpDenNgay"), DateTimePicker).Value = New Date(2026, 5, 31)
                    Click(th, "btnThongKeDL")
                    Assert.Equal(1, CType(Reports.Last.DataSource, DataView).Cast(Of DataRowView).Where(Function(r) CInt(r("ID_khoa")) = 2).Sum(Function(r) CInt(r("Xoa_ten"))))
                End Sub)
    End Sub

    <Fact>
    Public Sub LoanCertificateIsNumberedAndPrintedForTheTickedStudents()
        Gui.Run(Sub()
                    Login("112317")
                    UDB.ExecuteP("DELETE FROM STU_VayVonNganHang WHERE ID_sv = 2")
                    Watch(DialogResult.OK)
                    Dim f As New frmESS_DanhSachVayVonNganHang
                    f.Show()
                    ChonLop(f, 1)
                    Click(f, "cmdPrint")
                    Assert.Contains(Messages, Function(m) m.Contains("chưa chọn sinh viên"))
                    Dim dv As DataView = CType(Ctl(f, "grdDanhSach"), DataGridView).DataSource
                    dv.Cast(Of DataRowView).First(Function(r) CInt(r("ID_sv")) = 2)("Chon") = True
                    Click(f, "cmdPrint")
                    Dim so As Integer = CInt(Scalar("SELECT So FROM STU_VayVonNganHang WHERE ID_sv = 2"))
                    ' The certificate carries its number (the layout keeps the number label hidden).
                    Assert.Equal(so & "/" & Today.Year, CType(Reports.Last.DataSource, DataView)(0)("Ma_so"))
                    Assert.Contains("Trần Thị Bích Ngọc", ReportText(Reports.Last))
                End Sub)
    End Sub

    <Fact>
    Public Sub EmulationTitleOfAStudentIsSavedAndListed()
        Gui.Run(Sub()
                    Login("11254")
                    UDB.ExecuteP("DELETE FROM STU_DanhHieuThiDua WHERE Danh_hieu LIKE 'TDH%'")
                    Watch(DialogResult.OK)
                    Dim f As New frmESS_DanhHieuThiDuaCaNhan
                    f.Show()
                    Click(f, "cmdSave")
                    Assert.Contains(Messages, Function(m) m.Contains("chưa chọn sinh viên"))
                    Answer(Of frmESS_SearchSinhVien)(Sub(s) TimSinhVien(s, "26CD002"))
                    Click(f, "cmdTim_sv")
                    Ctl(f, "txtDanh_hieu").Text = "TDH Sinh viên 5 tốt"
                    Click(f, "cmdSave")
                    Dim g As DataGridView = CType(Ctl(f, "grdDanhSach"), DataGridView)
                    Assert.Contains(g.Rows.Cast(Of DataGridViewRow), Function(r) r.Cells("Danh_hieu").Value.ToString = "TDH Sinh viên 5 tốt" AndAlso r.Cells("Ma_sv").Value.ToString = "26CD002")
                End Sub)
    End Sub
    <Fact>
    Public Sub DormRoomIsAddedUnderItsBuildingAndFloor()
        Gui.Run(Sub()
                    Login("112023")
                    UDB.ExecuteP("DELETE FROM STU_PhongKyTucXa WHERE So_phong_KTX LIKE 'T9%'")
                    Watch(DialogResult.OK)
                    Dim lst As New frmESS_PhongHocList
                    lst.Show()
                    Answer(Of frmESS_PhongHoc)(Sub(f)
                                                   Click(f, "cmdSave")
                                                   Combo(f, "cmbNha").SelectedValue = 2
                                                   Combo(f, "cmbTang").SelectedValue = 3
                                                   Ctl(f, "txtSo_phong").Text = "T901"
                                                   Ctl(f, "txtSuc_chua").Text = "6"
                                                   Click(f, "cmdSave")
                                               End Sub)
                    Click(lst, "cmdAdd")
                    Assert.Contains(Messages, Function(m) m.Contains("Bạn phải"))
                    Assert.Equal(6, CInt(Scalar("SELECT Suc_chua FROM STU_PhongKyTucXa WHERE So_phong_KTX = 'T901' AND ID_nha_KTX = 2 AND ID_tang_KTX = 3")))
                    Dim dv As DataView = CType(Member(lst, "grvDanhSach"), GridView).DataSource
                    Assert.Contains(dv.Cast(Of DataRowView), Function(r) r("so_phong_ktx").ToString = "T901")

                    ' Another room of the floor is not renamed to T901.
                    Answer(Of frmESS_PhongHoc)(Sub(f)
                                                   Combo(f, "cmbNha").SelectedValue = 2
                                                   Combo(f, "cmbTang").SelectedValue = 3
                                                   Ctl(f, "txtSo_phong").Text = "T902"
                                                   Ctl(f, "txtSuc_chua").Text = "4"
                                                   Click(f, "cmdSave")
                                               End Sub)
                    Click(lst, "cmdAdd")
                    ChonDong(CType(Member(lst, "grvDanhSach"), GridView), "so_phong_ktx", "T902")
                    Answer(Of frmESS_PhongHoc)(Sub(f)
                                                   Answer(Of frmESS_PhongHoc)(Sub(again) Click(again, "cmdClose"))
                                                   Ctl(f, "txtSo_phong").Text = "T901"
                                                   Click(f, "cmdSave")
                                               End Sub)
                    Click(lst, "cmdEdit")
                    Assert.Contains(Messages, Function(m) m.Contains("đã tồn tại"))
                    Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM STU_PhongKyTucXa WHERE So_phong_KTX = 'T901'")))
                End Sub)
    End Sub

    <Fact>
    Public Sub MenuOpensTheAffairsScreens()
        Gui.Run(Sub()
                    Dim main As frmESS_Main = MainTests.OpenMain()
                    Dim screens As New Dictionary(Of String, Type) From {
                        {"Khen thưởng", GetType(frmESS_KhenThuongList)}, {"Kỷ luật", GetType(frmESS_KyLuatList)},
                        {"QĐ thôi học", GetType(frmESS_QuyetDinhThoiHocList)}, {"Quyết định thôi học tổng hợp", GetType(frmTongHopQuyetDinhThoiHoc)},
                        {"Nhập sinh viên nội trú, ngoại trú", GetType(frmESS_NhapSinhVienNoiNgoaiTruList)}, {"Hoạt động đoàn thể xã hội", GetType(frmESS_HoatDongDoanTheXaHoiList)},
                        {"Quản lý đối tượng chính sách", GetType(frmESS_DoiTuongChinhSach)}, {"Quản lý đối tượng trợ cấp", GetType(frmESS_DoiTuongTroCap)},
                        {"Danh sách vay vốn ngân hàng", GetType(frmESS_DanhSachVayVonNganHang)}, {"Danh hiệu thi đua cá nhân", GetType(frmESS_DanhHieuThiDuaCaNhan)},
                        {"Danh hiệu thi đua tập thể", GetType(frmESS_DanhHieuThiDuaTapThe)}, {"Danh hiệu thi đua cá nhân năm học", GetType(frmESS_DanhHieuThiDuaCaNhanNamHoc)},
                        {"Thống kê sinh viên bị kỷ luật", GetType(frmESS_ThongKeKyLuat)}, {"Thống kê sinh viên khen thưởng", GetType(frmESS_ThongKeKhenThuong)}}
                    For Each kv In screens
                        Dim frm As Form = MainTests.OpenScreen(main, kv.Key)
                        Assert.IsType(kv.Value, frm)
                        frm.Close()
                        Application.DoEvents()
                    Next
                End Sub)
    End Sub

    <Fact>
    Public Sub AddOnADecisionOrTitleScreenWithARowShownAddsANewOne()
        Gui.Run(Sub()
                    Dim main As frmESS_Main = MainTests.OpenMain()
                    ' The rows added here would change what other tests find on these screens.
                    Dim clear As Action = Sub()
                                              UDB.ExecuteP("DELETE FROM MARK_QuyetDinhThoiHoc WHERE So_qd LIKE 'TTM%'")
                                              UDB.ExecuteP("DELETE FROM STU_DanhHieuThiDua WHERE Danh_hieu LIKE 'TTM%'")
                                          End Sub
                    clear()
                    Watch(DialogResult.OK)
                    ' Each screen: Thêm, a student (or class), Lưu, twice; the second Thêm has a row shown.
                    For Each caption As String In {"QĐ thôi học", "Danh hiệu thi đua cá nhân", "Danh hiệu thi đua tập thể", "Danh hiệu thi đua cá nhân năm học"}
                        Dim f As Form = MainTests.OpenScreen(main, caption)
                        For Each i As Integer In {2, 3}
                            Click(f, "cmdAdd")
                            If caption.Contains("tập thể") Then
                                Combo(f, "cmbID_lop").SelectedValue = i
                            Else
                                Answer(Of frmESS_SearchSinhVien)(Sub(s) TimSinhVien(s, "26CD00" & i))
                                Click(f, "cmdTim_sv")
                            End If
                            Ctl(f, If(caption = "QĐ thôi học", "txtSo_qd", "txtDanh_hieu")).Text = "TTM" & i
                            Click(f, "cmdSave")
                        Next
                        f.Close()
                        Application.DoEvents()
                    Next
                    Assert.Equal(2L, CLng(Scalar("SELECT COUNT(*) FROM MARK_QuyetDinhThoiHoc WHERE So_qd LIKE 'TTM%'")))
                    Assert.Equal(6L, CLng(Scalar("SELECT COUNT(*) FROM STU_DanhHieuThiDua WHERE Danh_hieu LIKE 'TTM%'")))

                    ' A chosen row is still edited.
                    Dim q As Form = MainTests.OpenScreen(main, "QĐ thôi học")
                    Dim g As DataGridView = CType(Ctl(q, "grdDanhSach"), DataGridView)
                    g.CurrentCell = g.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("So_qd").Value.ToString = "TTM2").Cells("So_qd")
                    Ctl(q, "txtSo_qd").Text = "TTM4"
                    Click(q, "cmdSave")
                    Assert.Equal(2, CInt(Scalar("SELECT ID_sv FROM MARK_QuyetDinhThoiHoc WHERE So_qd = 'TTM4'")))
                    Assert.Equal(2L, CLng(Scalar("SELECT COUNT(*) FROM MARK_QuyetDinhThoiHoc WHERE So_qd LIKE 'TTM%'")))
                    clear()
                End Sub)
    End Sub

    <Fact>
    Public Sub StatisticsAndTitleScreensOpenTheirOwnTabs()
        Gui.Run(Sub()
                    Dim main As frmESS_Main = MainTests.OpenMain()
                    Dim kl As Form = MainTests.OpenScreen(main, "Thống kê sinh viên bị kỷ luật")
                    Assert.IsType(Of frmESS_ThongKeKhenThuong)(MainTests.OpenScreen(main, "Thống kê sinh viên khen thưởng"))
                    Assert.Same(kl, MainTests.OpenScreen(main, "Thống kê sinh viên bị kỷ luật"))
                    Assert.Equal(2, main.MdiChildren.Length)
                    ' So do the title screens built on one class.
                    MainTests.OpenScreen(main, "Danh hiệu thi đua cá nhân")
                    Assert.IsType(Of frmESS_DanhHieuThiDuaTapThe)(MainTests.OpenScreen(main, "Danh hiệu thi đua tập thể"))
                End Sub)
    End Sub

    <Fact>
    Public Sub DisciplineDialogShowsAllItsButtons()
        Gui.Run(Sub()
                    Dim main As frmESS_Main = MainTests.OpenMain()
                    Dim lst As Form = MainTests.OpenScreen(main, "Kỷ luật")
                    Watch(DialogResult.OK)
                    ' The buttons lying outside the dialog or under another control.
                    Dim hidden As List(Of String) = Nothing
                    Answer(Of frmESS_KyLuat)(Sub(f)
                                                 hidden = f.Controls.OfType(Of Button).Where(Function(b) Not f.ClientRectangle.Contains(b.Bounds) OrElse
                                                     f.Controls.Cast(Of Control).Any(Function(c) c IsNot b AndAlso c.Bounds.IntersectsWith(b.Bounds))).Select(Function(b) b.Text).ToList
                                                 f.Close()
                                             End Sub)
                    Click(lst, "cmdAdd")
                    Assert.Empty(hidden)
                End Sub)
    End Sub
End Class
