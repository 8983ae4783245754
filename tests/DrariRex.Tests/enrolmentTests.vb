Imports System.Reflection
Imports DrariRex
Imports ESS.Machine

''' <summary>
''' Enrolment area: the call list (frmGoiNhapHoc_New), documents received and returned
''' (frmESS_NhapGiayToNhan, frmESS_GiayToTra, frmESS_TongHopGiayTo), fees with receipts
''' (frmESS_GoiNhapHoc_NopTien), students who paid without a class (frmDSSVNopTienChuaPhanLopTheoNam),
''' student codes and photos. Each test enters its own candidates in an intake year no seed uses.
''' </summary>
Public Class enrolmentTests
    Private Shared ReadOnly Nam As Integer = Now.Year - 9

    ''' <summary>Removes what the tests entered in their year.</summary>
    Private Shared Sub XoaDuLieu()
        UDB.ExecuteP("DELETE FROM STU_BienLaiThuChiTiet WHERE ID_bien_lai IN (SELECT b.ID_bien_lai FROM STU_BienLaiThu b INNER JOIN STU_HoSoSinhVien hs ON hs.ID_sv = b.ID_sv WHERE hs.Nam_nhap_hoc = @p0)", Nam)
        UDB.ExecuteP("DELETE FROM STU_BienLaiThu WHERE ID_sv IN (SELECT ID_sv FROM STU_HoSoSinhVien WHERE Nam_nhap_hoc = @p0)", Nam)
        UDB.ExecuteP("DELETE FROM STU_HoSoNop WHERE ID_sv IN (SELECT ID_sv FROM STU_HoSoSinhVien WHERE Nam_nhap_hoc = @p0)", Nam)
        UDB.ExecuteP("DELETE FROM STU_DanhSach WHERE ID_sv IN (SELECT ID_sv FROM STU_HoSoSinhVien WHERE Nam_nhap_hoc = @p0)", Nam)
        UDB.ExecuteP("DELETE FROM STU_HoSoSinhVien WHERE Nam_nhap_hoc = @p0", Nam)
        UDB.ExecuteP("DELETE FROM STU_LoaiGiayTo WHERE Nam_nhap_hoc = @p0", Nam)
    End Sub

    ''' <summary>An admitted candidate of the test year (level 29, trade 1); returns its ID_sv.</summary>
    Private Shared Function ThiSinh(ByVal Ho_ten As String, ByVal SBD As String, Optional ByVal Da_nhap_truong As Boolean = False) As Integer
        Return CInt(UDB.ExecuteScalarP("INSERT INTO STU_HoSoSinhVien (Ho_ten, SBD, Ma_ho_so, Ngay_sinh, ID_gioi_tinh, ID_dan_toc, ID_he, Nganh_tuyen_sinh, Doi_tuong_TS, Tong_diem, Nam_nhap_hoc, Trung_tuyen, Da_nhap_truong, Dang_ky_hoc, Ngay_nhap_hoc)" &
            " VALUES (@p0, @p1, @p1, '2000-01-02', 1, 27, 29, 1, 6, 20, @p2, 1, @p3, @p3, IF(@p3, CURDATE(), NULL)); SELECT LAST_INSERT_ID();", Ho_ten, SBD, Nam, Da_nhap_truong))
    End Function

    ''' <summary>Runs a private handler of a screen, as its button or menu item would.</summary>
    Private Shared Sub Goi(ByVal frm As Object, ByVal handler As String)
        frm.GetType.GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(frm, New Object() {Nothing, Nothing})
        Application.DoEvents()
    End Sub

    ''' <summary>Puts the focus of a grid on its row i (as a click on it).</summary>
    Private Shared Sub ChonDong(ByVal grid As Control, ByVal i As Integer)
        Dim dgv As DataGridView = TimDgv(grid)
        dgv.ClearSelection()
        dgv.CurrentCell = dgv.Rows(i).Cells.Cast(Of DataGridViewCell).First(Function(c) c.Visible)
        dgv.Rows(i).Selected = True
        Application.DoEvents()
    End Sub

    Private Shared Function TimDgv(ByVal c As Control) As DataGridView
        If TypeOf c Is DataGridView Then Return c
        For Each x As Control In c.Controls
            Dim d = TimDgv(x)
            If d IsNot Nothing Then Return d
        Next
        Return Nothing
    End Function

    ''' <summary>Row index of the grid's view where the column has the value.</summary>
    Private Shared Function DongCua(ByVal dv As DataView, ByVal cot As String, ByVal giaTri As Object) As Integer
        For i As Integer = 0 To dv.Count - 1
            If dv(i)(cot).ToString = giaTri.ToString Then Return i
        Next
        Return -1
    End Function

    Private Shared Sub ChoBaoCao(ByVal list As List(Of DevExpress.XtraReports.UI.XtraReport), ByVal n As Integer)
        Dim t As Date = Now.AddSeconds(10)
        While list.Count < n AndAlso Now < t
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    ''' <summary>Opens a screen from the main window's menu, as the user does.</summary>
    Private Shared Function Mo(ByVal caption As String) As Form
        Dim main As frmESS_Main = MainTests.OpenMain()
        Gui.OnTick = Nothing
        Return MainTests.OpenScreen(main, caption)
    End Function

    Private Shared Function MoGoiNhapHoc() As frmGoiNhapHoc_New
        Dim frm As frmGoiNhapHoc_New = Mo("Gọi nhập học")
        frm.cmbNam_nhap_hoc.SelectedValue = Nam
        Application.DoEvents()
        Return frm
    End Function

    <Fact>
    Public Sub GoiNhapHoc_ListFiltersSaveAndCancel()
        Gui.Run(Sub()
                    XoaDuLieu()
                    Login()
                    Dim a As Integer = ThiSinh("Test Nhập Học A", "T01")
                    Dim b As Integer = ThiSinh("Test Nhập Học B", "T02")
                    UDB.ExecuteP("UPDATE STU_HoSoSinhVien SET Nganh_tuyen_sinh = 2 WHERE ID_sv = @p0", a)
                    Dim frm As frmGoiNhapHoc_New = MoGoiNhapHoc()
                    Dim dv As DataView = frm.grvDanhSachSinhVien.DataSource
                    Assert.Equal(2, dv.Count)
                    Assert.Contains(": 2", frm.grvDanhSachSinhVien.ViewCaption)

                    ' Enrol A: the record keeps its own level and trade.
                    ChonDong(frm.grcDanhSachSinhVien, DongCua(dv, "ID_sv", a))
                    frm.cmdSave.PerformClick()
                    Assert.Contains(Messages, Function(m) m.Contains("đăng ký học thành công"))
                    Assert.True(CBool(Scalar("SELECT Da_nhap_truong FROM STU_HoSoSinhVien WHERE ID_sv = @p0", a)))
                    Assert.Equal(2, CInt(Scalar("SELECT Nganh_tuyen_sinh FROM STU_HoSoSinhVien WHERE ID_sv = @p0", a)))
                    Assert.Equal(29, CInt(Scalar("SELECT ID_he FROM STU_HoSoSinhVien WHERE ID_sv = @p0", a)))
                    Assert.Equal(gobjUser.FullName, Scalar("SELECT UserName_tiep_nhan FROM STU_HoSoSinhVien WHERE ID_sv = @p0", a).ToString)

                    ' Filters: enrolled / not enrolled.
                    frm.cboHien_thi_theo.SelectedIndex = 1
                    dv = frm.grvDanhSachSinhVien.DataSource
                    Assert.Equal(1, dv.Count)
                    Assert.Equal(a, CInt(dv(0)("ID_sv")))
                    frm.cboHien_thi_theo.SelectedIndex = 3
                    dv = frm.grvDanhSachSinhVien.DataSource
                    Assert.Equal(1, dv.Count)
                    Assert.Equal(b, CInt(dv(0)("ID_sv")))

                    ' Cancel A's enrolment.
                    frm.cboHien_thi_theo.SelectedIndex = 0
                    dv = frm.grvDanhSachSinhVien.DataSource
                    ChonDong(frm.grcDanhSachSinhVien, DongCua(dv, "ID_sv", a))
                    frm.cmdDelete.PerformClick()
                    Assert.Contains(Messages, Function(m) m.Contains("Hủy đăng kỳ học thành công"))
                    Assert.False(CBool(Scalar("SELECT Da_nhap_truong FROM STU_HoSoSinhVien WHERE ID_sv = @p0", a)))
                    frm.Close()
                    XoaDuLieu()
                End Sub)
    End Sub

    <Fact>
    Public Sub GoiNhapHoc_MissingDateOrTickIsReported()
        Gui.Run(Sub()
                    XoaDuLieu()
                    Login()
                    Dim a As Integer = ThiSinh("Test Thiếu Ngày", "T03")
                    Dim frm As frmGoiNhapHoc_New = MoGoiNhapHoc()
                    ChonDong(frm.grcDanhSachSinhVien, 0)
                    frm.dtpNgay_nhap_hoc.Checked = False
                    frm.cmdSave.PerformClick()
                    Assert.Contains(Messages, Function(m) m.Contains("Hãy nhập lại các thông tin"))
                    Assert.False(CBool(Scalar("SELECT Da_nhap_truong FROM STU_HoSoSinhVien WHERE ID_sv = @p0", a)))
                    ' Printing the slip needs one ticked candidate.
                    frm.cmdPrint1.PerformClick()
                    Assert.Contains(Messages, Function(m) m.Contains("Bạn chưa chọn sinh viên nào"))
                    frm.Close()
                    XoaDuLieu()
                End Sub)
    End Sub

    <Fact>
    Public Sub GoiNhapHoc_PrintsSlipListsAndSummaries()
        Gui.Run(Sub()
                    XoaDuLieu()
                    Login()
                    Dim a As Integer = ThiSinh("Test In Phiếu", "T04", True)
                    Dim frm As frmGoiNhapHoc_New = MoGoiNhapHoc()
                    Dim reports = CatchReports()
                    Dim dv As DataView = frm.grvDanhSachSinhVien.DataSource
                    dv(0)("Chon") = True
                    frm.cmdPrint1.PerformClick()
                    ChoBaoCao(reports, 1)
                    Assert.IsType(Of rpt_PhieuNhapHoc_New)(reports(0))
                    Assert.Equal(1, CType(frm.grvDanhSachSinhVien.DataSource, DataView).Count)
                    Goi(frm, "BarButtonItem10_ItemClick")
                    Goi(frm, "BarButtonItem6_ItemClick")
                    Goi(frm, "BarButtonItem7_ItemClick")
                    Goi(frm, "BarButtonItem11_ItemClick")
                    ChoBaoCao(reports, 5)
                    Assert.IsType(Of rpt_DanhSach_NhapHoc_New)(reports(1))
                    Assert.Equal(1, CType(reports(1).DataSource, DataTable).Rows.Count)
                    Assert.IsType(Of STU_ThongKe_SiSo_He_Khoa_Nghe)(reports(2))
                    Assert.IsType(Of STU_ThongKe_SiSo_He_Nghe)(reports(3))
                    Assert.IsType(Of rpt_TongHopTuyenSinh)(reports(4))
                    Goi(frm, "BarButtonItem8_ItemClick")
                    Goi(frm, "BarButtonItem5_ItemClick")
                    Goi(frm, "BarButtonItem9_ItemClick")
                    ' The check-list of documents handed in (its button is hidden in the designer).
                    ' With the year box emptied it prints nothing (a bound box set to -1 once falls back to its first item).
                    frm.cmbNam_nhap_hoc.SelectedIndex = -1
                    frm.cmbNam_nhap_hoc.SelectedIndex = -1
                    Goi(frm, "cmdClose_Click")
                    frm.cmbNam_nhap_hoc.SelectedValue = Nam
                    frm.cboTen_he.SelectedValue = 29
                    Goi(frm, "cmdClose_Click")
                    ChoBaoCao(reports, 9)
                    Assert.IsType(Of rptDanhSachGoiNhapHoc)(reports(5))
                    Assert.IsType(Of STU_ThongKe_SL)(reports(6))
                    Assert.IsType(Of rpt_DanhSachHeBoTucNghe)(reports(7))
                    Assert.IsType(Of rtpChiTiet_KhoanNop_NhapTruong_TongHop)(reports(8))
                    Assert.Equal(1, CType(reports(8).DataSource, DataView).Count)
                    frm.Close()
                    XoaDuLieu()
                End Sub)
    End Sub

    ''' <summary>A test student of the year in the first class the user may see; returns (ID_sv, Ten_lop).</summary>
    Private Shared Function SinhVienTrongLop(ByVal Ho_ten As String) As Tuple(Of Integer, String)
        Dim id As Integer = ThiSinh(Ho_ten, "T1" & Ho_ten.Length, True)
        Dim lop As DataRow = UDB.SelectTableP("SELECT l.ID_lop, l.Ten_lop FROM STU_Lop l WHERE l.Ra_truong = 0 AND FIND_IN_SET(l.ID_lop, @p0) > 0 ORDER BY l.ID_lop LIMIT 1", gobjUser.dsID_lop).Rows(0)
        UDB.ExecuteP("INSERT INTO STU_DanhSach (ID_sv, ID_lop, Active) VALUES (@p0, @p1, 1)", id, lop("ID_lop"))
        Return Tuple.Create(id, lop("Ten_lop").ToString)
    End Function

    <Fact>
    Public Sub GiayTo_ReceiveCancelNotePrintAndReturn()
        Gui.Run(Sub()
                    XoaDuLieu()
                    Login()
                    Dim sv = SinhVienTrongLop("Test Giấy Tờ")
                    UDB.ExecuteP("INSERT INTO STU_LoaiGiayTo (Ma_giay_to, Ten_giay_to, ID_he, Nam_nhap_hoc) VALUES ('TGT1', 'Giấy test 1', 29, @p0), ('TGT2', 'Giấy test 2', 29, @p0)", Nam)

                    Dim frm As frmESS_NhapGiayToNhan = Mo("Nhập giấy tờ nhận")
                    Dim main As frmESS_Main = frm.MdiParent
                    Dim reports = CatchReports()
                    frm.trvLop.FocusANode(sv.Item2)
                    Application.DoEvents()
                    Dim dvSV As DataView = frm.grvDanhSach.DataSource
                    ChonDong(frm.grcDanhSach, DongCua(dvSV, "ID_sv", sv.Item1))
                    Dim thieu As DataView = frm.grvGiayToThieu.DataSource
                    Assert.Equal(2, thieu.Count)
                    thieu(0)("Chon") = True
                    frm.cmdSave.PerformClick()
                    Assert.Contains(Messages, Function(m) m.Contains("nộp thành công"))
                    Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM STU_HoSoNop WHERE ID_sv = @p0", sv.Item1)))
                    Assert.Equal(1, CType(frm.grvGiayToThieu.DataSource, DataView).Count)

                    ' A note on the handed-in document.
                    Dim nop As DataView = frm.grvGiayToNop.DataSource
                    nop(0)("Ghi_chu_nop") = "bản photo"
                    Goi(frm, "btnLuuGhiChu_Click")
                    Assert.Equal("bản photo", Scalar("SELECT Ghi_chu_nop FROM STU_HoSoNop WHERE ID_sv = @p0", sv.Item1).ToString)

                    frm.PrintNop.PerformClick()
                    ' A class without a trade still prints its missing documents.
                    Dim idLop As Object = Scalar("SELECT ID_lop FROM STU_DanhSach WHERE ID_sv = @p0", sv.Item1)
                    Dim nghe As Object = Scalar("SELECT ID_chuyen_nganh FROM STU_Lop WHERE ID_lop = @p0", idLop)
                    UDB.ExecuteP("UPDATE STU_Lop SET ID_chuyen_nganh = NULL WHERE ID_lop = @p0", idLop)
                    Try
                        frm.cmdPrintThieu.PerformClick()
                    Finally
                        UDB.ExecuteP("UPDATE STU_Lop SET ID_chuyen_nganh = @p1 WHERE ID_lop = @p0", idLop, nghe)
                    End Try
                    ChoBaoCao(reports, 2)
                    Assert.IsType(Of rpt_GiayToDaNop)(reports(0))
                    Assert.IsType(Of rpt_GiayToThieu)(reports(1))
                    frm.Close()

                    ' The document is given back to the student.
                    Dim tra As frmESS_GiayToTra = MainTests.OpenScreen(main, "Giấy tờ trả")
                    tra.trvLop.FocusANode(sv.Item2)
                    Application.DoEvents()
                    ChonDong(tra.grcDanhSach, DongCua(tra.grvDanhSach.DataSource, "ID_sv", sv.Item1))
                    Dim dvTra As DataView = tra.grvGiayToNop.DataSource
                    Assert.Equal(1, dvTra.Count)
                    dvTra(0)("Da_tra") = True
                    tra.cmdSave.PerformClick()
                    Assert.Contains(Messages, Function(m) m.Contains("lưu trả thành công"))
                    Assert.True(CBool(Scalar("SELECT Da_tra FROM STU_HoSoNop WHERE ID_sv = @p0", sv.Item1)))
                    tra.cmdPrint.PerformClick()
                    ChoBaoCao(reports, 3)
                    Assert.IsType(Of rpt_GiayToTra)(reports(2))
                    tra.Close()

                    ' Cancelling the handed-in document.
                    frm = MainTests.OpenScreen(main, "Nhập giấy tờ nhận")
                    frm.trvLop.FocusANode(sv.Item2)
                    Application.DoEvents()
                    ChonDong(frm.grcDanhSach, DongCua(frm.grvDanhSach.DataSource, "ID_sv", sv.Item1))
                    CType(frm.grvGiayToNop.DataSource, DataView)(0)("Chon") = True
                    frm.cmdDelete.PerformClick()
                    Assert.Contains(Messages, Function(m) m.Contains("hủy thành công"))
                    Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM STU_HoSoNop WHERE ID_sv = @p0", sv.Item1)))
                    frm.Close()
                    XoaDuLieu()
                End Sub)
    End Sub

    <Fact>
    Public Sub TongHopGiayTo_PrintsTheStudentsMissingTheChosenDocuments()
        Gui.Run(Sub()
                    XoaDuLieu()
                    Login()
                    Dim a As Integer = ThiSinh("Test Thiếu Giấy", "T05", True)
                    UDB.ExecuteP("INSERT INTO STU_LoaiGiayTo (Ma_giay_to, Ten_giay_to, ID_he, Nam_nhap_hoc) VALUES ('TGT3', 'Giấy test 3', 29, @p0)", Nam)
                    Dim reports = CatchReports()
                    Dim frm As New frmESS_TongHopGiayTo
                    frm.Show()
                    Application.DoEvents()
                    frm.cmbHe.SelectedValue = 29
                    frm.cmbNamNhapHoc.SelectedValue = Nam
                    Application.DoEvents()
                    Assert.Equal(1, frm.lbGiayTo.Items.Count)
                    frm.lbGiayTo.SetSelected(0, True)
                    frm.Button1.PerformClick()
                    ChoBaoCao(reports, 1)
                    Dim rpt = Assert.IsType(Of rpt_DanhSachThieuGiayTo_ToanTruong)(reports(0))
                    Dim dv As DataView = rpt.DataSource
                    Assert.Equal(1, dv.Count)
                    Assert.Equal("Giấy test 3", dv(0)("Giay_to_thieu").ToString)
                    frm.Close()
                    XoaDuLieu()
                End Sub)
    End Sub

    <Fact>
    Public Sub NopTien_SaveReceiptPrintSummaryAndCancel()
        Gui.Run(Sub()
                    XoaDuLieu()
                    Login()
                    Dim a As Integer = ThiSinh("Test Nộp Tiền", "T06", True)
                    Dim reports = CatchReports()
                    ' No menu opens this screen; it is given the rights of the enrolment-call screen.
                    gFunctionID = "1004"
                    Dim frm As New frmESS_GoiNhapHoc_NopTien
                    frm.Show()
                    Application.DoEvents()
                    frm.cmbNam_nhap_hoc.SelectedValue = Nam
                    ' Shown in the preview rather than sent to the printer.
                    frm.chkIn_phieu.Checked = False
                    Application.DoEvents()
                    ChonDong(frm.grcDanhSach, 0)
                    Dim phi As DataView = frm.grvKhoanNop.DataSource
                    Assert.True(phi.Count > 0)
                    frm.chkAll2.Checked = True
                    Dim tong As Decimal = 0
                    For i As Integer = 0 To phi.Count - 1
                        tong += CDec(phi(i)("So_tien"))
                    Next
                    frm.cmdSave.PerformClick()
                    Assert.Contains(Messages, Function(m) m.Contains("đăng ký thành công"))
                    Assert.Equal(tong, CDec(Scalar("SELECT So_tien FROM STU_BienLaiThu WHERE ID_sv = @p0", a)))
                    Assert.Equal(phi.Count, CInt(Scalar("SELECT COUNT(*) FROM STU_BienLaiThuChiTiet c INNER JOIN STU_BienLaiThu b ON b.ID_bien_lai = c.ID_bien_lai WHERE b.ID_sv = @p0", a)))

                    ' Saving again replaces the receipt.
                    ChonDong(frm.grcDanhSach, 0)
                    frm.cmdSave.PerformClick()
                    Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM STU_BienLaiThu WHERE ID_sv = @p0", a)))

                    ' The notice and the other-fees slip.
                    ChonDong(frm.grcDanhSach, 0)
                    UDB.ExecuteP("INSERT INTO STU_LoaiGiayTo (Ma_giay_to, Ten_giay_to, ID_he, Nam_nhap_hoc) VALUES ('TGT4', 'Giấy test 4', 29, @p0)", Nam)
                    frm.cmdPrint1.PerformClick()
                    ChoBaoCao(reports, 2)
                    Assert.IsType(Of rpt_GiayGoiNhapHoc_TaiChinh)(reports(0))
                    Assert.IsType(Of rpt_GiayGoiNhapHoc_TaiChinh_KhoanKhac_2014)(reports(1))

                    ' The summary of the fees paid in the year.
                    Dim th As New frmESS_TongHopCacKhoanNop_NhapHoc
                    th.Show()
                    Application.DoEvents()
                    th.cmbNam_nhap_hoc.SelectedValue = Nam
                    th.btnTongHop.PerformClick()
                    Dim dvTH As DataView = th.grcDS.DataSource
                    Assert.Equal(tong, dvTH.Cast(Of DataRowView).Sum(Function(r) CDec(r("Tong_tien"))))
                    th.Close()

                    ' Cancelling the registration removes the payment (the designer hides its button).
                    ChonDong(frm.grcDanhSach, 0)
                    Goi(frm, "cmdDelete_Click")
                    Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM STU_BienLaiThu WHERE ID_sv = @p0", a)))
                    frm.Close()
                    XoaDuLieu()
                End Sub)
    End Sub

    <Fact>
    Public Sub NopTienChuaPhanLop_ListsThePaidStudentsWithoutClassAndPrints()
        Gui.Run(Sub()
                    XoaDuLieu()
                    Login()
                    Dim a As Integer = ThiSinh("Test Chưa Phân Lớp", "T07", True)
                    Dim namHoc As String = If(Now.Month >= 9, Now.Year, Now.Year - 1) & "-" & If(Now.Month >= 9, Now.Year + 1, Now.Year)
                    UDB.ExecuteP("INSERT INTO STU_BienLaiThu (ID_sv, Hoc_ky, Nam_hoc, So_tien, Thu_chi) VALUES (@p0, 1, @p1, 1000, 1)", a, namHoc)
                    Dim reports = CatchReports()
                    Dim frm As New frmDSSVNopTienChuaPhanLopTheoNam
                    frm.Show()
                    Application.DoEvents()
                    frm.cbxNamHoc.Text = namHoc
                    frm.btnTimKiem.PerformClick()
                    Dim dv As DataView = frm.grcDS.DataSource
                    Assert.True(DongCua(dv, "ID_Sv", a) >= 0)
                    frm.btnInDS.PerformClick()
                    ChoBaoCao(reports, 1)
                    Assert.IsType(Of STU_DSSV_NopTienChuaPhanLop)(reports(0))
                    frm.Close()
                    XoaDuLieu()
                End Sub)
    End Sub

    <Fact>
    Public Sub LapMaSinhVien_GivesCodesAfterTheHighestOne()
        Gui.Run(Sub()
                    XoaDuLieu()
                    Login()
                    Dim a As Integer = ThiSinh("Test Lập Mã A", "T08", True)
                    Dim b As Integer = ThiSinh("Test Lập Mã B", "T09", True)
                    UDB.ExecuteP("UPDATE STU_HoSoSinhVien SET Ma_sv = 'ZT0007' WHERE ID_sv = @p0", a)
                    Dim frm As frmESS_LapMaSinhVien = Mo("Lập mã sinh viên")
                    frm.cmbNam_nhap_hoc.SelectedValue = Nam
                    frm.cmbHe.SelectedValue = 29
                    frm.txtTien_to.Text = ""
                    frm.btnLapMa.PerformClick()
                    Assert.Contains(Messages, Function(m) m.Contains("mã đầu"))
                    frm.txtTien_to.Text = "ZT"
                    frm.btnLapMa.PerformClick()
                    Assert.Contains(Messages, Function(m) m.Contains("Đã lập mã cho 1 sinh viên"))
                    Assert.Equal("ZT0008", Scalar("SELECT Ma_sv FROM STU_HoSoSinhVien WHERE ID_sv = @p0", b).ToString)
                    frm.Close()
                    XoaDuLieu()
                End Sub)
    End Sub

    <Fact>
    Public Sub CapNhatAnh_StoresAndRemovesThePhoto()
        Gui.Run(Sub()
                    XoaDuLieu()
                    Login()
                    Dim a As Integer = ThiSinh("Test Ảnh", "T10", True)
                    Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), "enrolment_anh.png")
                    Using bmp As New Bitmap(30, 40)
                        bmp.Save(file, Imaging.ImageFormat.Png)
                    End Using
                    Dim frm As frmESS_CapNhatAnh = Mo("Import ảnh")
                    frm.cmbNam_nhap_hoc.SelectedValue = Nam
                    frm.btnHienThi.PerformClick()
                    ChonDong(frm.grcDS, 0)
                    frm.CapNhatAnh(file)
                    Assert.NotNull(frm.picAnh.Image)
                    Assert.False(IsDBNull(Scalar("SELECT Anh FROM STU_HoSoSinhVien WHERE ID_sv = @p0", a)))
                    frm.btnXoaAnh.PerformClick()
                    Assert.Null(frm.picAnh.Image)
                    Assert.True(IsDBNull(Scalar("SELECT Anh FROM STU_HoSoSinhVien WHERE ID_sv = @p0", a)))
                    frm.Close()
                    XoaDuLieu()
                End Sub)
    End Sub

    <Fact>
    Public Sub LapMaSinhVien_StartsANewPrefixAtOne()
        Gui.Run(Sub()
                    XoaDuLieu()
                    Login()
                    Dim a As Integer = ThiSinh("Test Mã Mới A", "T11", True)
                    Dim b As Integer = ThiSinh("Test Mã Mới B", "T12", True)
                    Dim frm As frmESS_LapMaSinhVien = Mo("Lập mã sinh viên")
                    frm.cmbNam_nhap_hoc.SelectedValue = Nam
                    frm.cmbHe.SelectedValue = 29
                    frm.txtTien_to.Text = "ZN"
                    frm.btnLapMa.PerformClick()
                    Assert.Contains(Messages, Function(m) m.Contains("Đã lập mã cho 2 sinh viên"))
                    Assert.Equal("ZN0001", Scalar("SELECT Ma_sv FROM STU_HoSoSinhVien WHERE ID_sv = @p0", a).ToString)
                    Assert.Equal("ZN0002", Scalar("SELECT Ma_sv FROM STU_HoSoSinhVien WHERE ID_sv = @p0", b).ToString)
                    frm.Close()
                    XoaDuLieu()
                End Sub)
    End Sub

    <Fact>
    Public Sub GoiNhapHoc_ListPrintShowsTradeAndClass()
        Gui.Run(Sub()
                    XoaDuLieu()
                    Login()
                    Dim sv = SinhVienTrongLop("Test In Danh Sách")
                    Dim frm As frmGoiNhapHoc_New = MoGoiNhapHoc()
                    Dim reports = CatchReports()
                    Goi(frm, "BarButtonItem8_ItemClick")
                    ChoBaoCao(reports, 1)
                    Dim text As String = ReportText(reports(0))
                    Assert.Contains(Scalar("SELECT Chuyen_nganh FROM STU_ChuyenNganh WHERE ID_chuyen_nganh = 1").ToString, text)
                    Assert.Contains(sv.Item2, text)
                    frm.Close()
                    XoaDuLieu()
                End Sub)
    End Sub

    <Fact>
    Public Sub GiayTo_LastTickIsSavedWithoutLeavingTheCell()
        Gui.Run(Sub()
                    XoaDuLieu()
                    Login()
                    Dim sv = SinhVienTrongLop("Test Hai Dấu")
                    UDB.ExecuteP("INSERT INTO STU_LoaiGiayTo (Ma_giay_to, Ten_giay_to, ID_he, Nam_nhap_hoc) VALUES ('TGT1', 'Giấy test 1', 29, @p0), ('TGT2', 'Giấy test 2', 29, @p0)", Nam)
                    Dim frm As frmESS_NhapGiayToNhan = Mo("Nhập giấy tờ nhận")
                    frm.trvLop.FocusANode(sv.Item2)
                    Application.DoEvents()
                    ChonDong(frm.grcDanhSach, DongCua(frm.grvDanhSach.DataSource, "ID_sv", sv.Item1))
                    ' Both boxes are ticked as a click on each does, then saved at once.
                    Dim dgv As DataGridView = TimDgv(frm.grcGiayToThieu)
                    Dim col As Integer = dgv.Columns.OfType(Of DataGridViewCheckBoxColumn).First.Index
                    For i As Integer = 0 To 1
                        dgv.CurrentCell = dgv.Rows(i).Cells(col)
                        dgv.GetType.GetMethod("OnCellContentClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(dgv, New Object() {New DataGridViewCellEventArgs(col, i)})
                        Application.DoEvents()
                    Next
                    frm.cmdSave.PerformClick()
                    Assert.Equal(2, CInt(Scalar("SELECT COUNT(*) FROM STU_HoSoNop WHERE ID_sv = @p0", sv.Item1)))
                    frm.Close()
                    XoaDuLieu()
                End Sub)
    End Sub
End Class
