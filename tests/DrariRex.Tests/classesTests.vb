Imports DrariRex
Imports ESS.Machine
Imports DevExpress.XtraReports.UI

''' <summary>Classes, class assignment, class officers, student lists and head counts.</summary>
Public Class classesTests
    ' Reports shown by PrintXtraReport are caught here instead of being previewed.
    Private Shared Reports As New List(Of XtraReport)

    <Fact>
    Public Sub AddEditAndDeleteAClass()
        Gui.Run(Sub()
                    Login("11223")
                    UDB.ExecuteP("DELETE FROM STU_Lop WHERE Ten_lop LIKE 'TLOP%'")
                    Dim f As New frmESS_Lop
                    f.Show()
                    ' An empty name is reported and nothing is saved.
                    Click(f, "cmdSave")
                    Assert.Contains(Messages, Function(m) m.Contains("dấu đỏ"))
                    Combo(f, "cmbID_he").SelectedValue = 29
                    Combo(f, "cmbID_khoa").SelectedValue = 1
                    Combo(f, "cmbID_chuyen_nganh").SelectedValue = 1
                    Ctl(f, "txtKhoa_hoc").Text = "2027"
                    Ctl(f, "txtTen_lop").Text = "TLOP1"
                    Click(f, "cmdSave")
                    Assert.Contains(Messages, Function(m) m.Contains("thêm thành công"))
                    Dim id As Integer = CInt(Scalar("SELECT ID_lop FROM STU_Lop WHERE Ten_lop = 'TLOP1'"))
                    Assert.Equal("0," & id, f.mID_lop)
                    Assert.Contains(id.ToString, gobjUser.dsID_lop.Split(","c))
                    Assert.Equal(1, CInt(Scalar("SELECT ID_nganh FROM STU_Lop WHERE ID_lop = @p0", id)))
                    f.Close()

                    ' The class list shows it; editing keeps its ID, deleting removes it.
                    Dim lst As New frmESS_LopList
                    lst.Show()
                    Dim oLop As New ESS.BLL.BLL.Lop_BLL("0," & id, -1, -1, -1)
                    Dim dt As DataTable = oLop.Danh_sach_lop()
                    Assert.Equal("TLOP1", dt.Rows(0)("Ten_lop"))
                    Assert.Equal(Now.Year & "-" & (Now.Year + 3), dt.Rows(0)("Nien_khoa"))
                    Dim ent As New ESS.Entity.Entity.Lop With {.ID_he = 29, .ID_khoa = 1, .Khoa_hoc = 2027, .ID_chuyen_nganh = 1, .Nien_khoa = "2027-2030", .Ten_lop = "TLOP2"}
                    Dim fe As New frmESS_Lop(New ESS.Entity.Entity.Lop With {.ID_lop = id, .ID_he = 29, .ID_khoa = 1, .Khoa_hoc = 2027, .ID_chuyen_nganh = 1, .Nien_khoa = "2027-2030", .Ten_lop = "TLOP1"})
                    fe.Show()
                    Ctl(fe, "txtTen_lop").Text = "TLOP2"
                    Click(fe, "cmdSave")
                    Assert.Equal("TLOP2", Scalar("SELECT Ten_lop FROM STU_Lop WHERE ID_lop = @p0", id))
                    fe.Close()
                    oLop.Update_Lop_RaTruong(id)
                    Assert.Equal(0, New ESS.BLL.BLL.Lop_BLL("0," & id, -1, -1, 1).Danh_sach_lop_dang_hoc().Rows.Count)
                    oLop.Delete_svLop(id)
                    Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM STU_Lop WHERE ID_lop = @p0", id)))
                End Sub)
    End Sub

    <Fact>
    Public Sub AssignStudentsWithoutAClassRoundRobin()
        Gui.Run(Sub()
                    Login("11224")
                    Dim ids As Object = Scalar("SELECT GROUP_CONCAT(ID_sv) FROM STU_HoSoSinhVien WHERE Nam_nhap_hoc = 2026 AND ID_sv NOT IN (SELECT ID_sv FROM STU_DanhSach)")
                    Assert.False(IsDBNull(ids))
                    Dim f As New frmESS_PhanLopChoSinhVien
                    f.Show()
                    Combo(f, "cmbNam").Text = "2026"
                    Click(f, "btnTimKiem")
                    Dim grc As Object = Ctl(f, "grcDanhSachChuaPhanLop")
                    Dim dt1 As DataTable = grc.DataSource
                    Dim n As Integer = dt1.Rows.Count
                    Assert.True(n >= 1)
                    For Each dr As DataRow In dt1.Rows
                        dr("Chon") = True
                    Next
                    Click(f, "cmdAdd1")
                    Dim grcLop As Object = Ctl(f, "grcLop")
                    Dim dtLop As DataTable = grcLop.DataSource
                    ' With no class ticked the classes stay listed, so one can be ticked.
                    Click(f, "btnPhanLop")
                    Assert.Contains(Messages, Function(m) m.Contains("ít nhất một lớp"))
                    Assert.Equal(dtLop.Rows.Count, dtLop.DefaultView.Count)
                    dtLop.Rows(0)("Chon") = True
                    Dim idLop As Integer = dtLop.Rows(0)("ID_lop")
                    Click(f, "btnPhanLop")
                    Assert.Contains(Messages, Function(m) m.Contains("cập nhật thành công"))
                    Assert.Equal(n, CInt(Scalar("SELECT COUNT(*) FROM STU_DanhSach WHERE ID_lop = @p0 AND FIND_IN_SET(ID_sv, @p1)", idLop, ids.ToString)))
                    UDB.ExecuteP("DELETE FROM STU_DanhSach WHERE ID_lop = @p0 AND FIND_IN_SET(ID_sv, @p1)", idLop, ids.ToString)
                End Sub)
    End Sub

    <Fact>
    Public Sub ClassOfficerIsAddedListedAndDeleted()
        Gui.Run(Sub()
                    Login("117320")
                    Dim idLop As Integer = CInt(Scalar("SELECT MIN(ID_lop) FROM STU_DanhSach"))
                    Dim idSv As Integer = CInt(Scalar("SELECT MIN(ID_sv) FROM STU_DanhSach WHERE ID_lop = @p0", idLop))
                    UDB.ExecuteP("DELETE FROM STU_CanBoLop WHERE ID_sv = @p0", idSv)
                    Dim f As New frmESS_CanBoLop("0," & idSv, idLop.ToString, False, New ArrayList From {idSv})
                    f.Show()
                    Combo(f, "cmbChuc_danh").SelectedValue = 1
                    Click(f, "cmdSave")
                    Dim dt As DataTable = New ESS.BLL.BLL.CanBoLop_BLL(idLop.ToString).Load_CanBoLop_List()
                    Dim rows = dt.Select("ID_sv = " & idSv)
                    Assert.Single(rows)
                    Assert.Equal(Now.Year, CInt(rows(0)("Nam_bat_dau")))
                    Dim lst As New frmESS_CanBoLopList
                    lst.Show()
                    Reports = CatchReports()
                    Click(lst, "cmdPrintList")
                    Assert.Single(Reports)
                    Assert.IsType(Of rpt_ThongKeCanBoLop)(Reports(0))
                    Call New ESS.BLL.BLL.CanBoLop_BLL().Delete_CanBoLop(idSv, Now.Year, 1)
                    Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM STU_CanBoLop WHERE ID_sv = @p0", idSv)))
                End Sub)
    End Sub

    <Fact>
    Public Sub HeadCountReportsArePrinted()
        Gui.Run(Sub()
                    Login("117319")
                    Reports = CatchReports()
                    Dim f As New frmESS_ThongKeSiSo_New
                    f.Show()
                    Combo(f, "cbxKhoa").SelectedIndex = Combo(f, "cbxKhoa").Items.Count - 1
                    CType(Ctl(f, "dtpNgay"), DateTimePicker).Checked = True
                    CType(Ctl(f, "dtpNgay"), DateTimePicker).Value = New Date(2030, 1, 1)
                    Click(f, "btnInDanhSach")
                    Click(f, "btnTomTat")
                    Assert.Equal(2, Reports.Count)
                    Assert.IsType(Of STU_ThongKe_SiSo_New)(Reports(0))
                    Assert.True(CType(Reports(0).DataSource, DataView).Count > 0)
                    Assert.IsType(Of STU_ThongKe_SiSo_New_TomTat)(Reports(1))
                    Dim g As New frmESS_ThongKeSiSoSinhVien
                    g.Show()
                    For Each b As String In {"btnTheoKhoa", "btnHe", "SimpleButton1", "SimpleButton2"}
                        Click(g, b)
                    Next
                    Assert.Equal(6, Reports.Count)
                End Sub)
    End Sub

    <Fact>
    Public Sub StudentRecordPrintsCvAndCards()
        Gui.Run(Sub()
                    Login("11232")
                    Reports = CatchReports()
                    Dim idLop As Integer = CInt(Scalar("SELECT MIN(ID_lop) FROM STU_DanhSach"))
                    Dim f As New frmESS_HoSoSinhVien
                    f.Show()
                    Dim trv As TreeViewLop = Ctl(f, "trvLop")
                    Dim tv As TreeView = Ctl(trv, "trvLop")
                    Dim node As TreeNode = Nothing
                    For Each n1 As TreeNode In tv.Nodes
                        For Each n2 As TreeNode In n1.Nodes
                            For Each n3 As TreeNode In n2.Nodes
                                For Each n4 As TreeNode In n3.Nodes
                                    If n4.Tag.ToString.Split("#"c)(3) = idLop.ToString Then node = n4
                                Next
                            Next
                        Next
                    Next
                    tv.SelectedNode = node
                    Application.DoEvents()
                    Dim grd As DataGridView = Ctl(f, "grdDanhSach")
                    Assert.True(grd.Rows.Count > 0)
                    Click(f, "cmdTheSV")
                    Assert.Contains(Messages, Function(m) m.Contains("chọn sinh viên"))
                    CType(Ctl(f, "chkAll"), CheckBox).Checked = True
                    Click(f, "cmdTheSV")
                    Click(f, "cmdTheSV_MatSau")
                    grd.CurrentCell = grd.Rows(0).Cells(1)
                    Click(f, "cmdLyLich")
                    Assert.Equal(3, Reports.Count)
                    Assert.IsType(Of rptTheSinhVien)(Reports(0))
                    Assert.IsType(Of rptTheSinhVien_MatSau)(Reports(1))
                    Assert.IsType(Of rptSTUDENT_SoLuocLyLich)(Reports(2))
                End Sub)
    End Sub

    <Fact>
    Public Sub SimpleAndAdvancedSearchFindAStudent()
        Gui.Run(Sub()
                    Login("11241")
                    Dim name As String = Scalar("SELECT Ho_ten FROM STU_HoSoSinhVien ORDER BY ID_sv LIMIT 1")
                    Dim f As New frmESS_TimKiemDonGian
                    f.Show()
                    Click(f, "cmdSearch")
                    Assert.Contains(Messages, Function(m) m.Contains("dấu đỏ"))
                    Ctl(f, "txtTu_khoa").Text = name
                    Click(f, "cmdSearch")
                    Assert.True(CType(CType(Ctl(f, "grdKetQua"), DataGridView).DataSource, DataView).Count >= 1)
                    Dim g As New cmbFieldGroup
                    g.Show()
                    Combo(g, "cmbField").SelectedValue = "Ho_ten"
                    Combo(g, "cmbOpera").Text = "like"
                    Ctl(g, "txtValue").Text = name
                    Click(g, "cmdSearch")
                    Assert.True(CType(CType(Ctl(g, "grdKetQua"), DataGridView).DataSource, DataView).Count >= 1)
                End Sub)
    End Sub
    ' A node of a class tree whose tag ends with the class ID.
    Private Shared Function ClassNode(ByVal nodes As TreeNodeCollection, ByVal idLop As Integer) As TreeNode
        For Each n As TreeNode In nodes
            Dim parts() As String = n.Tag.ToString.Split("#"c)
            If parts.Length >= 4 AndAlso parts(3) = idLop.ToString Then Return n
            Dim found As TreeNode = ClassNode(n.Nodes, idLop)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    <Fact>
    Public Sub ClassListShowsGraduatesAndDeletes()
        Gui.Run(Sub()
                    Login("11223")
                    UDB.ExecuteP("DELETE FROM STU_Lop WHERE Ten_lop LIKE 'TLOP%'")
                    Dim f As New frmESS_Lop
                    f.Show()
                    Combo(f, "cmbID_he").SelectedValue = 30
                    Combo(f, "cmbID_khoa").SelectedValue = 2
                    Combo(f, "cmbID_chuyen_nganh").SelectedValue = 2
                    Ctl(f, "txtKhoa_hoc").Text = "2027"
                    Ctl(f, "txtTen_lop").Text = "TLOP3"
                    Click(f, "cmdSave")
                    Dim id As Integer = CInt(f.mID_lop.Split(","c)(1))
                    f.Close()
                    Dim lst As New frmESS_LopList
                    lst.Show()
                    Dim tv As TreeView = Ctl(Ctl(lst, "TreeViewChuyenNganh"), "trvLop")
                    tv.SelectedNode = ClassNode(tv.Nodes, id)
                    Application.DoEvents()
                    Assert.Equal("1", Ctl(lst, "labSo_lop").Text)
                    Click(lst, "cmdRemove1")
                    Assert.True(CBool(Scalar("SELECT Ra_truong FROM STU_Lop WHERE ID_lop = @p0", id)))
                    ' A graduated class leaves the tree until "also graduated classes" is ticked.
                    CType(Ctl(lst, "chkRa_truong"), CheckBox).Checked = True
                    CType(Ctl(lst, "chkRa_truong"), CheckBox).Checked = False
                    Assert.Null(ClassNode(tv.Nodes, id))
                    CType(Ctl(lst, "chkRa_truong"), CheckBox).Checked = True
                    tv.SelectedNode = ClassNode(tv.Nodes, id)
                    Application.DoEvents()
                    Click(lst, "cmdRemove2")
                    Assert.False(CBool(Scalar("SELECT Ra_truong FROM STU_Lop WHERE ID_lop = @p0", id)))
                    Click(lst, "cmdDelete")
                    Assert.Contains(Messages, Function(m) m.Contains("Đã xóa"))
                    Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM STU_Lop WHERE ID_lop = @p0", id)))
                End Sub)
    End Sub

    <Fact>
    Public Sub OldAssignmentScreenSearchesSortsAndAssigns()
        Gui.Run(Sub()
                    Login("11224")
                    Dim dr As DataRow = UDB.SelectTableP("SELECT ID_sv, Ho_ten, ID_he FROM STU_HoSoSinhVien WHERE ID_sv NOT IN (SELECT ID_sv FROM STU_DanhSach) ORDER BY ID_sv LIMIT 1").Rows(0)
                    Dim f As New frmESS_PhanLop
                    f.Show()
                    Combo(f, "cmbHe").SelectedValue = dr("ID_he")
                    ' A search field without an operator is reported.
                    Combo(f, "cmbF1").SelectedValue = "Ma_sv"
                    Combo(f, "cmbF1").SelectedValue = "Ho_ten"
                    Combo(f, "cmbOpera").SelectedIndex = -1
                    Click(f, "cmdSearch")
                    Assert.Contains(Messages, Function(m) m.Contains("dấu đỏ"))
                    Combo(f, "cmbOpera").Text = "like"
                    Ctl(f, "cmbValue").Text = dr("Ho_ten")
                    Click(f, "cmdSearch")
                    Dim dv As DataView = CType(Ctl(f, "grdViewDanhSach"), DataGridView).DataSource
                    Assert.Equal(1, dv.Count)
                    dv(0)("Chon") = 1
                    Click(f, "cmdAdd1")
                    Dim dvSx As DataView = CType(Ctl(f, "grdHoSo"), DataGridView).DataSource
                    dvSx(0)("Chon") = 1
                    Click(f, "btnAdd")
                    Assert.Equal(1, CType(CType(Ctl(f, "grdHoSoSx"), DataGridView).DataSource, DataView).Count)
                    Dim dvLop As DataView = CType(Ctl(f, "grdDsLopChon"), DataGridView).DataSource
                    dvLop(0)("Chon") = True
                    Dim idLop As Integer = dvLop(0)("ID_lop")
                    Click(f, "cmdProcess")
                    Assert.Contains(Messages, Function(m) m.Contains("cập nhật thành công"))
                    Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM STU_DanhSach WHERE ID_sv = @p0 AND ID_lop = @p1", dr("ID_sv"), idLop)))
                    UDB.ExecuteP("DELETE FROM STU_DanhSach WHERE ID_sv = @p0", dr("ID_sv"))
                End Sub)
    End Sub

    <Fact>
    Public Sub OfficerDialogOpensFromTheListAndSaves()
        Gui.Run(Sub()
                    Login("117320")
                    Dim idLop As Integer = CInt(Scalar("SELECT MIN(ID_lop) FROM STU_DanhSach"))
                    Dim idSv As Integer = CInt(Scalar("SELECT MIN(ID_sv) FROM STU_DanhSach WHERE ID_lop = @p0", idLop))
                    UDB.ExecuteP("DELETE FROM STU_CanBoLop WHERE ID_sv = @p0", idSv)
                    Dim lst As New frmESS_CanBoLopList
                    lst.Show()
                    Dim tv As TreeView = Ctl(Ctl(lst, "trvLop"), "trvLop")
                    tv.SelectedNode = ClassNode(tv.Nodes, idLop)
                    Application.DoEvents()
                    Dim grv As Object = CType(Ctl(lst, "grcDanhSach"), Object)
                    Dim dv As DataView = grv.DataSource
                    dv.RowFilter = "ID_sv = " & idSv
                    dv(0)("Chon") = True
                    dv.RowFilter = ""
                    Gui.OnTick = Sub(d)
                                     If TypeOf d Is frmESS_CanBoLop AndAlso d.Visible AndAlso d.Tag Is Nothing Then
                                         d.Tag = "done"
                                         Combo(d, "cmbChuc_danh").SelectedValue = 2
                                         d.BeginInvoke(New Action(Sub() Click(d, "cmdSave")))
                                     End If
                                 End Sub
                    Click(lst, "cmdAdd")
                    Dim dvCB As DataView = CType(Ctl(lst, "grcDanhSachChon"), Object).DataSource
                    dvCB.RowFilter = "ID_sv = " & idSv
                    Assert.Equal(1, dvCB.Count)
                    Assert.Equal(2, CInt(dvCB(0)("ID_chuc_danh")))
                    dvCB(0)("Chon") = True
                    Click(lst, "cmdDelete")
                    Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM STU_CanBoLop WHERE ID_sv = @p0", idSv)))
                End Sub)
    End Sub

    <Fact>
    Public Sub SelfFundedMarkIsSavedAndCreditClassHoldsStudents()
        Gui.Run(Sub()
                    Login("112318")
                    Dim idLop As Integer = CInt(Scalar("SELECT MIN(ID_lop) FROM STU_DanhSach"))
                    Dim idSv As Integer = CInt(Scalar("SELECT MIN(ID_sv) FROM STU_DanhSach WHERE ID_lop = @p0", idLop))
                    Dim f As New frmESS_DanhSachSinhVienNgoaiNganSach
                    f.Show()
                    Dim tv As TreeView = Ctl(Ctl(f, "trvLop"), "trvLop")
                    tv.SelectedNode = ClassNode(tv.Nodes, idLop)
                    Application.DoEvents()
                    Dim dv As DataView = CType(Ctl(f, "grdDanhSach"), DataGridView).DataSource
                    dv.RowFilter = "ID_sv = " & idSv
                    dv(0)("Ngoai_ngan_sach") = True
                    Click(f, "cmdSave")
                    Assert.True(CBool(Scalar("SELECT Ngoai_ngan_sach FROM STU_DanhSach WHERE ID_sv = @p0 AND ID_lop = @p1", idSv, idLop)))
                    UDB.ExecuteP("UPDATE STU_DanhSach SET Ngoai_ngan_sach = 0 WHERE ID_sv = @p0", idSv)

                    gFunctionID = "11240"
                    UDB.ExecuteP("DELETE FROM STU_LopTinChi WHERE Ten_lop_tc = 'TTC1'")
                    Dim g As New frmESS_DanhSachSinhVienLopTinChi
                    g.Show()
                    Click(g, "cmdAddLop")
                    Assert.Contains(Messages, Function(m) m.Contains("dấu đỏ"))
                    Ctl(g, "txtTen_lop_tc").Text = "TTC1"
                    Ctl(g, "txtTen_mon_hoc").Text = "Tin học"
                    Click(g, "cmdAddLop")
                    Dim grdLop As DataGridView = Ctl(g, "grdLopTinChi")
                    Dim dvLop As DataView = grdLop.DataSource
                    Dim i As Integer = Enumerable.Range(0, dvLop.Count).First(Function(k) dvLop(k)("Ten_lop_tc").ToString = "TTC1")
                    grdLop.CurrentCell = grdLop.Rows(i).Cells(0)
                    Ctl(g, "txtMa_sv").Text = Scalar("SELECT Ma_sv FROM STU_HoSoSinhVien WHERE ID_sv = @p0", idSv)
                    Click(g, "cmdAddSV")
                    Assert.Equal("1", Ctl(g, "lblSo_sv").Text)
                    Click(g, "cmdDeleteLop")
                    Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM STU_LopTinChi WHERE Ten_lop_tc = 'TTC1'")))
                End Sub)
    End Sub

    <Fact>
    Public Sub StatisticsScreensListAndPrint()
        Gui.Run(Sub()
                    Login("117316")
                    Reports = CatchReports()
                    Dim f As New frmESS_ThongKeHoSoSinhVien
                    f.Show()
                    Assert.True(CType(CType(Ctl(f, "grdThongKe"), DataGridView).DataSource, DataView).Count > 0)
                    Click(f, "cmdPrint")
                    Dim g As New frmESS_ThongKeBDSinhVien
                    g.Show()
                    Click(g, "cmdPrint")
                    Dim h As New frmESS_DanhSachLop
                    h.Show()
                    Dim idLop As Integer = CInt(Scalar("SELECT MIN(ID_lop) FROM STU_DanhSach"))
                    Dim tv As TreeView = Ctl(Ctl(h, "trvLop"), "trvLop")
                    tv.SelectedNode = ClassNode(tv.Nodes, idLop)
                    Application.DoEvents()
                    Assert.Equal(CInt(Scalar("SELECT COUNT(*) FROM STU_DanhSach WHERE ID_lop = @p0", idLop)).ToString, Ctl(h, "lblSo_sv").Text)
                    Click(h, "cmdPrint")
                    Assert.Equal(3, Reports.Count)
                End Sub)
    End Sub
    <Fact>
    Public Sub AreaScreensOpenFromTheMainWindow()
        Gui.Run(Sub()
                    Dim main As frmESS_Main = MainTests.OpenMain()
                    Dim screens As New Dictionary(Of String, Type) From {
                        {"Quản lý lớp", GetType(frmESS_LopList)}, {"Phân lớp cho sinh viên", GetType(frmESS_PhanLopChoSinhVien)},
                        {"Danh sách lớp", GetType(frmESS_DanhSachLop)}, {"Hồ sơ sinh viên", GetType(frmESS_HoSoSinhVien)},
                        {"Danh sách sinh viên ngoài ngân sách", GetType(frmESS_DanhSachSinhVienNgoaiNganSach)},
                        {"Quản lý lớp tín chỉ", GetType(frmESS_DanhSachSinhVienLopTinChi)}, {"Tìm kiếm đơn giản", GetType(frmESS_TimKiemDonGian)},
                        {"Tra cứu tìm kiếm nâng cao", GetType(cmbFieldGroup)}, {"Thống kê hồ sơ sinh viên", GetType(frmESS_ThongKeHoSoSinhVien)},
                        {"Thống kê ban đại diện", GetType(frmESS_ThongKeBDSinhVien)}, {"Thống kê sĩ số", GetType(frmESS_ThongKeSiSo_New)},
                        {"Quản lý cán bộ lớp", GetType(frmESS_CanBoLopList)}}
                    For Each kv In screens
                        Dim frm As Form = MainTests.OpenScreen(main, kv.Key)
                        Assert.IsType(kv.Value, frm)
                    Next
                    Assert.Empty(Messages)
                End Sub)
    End Sub

    <Fact>
    Public Sub NewClassIsListedAfterItIsSaved()
        Gui.Run(Sub()
                    Login("11223")
                    UDB.ExecuteP("DELETE FROM STU_Lop WHERE Ten_lop LIKE 'TLOP%'")
                    Watch()
                    Dim lst As New frmESS_LopList
                    lst.Show()
                    Dim tv As TreeView = Ctl(lst, "trvLop")
                    tv.SelectedNode = tv.Nodes.Cast(Of TreeNode).First(Function(n) n.Tag = "29")
                    Application.DoEvents()
                    Answer(Of frmESS_Lop)(Sub(f)
                                               Combo(f, "cmbID_he").SelectedValue = 29
                                               Combo(f, "cmbID_khoa").SelectedValue = 1
                                               Combo(f, "cmbID_chuyen_nganh").SelectedValue = 1
                                               Ctl(f, "txtKhoa_hoc").Text = "2027"
                                               Ctl(f, "txtTen_lop").Text = "TLOP3"
                                               Click(f, "cmdSave")
                                               f.Close()
                                           End Sub)
                    Click(lst, "cmdAdd")
                    Dim dv As DataView = lst.grvDanhSach.DataSource
                    Assert.Contains("TLOP3", dv.Cast(Of DataRowView).Select(Function(r) r("Ten_lop").ToString))
                    UDB.ExecuteP("DELETE FROM STU_Lop WHERE Ten_lop LIKE 'TLOP%'")
                End Sub)
    End Sub
End Class
