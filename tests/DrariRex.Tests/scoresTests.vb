Imports System.Reflection
Imports DrariRex
Imports ESS.Machine
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid.Views.Grid

''' <summary>Conduct scores and scholarships.</summary>
Public Class scoresTests
    ' Types a conduct score into the entry grid for the student.
    Private Shared Sub NhapDiem(ByVal f As Form, ByVal Ma_sv As String, ByVal diem As String)
        Dim g As DataGridView = CType(Ctl(f, "grdDanhSach"), DataGridView)
        Dim row As DataGridViewRow = g.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("colMa_sv").Value.ToString = Ma_sv)
        g.CurrentCell = row.Cells("colDiem")
        g.BeginEdit(True)
        g.EditingControl.Text = diem
        g.EndEdit()
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub TermConductIsEnteredSummedUpPrintedAndExported()
        Gui.Run(Sub()
                    Login("112311")
                    UDB.ExecuteP("DELETE FROM MARK_DiemRenLuyen WHERE ID_sv IN (1, 2, 3)")
                    Watch()
                    Dim f As New frmESS_DiemRenLuyen
                    f.Show()
                    Combo(f, "cmbHoc_ky").SelectedValue = 1
                    Combo(f, "cmbNam_hoc").SelectedValue = "2026-2027"
                    ChonLop(f, "trvLop", 1)
                    ' A score out of 0..100 is refused and nothing is stored.
                    NhapDiem(f, "26CD001", "120")
                    Click(f, "cmdSave")
                    Assert.Contains(Messages, Function(m) m.Contains("từ 0 đến 100"))
                    Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM MARK_DiemRenLuyen WHERE ID_sv IN (1, 2, 3)")))
                    NhapDiem(f, "26CD001", "92")
                    NhapDiem(f, "26CD002", "81")
                    NhapDiem(f, "26CD003", "45")
                    Click(f, "cmdSave")
                    Assert.Equal(92.0, CDbl(Scalar("SELECT Diem FROM MARK_DiemRenLuyen WHERE ID_sv = 1 AND Hoc_ky = 1 AND Nam_hoc = '2026-2027'")))
                    Assert.Equal(3, CInt(Scalar("SELECT COUNT(*) FROM MARK_DiemRenLuyen WHERE ID_sv IN (1, 2, 3)")))
                    f.Close()

                    ' The term summary lists them with their band, prints and exports.
                    gFunctionID = "11251"
                    Dim k As New frmESS_DiemRenLuyenKy
                    k.Show()
                    Combo(k, "cmbHoc_ky").SelectedValue = 1
                    Combo(k, "cmbNam_hoc").SelectedValue = "2026-2027"
                    ChonLop(k, "trvLop", 1)
                    Click(k, "cmdTongHop")
                    Dim dv As DataView = CType(Member(k, "grvDanhSach"), GridView).DataSource
                    Assert.Equal(3, dv.Count)
                    Assert.Equal("Xuất sắc", dv.Cast(Of DataRowView).First(Function(r) r("Ma_sv").ToString = "26CD001")("Xep_loai"))
                    Assert.Equal("Yếu", dv.Cast(Of DataRowView).First(Function(r) r("Ma_sv").ToString = "26CD003")("Xep_loai"))
                    Click(k, "cmdPrint")
                    WaitFor(Function() Reports.Count > 0)
                    Assert.Contains("Nguyễn Minh Anh", ReportText(Reports.Last))
                    ' Per class of a level: CD26CNTT1 has one student in each of XS, Tốt and Yếu.
                    Combo(k, "cbxHe").SelectedValue = 29
                    Click(k, "btnTongHopTT")
                    WaitFor(Function() Reports.Count > 1)
                    Dim byClass As DataView = CType(Reports.Last.DataSource, DataView)
                    Dim cls As DataRowView = byClass.Cast(Of DataRowView).First(Function(r) r("Ma_lop").ToString = "CD26CNTT1")
                    Assert.Equal(3, CInt(cls("So_luong")))
                    Assert.Equal(1, CInt(cls("SX")))
                    Assert.Equal(1, CInt(cls("Tot")))
                    Assert.Equal(1, CInt(cls("Yeu")))
                End Sub)
    End Sub
    <Fact>
    Public Sub CourseConductIsSummedUpAndTheStudentSheetPrinted()
        Gui.Run(Sub()
                    Login("112311")
                    UDB.ExecuteP("DELETE FROM MARK_DiemRenLuyen WHERE ID_sv IN (6, 7) AND Nam_hoc = '2026-2027'")
                    Watch()
                    ' A score of the second school year of the course, entered on the entry screen.
                    Dim f As New frmESS_DiemRenLuyen
                    f.Show()
                    Combo(f, "cmbHoc_ky").SelectedValue = 1
                    Combo(f, "cmbNam_hoc").SelectedValue = "2026-2027"
                    ChonLop(f, "trvLop", 3)
                    NhapDiem(f, "25CN001", "70")
                    Click(f, "cmdSave")
                    f.Close()

                    gFunctionID = "11253"
                    Dim k As New frmESS_DiemRenLuyenToanKhoa
                    k.Show()
                    Click(k, "cmdPrint")
                    Assert.Empty(Reports)
                    ChonLop(k, "trvLop", 3)
                    Click(k, "cmdTongHop")
                    Dim view As GridView = CType(Member(k, "grvDanhSach"), GridView)
                    Dim dv As DataView = view.DataSource
                    Dim sv As DataRowView = dv.Cast(Of DataRowView).First(Function(r) r("Ma_sv").ToString = "25CN001")
                    Assert.Equal(86.5, CDbl(sv("Tong_diem_nam1")))
                    Assert.Equal(70.0, CDbl(sv("Tong_diem_nam2")))
                    Assert.Equal(78.25, CDbl(sv("Tong_diem")))
                    Assert.Equal("Khá", sv("Xep_loai"))
                    Click(k, "cmdPrint")
                    WaitFor(Function() Reports.Count > 0)
                    Assert.Contains("Võ Thanh Tùng", ReportText(Reports.Last))
                    ' The sheet of the focused student: one row per school year of the course.
                    Dim grid As DataGridView = view.GridControl.Controls.OfType(Of DataGridView).First
                    grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow).First(Function(r) CType(r.DataBoundItem, DataRowView)("Ma_sv").ToString = "25CN001").Cells.Cast(Of DataGridViewCell).First(Function(c) c.Visible)
                    Application.DoEvents()
                    Click(k, "btnRLToanKhoa")
                    WaitFor(Function() Reports.Count > 1)
                    Dim sheet As DataTable = CType(Reports.Last.DataSource, DataTable)
                    Assert.Equal(3, sheet.Rows.Count)
                    Assert.Equal(70.0, CDbl(sheet.Rows(1)("Diem_HK1")))
                    Assert.Contains("Võ Thanh Tùng", ReportText(Reports.Last))
                End Sub)
    End Sub

    <Fact>
    Public Sub YearConductAndConductStatisticsArePrinted()
        Gui.Run(Sub()
                    Login("11252")
                    Watch()
                    Dim f As New frmESS_DiemRenLuyenNam
                    f.Show()
                    Combo(f, "cmbNam_hoc").SelectedValue = "2025-2026"
                    ChonLop(f, "trvLop", 3)
                    Click(f, "cmdTongHop")
                    Dim dt As DataTable = CType(Ctl(f, "grdDanhSach"), DataGridView).DataSource
                    Dim huy As DataRow = dt.Select("Ma_sv = '25CN002'")(0)
                    Assert.Equal(68.5, CDbl(huy("Tong_diem")))
                    Click(f, "cmdPrint")
                    WaitFor(Function() Reports.Count > 0)
                    Dim pct As DataTable = CType(Reports.Last.DataSource, DataTable)
                    ' Term 2: one student Tốt (88), one TB khá (65).
                    Assert.Equal(1, CInt(pct.Rows(1)("SL_2")))
                    Assert.Equal(50.0, CDbl(pct.Rows(1)("XL_4")))
                    Click(f, "cmdPrintThu")
                    Assert.Contains(Messages, Function(m) m.Contains("chưa chọn sinh viên"))
                    huy("Chon") = True
                    Click(f, "cmdPrintThu")
                    WaitFor(Function() Reports.Count > 1)
                    Assert.Contains("Đặng Quốc Huy", ReportText(Reports.Last))
                    f.Close()

                    gFunctionID = "11250"
                    Dim t As New frmESS_ThongKeHTRenLuyen
                    t.Show()
                    Combo(t, "cmbHoc_ky").SelectedValue = 2
                    Combo(t, "cmbNam_hoc").SelectedValue = "2025-2026"
                    Click(t, "cmdTongHop")
                    Dim st As DataTable = CType(Ctl(t, "grdDanhSach"), DataGridView).DataSource
                    Dim dien As DataRow = st.Select("Ten_nganh = 'Điện công nghiệp'")(0)
                    Assert.Equal(2, CInt(dien("TongSV_Nganh")))
                    Assert.Equal(1, CInt(dien("TongSV_TBK")))
                    Click(t, "cmdPrint")
                    WaitFor(Function() Reports.Count > 2)
                    Assert.Contains("Điện công nghiệp", ReportText(Reports.Last))
                End Sub)
    End Sub

    ' Runs the handler of a bar menu item of the screen, as a click on the item does.
    Private Shared Sub ItemClick(ByVal f As Form, ByVal item As String)
        f.GetType.GetMethod(item & "_ItemClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, New Object() {Nothing, Nothing})
        Application.DoEvents()
    End Sub

    ' Marks of the term 2 of 2025-2026 for the students of CN25DCN1 and TC25DUOC1: the grades come
    ' from the training department's programme, which has no screen here.
    Private Shared Sub NhapDiemHocTap()
        UDB.ExecuteP("DELETE FROM MARK_Diem WHERE ID_mon = 9001; DELETE FROM PLAN_ChuongTrinhDaoTaoChiTiet WHERE ID_mon = 9001; DELETE FROM MARK_MonHoc WHERE ID_mon = 9001;" &
                     " INSERT INTO MARK_MonHoc (ID_mon, Ky_hieu, Ten_mon) VALUES (9001, 'TMH', 'Môn thử');" &
                     " INSERT INTO PLAN_ChuongTrinhDaoTaoChiTiet (ID_dt, ID_mon, Ky_thu, So_hoc_trinh) VALUES (3, 9001, 2, 3), (4, 9001, 2, 3);" &
                     " INSERT INTO MARK_Diem (ID_sv, ID_mon, Hoc_ky, Nam_hoc, ID_thanh_phan, Diem) VALUES" &
                     " (6, 9001, 2, '2025-2026', 0, 9.5), (6, 9001, 2, '2025-2026', 1, 9), (6, 9001, 2, '2025-2026', 2, 9)," &
                     " (7, 9001, 2, '2025-2026', 0, 7.5), (8, 9001, 2, '2025-2026', 0, 9)")
    End Sub

    <Fact>
    Public Sub FundIsEnteredAndTheScholarshipRunPaysWithinItsBudget()
        Gui.Run(Sub()
                    Login("531")
                    NhapDiemHocTap()
                    For Each id As Object In UDB.SelectTableP("SELECT ID_hb FROM STU_QuyHocBong WHERE ID_hb <> 1").Rows.Cast(Of DataRow).Select(Function(r) r(0))
                        Call New ESS.BLL.Bussines.QuyHocBong_Bussines().Delete_QuyHocBong(CInt(id))
                    Next
                    Watch()
                    ' The fund: 11,000,000 for the two classes.
                    Dim q As New frmESS_QuyHocBongList
                    q.Show()
                    Combo(q, "cmbHoc_ky").SelectedValue = 2
                    Combo(q, "cmbNam_hoc").SelectedValue = "2025-2026"
                    Click(q, "cmdAdd")
                    Click(q, "cmdSave")
                    Assert.Contains(Messages, Function(m) m.Contains("dấu đỏ"))
                    Combo(q, "cmbID_quy").SelectedValue = 1
                    Combo(q, "cmbID_nganh").SelectedValue = 4
                    Ctl(q, "txtTu_khoa").Text = "2025"
                    Ctl(q, "txtSotien_ngansach").Text = "11000000"
                    Ctl(q, "txtSo_tien_xuat_sac").Text = "1200000"
                    Ctl(q, "txtSo_tien_gioi").Text = "1000000"
                    Ctl(q, "txtSo_tien_kha").Text = "800000"
                    Dim clb As CheckedListBox = CType(Ctl(q, "clbLop"), CheckedListBox)
                    For i As Integer = 0 To clb.Items.Count - 1
                        clb.SetItemChecked(i, {"3", "4"}.Contains(CType(clb.Items(i), DataRowView)("ID_lop").ToString))
                    Next
                    Click(q, "cmdSave")
                    Dim ID_hb As Integer = CInt(Scalar("SELECT MAX(ID_hb) FROM STU_QuyHocBong"))
                    Assert.NotEqual(1, ID_hb)
                    Assert.Equal({"3", "4"}, Scalar("SELECT ID_lops FROM STU_QuyHocBong WHERE ID_hb = @p0", ID_hb).ToString.Split(","c).OrderBy(Function(x) x).ToArray)
                    q.Close()

                    gFunctionID = "534"
                    Dim f As New frmEDU_XetHocBong
                    f.Show()
                    Combo(f, "cmbHoc_ky").SelectedValue = 2
                    Combo(f, "cmbNam_hoc").SelectedValue = "2025-2026"
                    Combo(f, "cmbID_quy_hb").SelectedValue = ID_hb
                    Application.DoEvents()
                    Assert.Equal("11,000,000", Ctl(f, "lbTongTienPB").Text)
                    ' A credit count that is not a number stops the run.
                    Ctl(f, "txtSo_tc").Text = ""
                    Click(f, "cmdProcess")
                    Assert.Contains(Messages, Function(m) m.Contains("Số tín chỉ không hợp lệ"))
                    Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM STU_DanhSachHocBong WHERE ID_phan_bo = @p0", ID_hb)))
                    Ctl(f, "txtSo_tc").Text = "0"
                    Click(f, "cmdProcess")
                    ' Giỏi (9.4, conduct Tốt) takes 5,000,000 first; Xuất sắc (9.0, conduct 93) then
                    ' exactly fits the 6,000,000 left; the disciplined student gets nothing.
                    Assert.Equal(5000000, CInt(Scalar("SELECT So_tien_hoc_bong FROM STU_DanhSachHocBong WHERE ID_phan_bo = @p0 AND ID_sv = 6 AND Dat_hb = 1", ID_hb)))
                    Assert.Equal(6000000, CInt(Scalar("SELECT So_tien_hoc_bong FROM STU_DanhSachHocBong WHERE ID_phan_bo = @p0 AND ID_sv = 8 AND Dat_hb = 1", ID_hb)))
                    Assert.Equal(0, CInt(Scalar("SELECT ID_xep_loai_hb FROM STU_DanhSachHocBong WHERE ID_phan_bo = @p0 AND ID_sv = 7", ID_hb)))
                    Assert.Equal(11000000, CInt(Scalar("SELECT Tong_chi FROM STU_QuyHocBongKetQua WHERE ID_hb = @p0", ID_hb)))
                    Dim g As DataGridView = CType(Ctl(f, "grdView"), DataGridView)
                    Assert.Equal(2, g.Rows.Count)
                    Assert.Equal("1", Ctl(f, "lbSoXS").Text)
                    CType(Ctl(f, "optChua_xet"), RadioButton).Checked = True
                    Assert.Equal("Đặng Quốc Huy", g.Rows(0).Cells("Ho_ten").Value)
                    CType(Ctl(f, "opt_DuDK"), RadioButton).Checked = True
                    Assert.Equal(2, g.Rows.Count)
                    Click(f, "btnPrintAll")
                    WaitFor(Function() Reports.Count > 0)
                    Dim txt As String = ReportText(Reports.Last)
                    Assert.Contains("Huỳnh Ngọc Hân", txt)
                    Assert.Contains("HỌC KỲ 2 NĂM HỌC 2025-2026", txt)
                End Sub)
    End Sub

    <Fact>
    Public Sub ScholarshipListIsBuiltGivenAmountsAndPrinted()
        Gui.Run(Sub()
                    Login("535")
                    NhapDiemHocTap()
                    UDB.ExecuteP("DELETE FROM STU_Hoc_bong WHERE ID_sv IN (6, 7); INSERT INTO STU_Hoc_bong (ID_sv, Hoc_ky, Nam_hoc, ID_kkht, So_tien) VALUES (6, 1, '2025-2026', 4, 3000000)")
                    Watch()
                    Dim f As New frmESS_QuanLyHocBong
                    f.Show()
                    ' Nothing listed yet: removing does nothing.
                    Click(f, "btnRemove")
                    Combo(f, "cmbHoc_ky").SelectedValue = 2
                    Combo(f, "cmbNam_hoc").SelectedValue = "2025-2026"
                    ChonLop(f, "TreeViewLop1", 3)
                    Click(f, "cmdAdd")
                    Dim view As GridView = CType(Member(f, "grvDanhSach"), GridView)
                    Dim dv As DataView = view.DataSource
                    Dim tung As DataRowView = dv.Cast(Of DataRowView).First(Function(r) r("Ma_sv").ToString = "25CN001")
                    Assert.Equal(9.4, CDbl(tung("TBCHT")))
                    Assert.Equal(88.0, CDbl(tung("TBC_RL")))
                    Assert.Equal(9.4, CDbl(tung("M9001")))
                    Assert.Equal(9.5, CDbl(tung("T9001Thi")))
                    Assert.Equal("Xuất sắc", tung("Xep_loai"))
                    ' The ticked student gets the type chosen in the dialog.
                    tung("Du_dieu_kien") = True
                    Answer(Of frmESS_ChonLoaiHB)(Sub(d)
                                                    CType(Ctl(d, "ComboBox1"), ComboBox).SelectedValue = 2
                                                    Click(d, "btnCapNhatTT")
                                                End Sub)
                    Click(f, "btnCapNhatTT")
                    Assert.Equal(2, CInt(Scalar("SELECT ID_kkht FROM STU_Hoc_bong WHERE ID_sv = 6 AND Hoc_ky = 2 AND Nam_hoc = '2025-2026'")))
                    dv = view.DataSource
                    Assert.Equal("Học bổng loại Giỏi", dv.Cast(Of DataRowView).First(Function(r) r("Ma_sv").ToString = "25CN001")("Loai_hoc_bong"))

                    ' A monthly amount for the ticked student is stored as four months, for that term only.
                    Answer(Of frmESS_DanhSachHB)(Sub(d)
                                                    Combo(d, "cmbHoc_ky").SelectedValue = 2
                                                    Combo(d, "cmbNam_hoc").SelectedValue = "2025-2026"
                                                    Dim lst As DataView = CType(Member(d, "grvDanhSach"), GridView).DataSource
                                                    lst.Cast(Of DataRowView).First(Function(r) CInt(r("ID_sv")) = 6)("Chon") = True
                                                    Ctl(d, "TextBox1").Text = "1000000"
                                                    Click(d, "btnAll")
                                                    d.Close()
                                                End Sub)
                    Click(f, "btnGanSoTien")
                    Assert.Equal(4000000, CInt(Scalar("SELECT So_tien FROM STU_Hoc_bong WHERE ID_sv = 6 AND Hoc_ky = 2 AND Nam_hoc = '2025-2026'")))
                    Assert.Equal(3000000, CInt(Scalar("SELECT So_tien FROM STU_Hoc_bong WHERE ID_sv = 6 AND Hoc_ky = 1 AND Nam_hoc = '2025-2026'")))

                    ItemClick(f, "btnTongHopToanTruong")
                    WaitFor(Function() Reports.Count > 0)
                    Assert.Contains("Võ Thanh Tùng", ReportText(Reports.Last))
                    ItemClick(f, "btnTonghop")
                    WaitFor(Function() Reports.Count > 1)
                    Dim khoa As DataRowView = CType(Reports.Last.DataSource, DataView).Cast(Of DataRowView).First(Function(r) r("Ten_khoa").ToString = "Khoa Điện - Điện tử")
                    Assert.Equal(1, CInt(khoa("Gioi")))
                    ItemClick(f, "btnTongHopKhoa")
                    WaitFor(Function() Reports.Count > 2)
                    Assert.Contains("Khoa Dược", ReportText(Reports.Last))

                    ' Removing the ticked student takes his scholarship of the term away.
                    dv = view.DataSource
                    dv.Cast(Of DataRowView).First(Function(r) r("Ma_sv").ToString = "25CN001")("Du_dieu_kien") = True
                    Click(f, "btnRemove")
                    Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM STU_Hoc_bong WHERE ID_sv = 6 AND Hoc_ky = 2 AND Nam_hoc = '2025-2026'")))
                End Sub)
    End Sub

    <Fact>
    Public Sub AllowanceListIsMadeForAGroupAndItsAmountsSet()
        Gui.Run(Sub()
                    Login("522")
                    UDB.ExecuteP("DELETE FROM STU_Hoc_bong WHERE ID_sv = 5")
                    Watch()
                    ' The student's allowance group, on the scholarship-group screen.
                    Dim tc As New frmESS_DoiTuongHocBong
                    tc.Show()
                    ChonLop(tc, "trvLop", 2)
                    Combo(tc, "cmbDoi_tuong_hb").SelectedValue = 1
                    Dim dv As DataView = CType(Member(tc, "grvDanhSach"), GridView).DataSource
                    dv.Table.Select("ID_sv = 5")(0)("Chon") = True
                    Click(tc, "cmdSave")
                    Assert.Equal(1, CInt(Scalar("SELECT ID_doi_tuong_TC FROM STU_HoSoSinhVien WHERE ID_sv = 5")))
                    tc.Close()

                    gFunctionID = "533"
                    Dim f As New frmESS_LapDanhSachTroCapHocBong
                    f.Show()
                    Combo(f, "cmbHoc_ky").SelectedValue = 1
                    Combo(f, "cmbNam_hoc").SelectedValue = "2026-2027"
                    ChonLop(f, "trvLop", 2)
                    Click(f, "cmdSave")
                    Assert.Contains(Messages, Function(m) m.Contains("chưa chọn sinh viên"))
                    Dim dt As DataTable = CType(Ctl(f, "grdDanhSach"), DataGridView).DataSource
                    dt.Select("ID_sv = 5")(0)("Chon") = True
                    Click(f, "cmdSave")
                    Assert.Equal(7, CInt(Scalar("SELECT ID_kkht FROM STU_Hoc_bong WHERE ID_sv = 5 AND Hoc_ky = 1 AND Nam_hoc = '2026-2027'")))
                    dt = CType(Ctl(f, "grdDanhSach"), DataGridView).DataSource
                    Assert.True(CBool(dt.Select("ID_sv = 5")(0)("Da_lap")))

                    ' The amount screen computes the group's fixed allowance and stores it.
                    Answer(Of frmESS_DanhSachHB)(Sub(d)
                                                    Combo(d, "cmbHoc_ky").SelectedValue = 1
                                                    Combo(d, "cmbNam_hoc").SelectedValue = "2026-2027"
                                                    Dim lst As DataView = CType(Member(d, "grvDanhSach"), GridView).DataSource
                                                    lst.Cast(Of DataRowView).First(Function(r) CInt(r("ID_sv")) = 5)("Chon") = True
                                                    Click(d, "btnAuto")
                                                    Click(d, "btnCapNhat")
                                                    d.Close()
                                                End Sub)
                    Click(f, "cmdGanSoTien")
                    Assert.Equal(140000, CInt(Scalar("SELECT So_tien FROM STU_Hoc_bong WHERE ID_sv = 5 AND Hoc_ky = 1 AND Nam_hoc = '2026-2027'")))
                    Assert.Equal("Trợ cấp xã hội - mồ côi", Scalar("SELECT Ghi_chu FROM STU_Hoc_bong WHERE ID_sv = 5 AND Hoc_ky = 1 AND Nam_hoc = '2026-2027'"))

                    dt = CType(Ctl(f, "grdDanhSach"), DataGridView).DataSource
                    dt.Select("ID_sv = 5")(0)("Chon") = True
                    Click(f, "cmdDelete")
                    Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM STU_Hoc_bong WHERE ID_sv = 5")))
                    f.Close()

                    ' The benefit of each group is kept in the group catalogue.
                    gFunctionID = "523"
                    Dim pl As New frmESS_PhanLoaiHocBongTheoDoiTuong
                    pl.Show()
                    Assert.Equal("frmESS_PhanLoaiHocBongTheoDoiTuong", pl.Name)
                End Sub)
    End Sub

    <Fact>
    Public Sub CreditClassConductIsEntered()
        Gui.Run(Sub()
                    Login("112316")
                    UDB.ExecuteP("DELETE FROM STU_LopTinChi_SinhVien WHERE ID_lop_tc IN (SELECT ID_lop_tc FROM STU_LopTinChi WHERE Ten_lop_tc = 'TLTC1'); DELETE FROM STU_LopTinChi WHERE Ten_lop_tc = 'TLTC1'; DELETE FROM MARK_DiemRenLuyen WHERE ID_sv = 4 AND Nam_hoc = '2026-2027';" &
                                 " INSERT INTO STU_LopTinChi (Ten_lop_tc, Ten_mon_hoc, Hoc_ky, Nam_hoc) VALUES ('TLTC1', 'Môn thử', 2, '2026-2027');" &
                                 " INSERT INTO STU_LopTinChi_SinhVien (ID_lop_tc, ID_sv) SELECT ID_lop_tc, 4 FROM STU_LopTinChi WHERE Ten_lop_tc = 'TLTC1'")
                    Watch()
                    Dim f As New frmESS_DiemRenLuyenLopTinChi
                    f.Show()
                    Combo(f, "cmbHoc_ky").SelectedValue = 2
                    Combo(f, "cmbNam_hoc").SelectedValue = "2026-2027"
                    Combo(f, "cmbLop_tc").SelectedValue = CInt(Scalar("SELECT ID_lop_tc FROM STU_LopTinChi WHERE Ten_lop_tc = 'TLTC1'"))
                    NhapDiem(f, "26TC001", "-5")
                    Click(f, "cmdSave")
                    Assert.Contains(Messages, Function(m) m.Contains("từ 0 đến 100"))
                    NhapDiem(f, "26TC001", "77")
                    Click(f, "cmdSave")
                    Assert.Equal(77.0, CDbl(Scalar("SELECT Diem FROM MARK_DiemRenLuyen WHERE ID_sv = 4 AND Hoc_ky = 2 AND Nam_hoc = '2026-2027'")))
                    Dim dt As DataTable = CType(Ctl(f, "grdDanhSach"), DataGridView).DataSource
                    Assert.Equal("Khá", dt.Rows(0)("Xep_loai"))
                    UDB.ExecuteP("DELETE FROM STU_LopTinChi_SinhVien WHERE ID_lop_tc IN (SELECT ID_lop_tc FROM STU_LopTinChi WHERE Ten_lop_tc = 'TLTC1'); DELETE FROM STU_LopTinChi WHERE Ten_lop_tc = 'TLTC1'")
                End Sub)
    End Sub

    <Fact>
    Public Sub AreaScreensOpenFromTheMainMenu()
        Gui.Run(Sub()
                    Dim main As frmESS_Main = MainTests.OpenMain()
                    Assert.IsType(Of frmESS_DiemRenLuyen)(MainTests.OpenScreen(main, "Điểm rèn luyện sinh viên"))
                    Assert.IsType(Of frmESS_DiemRenLuyenLopTinChi)(MainTests.OpenScreen(main, "Nhập điểm rèn luyện lớp tín chỉ"))
                    Assert.IsType(Of frmESS_DiemRenLuyenKy)(MainTests.OpenScreen(main, "Điểm rèn luyện kỳ"))
                    Assert.IsType(Of frmESS_DiemRenLuyenNam)(MainTests.OpenScreen(main, "Điểm rèn luyện năm"))
                    Assert.IsType(Of frmESS_DiemRenLuyenToanKhoa)(MainTests.OpenScreen(main, "Điểm rèn luyện toàn khóa"))
                    Assert.IsType(Of frmESS_DoiTuongHocBong)(MainTests.OpenScreen(main, "Quản lý đối tượng hưởng học bổng"))
                    Assert.IsType(Of frmESS_PhanLoaiHocBongTheoDoiTuong)(MainTests.OpenScreen(main, "Phân loại hưởng học bổng"))
                    Assert.IsType(Of frmESS_QuyHocBongList)(MainTests.OpenScreen(main, "Quỹ học bổng"))
                    Assert.IsType(Of frmESS_LapDanhSachTroCapHocBong)(MainTests.OpenScreen(main, "Lập danh sách trợ cấp học bổng"))
                    Assert.IsType(Of frmEDU_XetHocBong)(MainTests.OpenScreen(main, "Xét học bổng"))
                    Assert.IsType(Of frmESS_QuanLyHocBong)(MainTests.OpenScreen(main, "Quản lý học bổng"))
                    Assert.IsType(Of frmESS_ThongKeHTRenLuyen)(MainTests.OpenScreen(main, "Thống kê hạnh kiểm rèn luyện"))
                    Assert.Empty(Messages)
                End Sub)
    End Sub

    <Fact>
    Public Sub FundIsEditedInItsTabAndTheSeededFundAwardsSomeStudents()
        Gui.Run(Sub()
                    Dim main As frmESS_Main = MainTests.OpenMain()
                    main.Size = New Size(1280, 1000)
                    UDB.ExecuteP("DELETE FROM STU_QuyHocBong WHERE Hoc_ky = 1 AND Nam_hoc = '2026-2027'")
                    Watch()
                    ' In the maximised tab the boxes under the list are neither covered nor cut off.
                    Dim q As Form = MainTests.OpenScreen(main, "Quỹ học bổng")
                    Assert.True(Ctl(q, "grdDanhSach").Bottom <= Ctl(q, "cmbID_quy").Top)
                    Assert.True(Ctl(q, "clbLop").Bottom <= q.ClientSize.Height)
                    Combo(q, "cmbHoc_ky").SelectedValue = 1
                    Combo(q, "cmbNam_hoc").SelectedValue = "2026-2027"
                    Click(q, "cmdAdd")
                    Combo(q, "cmbID_quy").SelectedValue = 1
                    For Each t As String In {"txtSotien_ngansach", "txtSo_tien_xuat_sac", "txtSo_tien_gioi", "txtSo_tien_kha"}
                        Ctl(q, t).Text = "800000"
                    Next
                    CType(Ctl(q, "clbLop"), CheckedListBox).SetItemChecked(0, True)
                    Click(q, "cmdSave")
                    Dim ID_hb As Integer = CInt(Scalar("SELECT MAX(ID_hb) FROM STU_QuyHocBong"))
                    Ctl(q, "txtSotien_ngansach").Text = "9000000"
                    Click(q, "cmdSave")
                    Assert.Equal(9000000, CInt(Scalar("SELECT Sotien_ngansach FROM STU_QuyHocBong WHERE ID_hb = @p0", ID_hb)))
                    Assert.Equal(ID_hb, CInt(Scalar("SELECT MAX(ID_hb) FROM STU_QuyHocBong")))

                    ' The run on the seeded marks alone (another test adds a subject): 25CN001 (9.4,
                    ' conduct Tốt) and 25TP001 (9.0, Xuất sắc) are awarded, 25CN002 (6.5, disciplined) not.
                    UDB.ExecuteP("DELETE FROM MARK_Diem WHERE ID_mon = 9001; DELETE FROM PLAN_ChuongTrinhDaoTaoChiTiet WHERE ID_mon = 9001")
                    Dim f As Form = MainTests.OpenScreen(main, "Xét học bổng")
                    Combo(f, "cmbHoc_ky").SelectedValue = 2
                    Combo(f, "cmbNam_hoc").SelectedValue = "2025-2026"
                    Combo(f, "cmbID_quy_hb").SelectedValue = 1
                    Click(f, "cmdProcess")
                    Assert.Equal("6,8", Scalar("SELECT GROUP_CONCAT(ID_sv ORDER BY ID_sv) FROM STU_DanhSachHocBong WHERE ID_phan_bo = 1 AND Dat_hb = 1").ToString)
                    Assert.Equal(3, CInt(Scalar("SELECT COUNT(*) FROM STU_DanhSachHocBong WHERE ID_phan_bo = 1")))
                End Sub)
    End Sub

    <Fact>
    Public Sub EmptiedConductScoreIsRemoved()
        Gui.Run(Sub()
                    Login("112311")
                    Watch()
                    Dim f As New frmESS_DiemRenLuyen
                    f.Show()
                    Combo(f, "cmbHoc_ky").SelectedValue = 2
                    Combo(f, "cmbNam_hoc").SelectedValue = "2026-2027"
                    ChonLop(f, "trvLop", 1)
                    NhapDiem(f, "26CD001", "80")
                    Click(f, "cmdSave")
                    Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM MARK_DiemRenLuyen WHERE ID_sv = 1 AND Hoc_ky = 2 AND Nam_hoc = '2026-2027'")))
                    NhapDiem(f, "26CD001", "")
                    Click(f, "cmdSave")
                    Assert.DoesNotContain(Messages, Function(m) m.Contains("từ 0 đến 100"))
                    Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM MARK_DiemRenLuyen WHERE ID_sv = 1 AND Hoc_ky = 2 AND Nam_hoc = '2026-2027'")))
                End Sub)
    End Sub
End Class
