Imports ESS.Machine

Namespace Global.ESS.BLL.BLL
    ''' <summary>
    ''' The students of a scholarship run (STU_DanhSachHocBong, one list per fund STU_QuyHocBong).
    ''' Scholarship band (ID_xep_loai_hb): the lower of the study rank and the conduct rank, 1 Xuất
    ''' sắc, 2 Giỏi, 3 Khá (4..7 get nothing); 0 when the student has a discipline of the term not
    ''' cleared, a subject without a mark or under 5, or no conduct score.
    ''' </summary>
    Public Class DanhSachHocBong_BLL
        Private mID_lops As String = "0"
        Private mHoc_ky As Integer
        Private mNam_hoc As String = ""

        Private Const SelectSql As String =
            "SELECT hb.ID_phan_bo, hb.ID_sv, hs.Ma_sv, hs.Ho_ten, hs.Ngay_sinh," &
            " COALESCE((SELECT l.Ten_lop FROM STU_DanhSach ds JOIN STU_Lop l ON l.ID_lop = ds.ID_lop WHERE ds.ID_sv = hb.ID_sv ORDER BY ds.ID_lop DESC LIMIT 1), '') AS Ten_lop," &
            " COALESCE(d.Ten_dt_hb, '') AS Ma_dt, hb.ID_xep_loai_hb, hb.ID_xep_loai_HT, hb.ID_xep_loai_RL," &
            " CASE hb.ID_xep_loai_hb WHEN 1 THEN 'Xuất sắc' WHEN 2 THEN 'Giỏi' WHEN 3 THEN 'Khá' ELSE '' END AS Xep_loai_HB," &
            " CASE hb.ID_xep_loai_HT WHEN 1 THEN 'Xuất sắc' WHEN 2 THEN 'Giỏi' WHEN 3 THEN 'Khá' WHEN 4 THEN 'Trung bình khá' WHEN 5 THEN 'Trung bình' WHEN 6 THEN 'Yếu' WHEN 7 THEN 'Kém' ELSE '' END AS Xep_loai_HT," &
            " COALESCE((SELECT x.Xep_loai FROM STU_XeploaiRenLuyen x WHERE x.ID_xep_loai = hb.ID_xep_loai_RL), '') AS Xep_loai_RL," &
            " hb.TBCHT10 AS TBCHT, hb.TBCHT10 AS TBCHT_HB, hb.TBCHT10, hb.TBCHT10 AS TBCHT10_HB, hb.Diem_thuong, hb.Tong_so_tin_chi_dk, hb.Tong_diem_rl," &
            " hb.Dat_hb, hb.So_tien_hoc_bong AS So_tien, hb.So_tien_hoc_bong AS Tong_tien" &
            " FROM STU_DanhSachHocBong hb JOIN STU_HoSoSinhVien hs ON hs.ID_sv = hb.ID_sv" &
            " LEFT JOIN STU_DoiTuongHocBong d ON d.ID_dt_hb = hs.ID_doi_tuong_TC" &
            " WHERE hb.ID_phan_bo = @p0"

        Public Sub New(ByVal dsID_lop As String, ByVal Hoc_ky As Integer, ByVal Nam_hoc As String)
            If dsID_lop IsNot Nothing AndAlso dsID_lop.Trim <> "" Then mID_lops = dsID_lop
            mHoc_ky = Hoc_ky
            mNam_hoc = Nam_hoc
        End Sub

        ''' <summary>
        ''' The students of dtDiem (Diem_BLL.TongHopDiemHocKy_XetHocBong) with their discipline of the
        ''' term (Xu_ly_ky_luat, from dtKyLuat) and their scholarship band ID_xep_loai_HB / Xep_loai_HB.
        ''' SoSV_Lop receives the number of students of the classes.
        ''' </summary>
        Public Function DanhSachSV_XetHocBong(ByVal dtDSSV As DataTable, ByVal dtDiem As DataTable, ByVal dtKyLuat As DataTable, ByVal dtHanhKiem As DataTable,
                                              ByVal Hoc_ky As Integer, ByVal Nam_hoc As String, ByRef SoSV_Lop As Integer) As DataTable
            Dim dt As DataTable = dtDiem.Copy
            dt.Columns.Add("Xu_ly_ky_luat", GetType(String))
            dt.Columns.Add("Dat_tien_do", GetType(Boolean))
            dt.Columns.Add("ID_xep_loai_HB", GetType(Integer))
            dt.Columns.Add("Xep_loai_HB", GetType(String))
            For Each r As DataRow In dt.Rows
                Dim kl As New List(Of String)
                If dtKyLuat IsNot Nothing Then
                    For Each k As DataRow In dtKyLuat.Select("ID_sv = " & r("ID_sv").ToString)
                        kl.Add(k("Xu_ly").ToString)
                    Next
                End If
                r("Xu_ly_ky_luat") = String.Join(", ", kl)
                r("Dat_tien_do") = CInt(r("So_mon_no")) = 0
                Dim band As Integer = 0
                If kl.Count = 0 AndAlso CInt(r("So_mon_no")) = 0 AndAlso Not IsDBNull(r("ID_xep_loai_RL")) Then
                    band = Math.Max(CInt(r("ID_xep_loai_HT")), CInt(r("ID_xep_loai_RL")))
                End If
                r("ID_xep_loai_HB") = band
                r("Xep_loai_HB") = If(band >= 1 AndAlso band <= 3, Diem_BLL.TenXepLoai(band), "")
            Next
            SoSV_Lop = If(dtDSSV Is Nothing, 0, dtDSSV.Rows.Count)
            Return dt
        End Function

        Public Sub Delete_DanhSachHocBong(ByVal ID_hb As Integer)
            UDB.ExecuteP("DELETE FROM STU_DanhSachHocBong WHERE ID_phan_bo = @p0", ID_hb)
        End Sub

        Public Sub Insert_DanhSachHocBong(ByVal o As ESS.Entity.Entity.DanhSachHocBong)
            UDB.ExecuteP("INSERT INTO STU_DanhSachHocBong (ID_phan_bo, ID_sv, ID_xep_loai_hb, ID_xep_loai_HT, ID_xep_loai_RL, TBCHT10, Diem_thuong," &
                " Tong_so_tin_chi_dk, Tong_diem_rl, Dat_hb, So_tien_hoc_bong) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10)",
                o.ID_phan_bo, o.ID_sv, o.ID_xep_loai_hb, o.ID_xep_loai_HT, o.ID_xep_loai_RL, o.TBCHT10, o.Diem_thuong,
                o.Tong_so_tin_chi_dk, o.Tong_diem_rl, o.Dat_hb, o.So_tien_hoc_bong)
        End Sub

        ''' <summary>The students of the fund's run who were awarded. So_thich_can receives the number
        ''' of eligible students (bands 1-3), So_thich_dat the number awarded.</summary>
        Public Function DanhSachSV_DaXet(ByVal ID_hb As Integer, ByRef So_thich_can As Integer, ByRef So_thich_dat As Integer) As DataTable
            Dim dt As DataTable = UDB.SelectTableP(SelectSql & " AND hb.Dat_hb = 1 ORDER BY hb.ID_xep_loai_hb, hb.TBCHT10 DESC, hb.Tong_diem_rl DESC", ID_hb)
            So_thich_dat = dt.Rows.Count
            So_thich_can = DanhSachSV_DuDieuKien(ID_hb).Rows.Count
            Return dt
        End Function

        ''' <summary>The students of the fund's run who were not awarded.</summary>
        Public Function DanhSachSV_ChuaDat(ByVal ID_hb As Integer) As DataTable
            Return UDB.SelectTableP(SelectSql & " AND hb.Dat_hb = 0 ORDER BY hb.ID_xep_loai_hb, hb.TBCHT10 DESC, hb.Tong_diem_rl DESC", ID_hb)
        End Function

        ''' <summary>The students of the fund's run eligible for a scholarship (bands 1-3).</summary>
        Public Function DanhSachSV_DuDieuKien(ByVal ID_hb As Integer) As DataTable
            Return UDB.SelectTableP(SelectSql & " AND hb.ID_xep_loai_hb BETWEEN 1 AND 3 ORDER BY hb.ID_xep_loai_hb, hb.TBCHT10 DESC, hb.Tong_diem_rl DESC", ID_hb)
        End Function
    End Class

    ''' <summary>The classes a scholarship fund is shared among (STU_QuyHocBongPhanBo, else the fund's
    ''' own ID_lops).</summary>
    Public Class QuyHocBongPhanBo_BLL
        Private mID_hb As Integer
        Private mID_lops As String = ""

        Public Sub New(ByVal ID_hb As Integer, ByVal dsID_lop As String)
            mID_hb = ID_hb
            mID_lops = dsID_lop
        End Sub

        Public Function HienThi_ESSQuyHocBongPhanBo(ByVal ID_hb As Integer) As ESS.Entity.Entity.QuyHocBongPhanBo
            Return New ESS.Entity.Entity.QuyHocBongPhanBo With {.ID_hb = ID_hb, .ID_lops = Lop_Phan_Bo(ID_hb)}
        End Function

        Public Function Lop_Phan_Bo(ByVal ID_hb As Integer) As String
            Dim o As Object = UDB.ExecuteScalarP("SELECT COALESCE((SELECT GROUP_CONCAT(p.ID_lop ORDER BY p.ID_lop) FROM STU_QuyHocBongPhanBo p WHERE p.ID_hb = @p0)," &
                " (SELECT q.ID_lops FROM STU_QuyHocBong q WHERE q.ID_hb = @p0), '')", ID_hb)
            Return If(o Is Nothing OrElse IsDBNull(o), "", o.ToString)
        End Function
    End Class
    ''' <summary>The allowance list of a term (menu 533): the students of some classes who belong to an
    ''' allowance group (STU_HoSoSinhVien.ID_doi_tuong_TC) get the allowance (STU_KKHT 7) in STU_Hoc_bong,
    ''' whose amounts are then set on the amount screen (frmESS_DanhSachHB).</summary>
    Public Class TroCapHocBong_BLL
        Public Const ID_kkht_TroCap As Integer = 7
        Private mID_lops As String = "0"
        Private mHoc_ky As Integer
        Private mNam_hoc As String = ""

        Public Sub New(ByVal dsID_lop As String, ByVal Hoc_ky As Integer, ByVal Nam_hoc As String)
            If dsID_lop IsNot Nothing AndAlso dsID_lop.Trim <> "" Then mID_lops = dsID_lop
            mHoc_ky = Hoc_ky
            mNam_hoc = Nam_hoc
        End Sub

        ''' <summary>The students of the classes with an allowance group; Da_lap tells whether they are
        ''' already on the term's list, Chon (False) is for ticking.</summary>
        Public Function DanhSach() As DataTable
            Dim dt As DataTable = UDB.SelectTableP("SELECT hs.ID_sv, hs.Ma_sv, hs.Ho_ten, hs.Ngay_sinh, l.Ten_lop, d.Ten_dt_hb," &
                " EXISTS (SELECT 1 FROM STU_Hoc_bong hb WHERE hb.ID_sv = hs.ID_sv AND hb.Hoc_ky = @p1 AND hb.Nam_hoc = @p2 AND hb.ID_kkht = @p3) AS Da_lap" &
                " FROM STU_DanhSach ds JOIN STU_HoSoSinhVien hs ON hs.ID_sv = ds.ID_sv JOIN STU_Lop l ON l.ID_lop = ds.ID_lop" &
                " JOIN STU_DoiTuongHocBong d ON d.ID_dt_hb = hs.ID_doi_tuong_TC" &
                " WHERE FIND_IN_SET(ds.ID_lop, REPLACE(@p0, ' ', '')) > 0" &
                " ORDER BY l.Ten_lop, SUBSTRING_INDEX(TRIM(hs.Ho_ten), ' ', -1), hs.Ho_ten", mID_lops, mHoc_ky, mNam_hoc, ID_kkht_TroCap)
            KyLuat_BLL.ToBoolean(dt, "Da_lap")
            dt.Columns.Add("Chon", GetType(Boolean))
            For Each r As DataRow In dt.Rows
                r("Chon") = False
            Next
            Return dt
        End Function

        ''' <summary>Puts the student on the term's allowance list (a scholarship of another kind of the
        ''' term is left as it is).</summary>
        Public Sub Them(ByVal ID_sv As Integer)
            UDB.ExecuteP("INSERT IGNORE INTO STU_Hoc_bong (ID_sv, Hoc_ky, Nam_hoc, ID_kkht, Phan_tram_huong) VALUES (@p0, @p1, @p2, @p3, 100)", ID_sv, mHoc_ky, mNam_hoc, ID_kkht_TroCap)
        End Sub

        Public Sub Xoa(ByVal ID_sv As Integer)
            UDB.ExecuteP("DELETE FROM STU_Hoc_bong WHERE ID_sv = @p0 AND Hoc_ky = @p1 AND Nam_hoc = @p2 AND ID_kkht = @p3", ID_sv, mHoc_ky, mNam_hoc, ID_kkht_TroCap)
        End Sub
    End Class
End Namespace

Namespace Global.ESS.BLL.Bussines
    ''' <summary>Scholarship funds (STU_QuyHocBong) of a term and the results of their runs
    ''' (STU_QuyHocBongKetQua).</summary>
    Public Class QuyHocBong_Bussines
        Private mHoc_ky As Integer
        Private mNam_hoc As String = ""

        Public Sub New()
        End Sub

        Public Sub New(ByVal Hoc_ky As Integer, ByVal Nam_hoc As String)
            mHoc_ky = Hoc_ky
            mNam_hoc = Nam_hoc
        End Sub

        ''' <summary>The fund's budget.</summary>
        Public Function GetTongTienPhanBo(ByVal ID_hb As Integer) As Integer
            Dim o As Object = UDB.ExecuteScalarP("SELECT Sotien_ngansach FROM STU_QuyHocBong WHERE ID_hb = @p0", ID_hb)
            Return If(o Is Nothing OrElse IsDBNull(o), 0, CInt(o))
        End Function

        ''' <summary>The funds of the term: ID_hb and a label (fund type, trade, course, budget).</summary>
        Public ReadOnly Property DanhSach_ID_hb As DataTable
            Get
                Return UDB.SelectTableP("SELECT q.ID_hb, CONCAT('Quỹ ', q.ID_hb, ' - ', COALESCE(lq.Loai_quy, ''), ' - ', COALESCE(n.Ten_nganh, ''), ' khóa ', COALESCE(q.Tu_khoa, '')," &
                    " ' (', FORMAT(COALESCE(q.Sotien_ngansach, 0), 0), ')') AS Ten_quy" &
                    " FROM STU_QuyHocBong q LEFT JOIN ACC_LoaiQuy lq ON lq.ID_quy = q.ID_quy LEFT JOIN STU_Nganh n ON n.ID_nganh = q.ID_nganh" &
                    " WHERE q.Hoc_ky = @p0 AND q.Nam_hoc = @p1 ORDER BY q.ID_hb", mHoc_ky, mNam_hoc)
            End Get
        End Property

        Public Function ESSQuyHocBongKetQua_Delete(ByVal o As ESS.Entity.QuyHocBongKetQua) As Integer
            Return UDB.ExecuteP("DELETE FROM STU_QuyHocBongKetQua WHERE ID_hb = @p0", o.ID_hb)
        End Function

        Public Function ESSQuyHocBong_Insert_KetQua(ByVal o As ESS.Entity.QuyHocBongKetQua) As Integer
            Return UDB.ExecuteP("INSERT INTO STU_QuyHocBongKetQua (ID_hb, Sotien_ngansach, Xuat_sac, Gioi, Kha, Tong_chi, Ghi_chu) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6)",
                o.ID_hb, o.Sotien_ngansach, o.XuatSac, o.Gioi, o.Kha, o.Tong_chi, o.GhiChu)
        End Function

        ''' <summary>The funds of the term with their type, trade and the names of their classes.</summary>
        Public Function Load_QuyHocBong() As DataTable
            Return UDB.SelectTableP("SELECT q.ID_hb, q.ID_quy, COALESCE(lq.Loai_quy, '') AS Loai_quy, q.ID_nganh, COALESCE(n.Ten_nganh, '') AS Ten_nganh, q.Tu_khoa," &
                " q.Sotien_ngansach, q.So_tien_xuat_sac, q.So_tien_gioi, q.So_tien_kha, COALESCE(q.ID_lops, '') AS ID_lops," &
                " COALESCE((SELECT GROUP_CONCAT(l.Ten_lop ORDER BY l.Ten_lop SEPARATOR ', ') FROM STU_Lop l WHERE FIND_IN_SET(l.ID_lop, q.ID_lops) > 0), '') AS Ten_lops" &
                " FROM STU_QuyHocBong q LEFT JOIN ACC_LoaiQuy lq ON lq.ID_quy = q.ID_quy LEFT JOIN STU_Nganh n ON n.ID_nganh = q.ID_nganh" &
                " WHERE q.Hoc_ky = @p0 AND q.Nam_hoc = @p1 ORDER BY q.ID_hb", mHoc_ky, mNam_hoc)
        End Function

        ''' <summary>Stores a fund of the term (ID_hb 0 adds it) and its classes; returns its ID_hb.</summary>
        Public Function Save_QuyHocBong(ByVal ID_hb As Integer, ByVal ID_quy As Integer, ByVal ID_nganh As Integer, ByVal Tu_khoa As Integer, ByVal Sotien_ngansach As Decimal,
                                        ByVal So_tien_xuat_sac As Decimal, ByVal So_tien_gioi As Decimal, ByVal So_tien_kha As Decimal, ByVal ID_lops As String) As Integer
            If ID_hb = 0 Then
                ID_hb = CInt(UDB.ExecuteScalarP("INSERT INTO STU_QuyHocBong (Hoc_ky, Nam_hoc) VALUES (@p0, @p1); SELECT LAST_INSERT_ID();", mHoc_ky, mNam_hoc))
            End If
            UDB.ExecuteP("UPDATE STU_QuyHocBong SET ID_quy = @p1, ID_nganh = @p2, Tu_khoa = @p3, Sotien_ngansach = @p4, So_tien_xuat_sac = @p5, So_tien_gioi = @p6," &
                " So_tien_kha = @p7, ID_lops = @p8 WHERE ID_hb = @p0", ID_hb, ID_quy, ID_nganh, Tu_khoa, Sotien_ngansach, So_tien_xuat_sac, So_tien_gioi, So_tien_kha, ID_lops)
            UDB.ExecuteP("DELETE FROM STU_QuyHocBongPhanBo WHERE ID_hb = @p0; INSERT INTO STU_QuyHocBongPhanBo (ID_hb, ID_lop) SELECT @p0, l.ID_lop FROM STU_Lop l WHERE FIND_IN_SET(l.ID_lop, @p1) > 0", ID_hb, ID_lops)
            Return ID_hb
        End Function

        ''' <summary>Removes a fund with its classes, its run and its result.</summary>
        Public Sub Delete_QuyHocBong(ByVal ID_hb As Integer)
            UDB.ExecuteP("DELETE FROM STU_QuyHocBongPhanBo WHERE ID_hb = @p0; DELETE FROM STU_DanhSachHocBong WHERE ID_phan_bo = @p0;" &
                " DELETE FROM STU_QuyHocBongKetQua WHERE ID_hb = @p0; DELETE FROM STU_QuyHocBong WHERE ID_hb = @p0", ID_hb)
        End Sub
    End Class
End Namespace
