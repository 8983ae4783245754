Imports ESS.Entity.Entity
Imports ESS.Machine

Namespace Global.ESS.BLL.BLL
    ''' <summary>
    ''' Admission applicants. An applicant is a row of STU_HoSoSinhVien from the day it is entered;
    ''' approval sets Trung_tuyen. Nganh_tuyen_sinh(_NV2) hold the chosen trades (STU_ChuyenNganh IDs);
    ''' the lists return them as the major code STU_Nganh.Ma_nganh, the value the approval screen's
    ''' major combo carries, with the trade names in Chuyen_nganh and Ten_nganh2. The wards
    ''' (Xa_phuong_tt/_ns, text columns) hold the ward's ID.
    ''' </summary>
    Public Class TUYENSINH_BLL

        Private Const SELECT_LIST As String =
            "SELECT hs.ID_sv, hs.Ma_ho_so, hs.Ho_ten, hs.Ngay_sinh, g.Gioi_tinh, hs.ID_gioi_tinh, hs.Dia_chi_tt, hs.CMND, dt.Dan_toc," &
            " kv.Ten_kv, kv.Ma_kv, d.Ten_dt, cn.Chuyen_nganh, n.Ma_nganh AS Nganh_tuyen_sinh, n.Ten_nganh," &
            " n2.Ma_nganh AS Nganh_tuyen_sinh_NV2, cn2.Chuyen_nganh AS Ten_nganh2," &
            " hs.Diem1, hs.Diem2, hs.Diem3, hs.Diem4, hs.Diem1 AS Diem_hl, hs.Diem2 AS Diem_mon_xet, hs.Diem4 AS Diem_ut, hs.Tong_diem," &
            " hs.Ten_truong_THPT, hs.Ho_ten_cha, hs.Ho_ten_me, hs.Dienthoai_canhan, hs.Dienthoai_canhan_cha, hs.Dia_chi_bao_tin, hs.Ghi_chu," &
            " hs.Dang_ki_hoc_toi, hs.Nguoi_gioi_thieu, hs.Trung_tuyen, hs.So_qd, hs.Ngay_dang_ky, hs.UserName_tiep_nhan, hs.Nguon_du_lieu," &
            " hs.ID_he, h.Ten_he, hs.Nam_nhap_hoc" &
            " FROM STU_HoSoSinhVien hs" &
            " LEFT JOIN STU_GioiTinh g ON g.ID_gioi_tinh = hs.ID_gioi_tinh" &
            " LEFT JOIN STU_DanToc dt ON dt.ID_dan_toc = hs.ID_dan_toc" &
            " LEFT JOIN STU_KhuVuc kv ON kv.ID_kv = hs.ID_khu_vuc_TS" &
            " LEFT JOIN STU_DoiTuong d ON d.ID_dt = hs.ID_doi_tuong_TS" &
            " LEFT JOIN STU_ChuyenNganh cn ON cn.ID_chuyen_nganh = hs.Nganh_tuyen_sinh" &
            " LEFT JOIN STU_Nganh n ON n.ID_nganh = cn.ID_nganh" &
            " LEFT JOIN STU_ChuyenNganh cn2 ON cn2.ID_chuyen_nganh = hs.Nganh_tuyen_sinh_NV2" &
            " LEFT JOIN STU_Nganh n2 ON n2.ID_nganh = cn2.ID_nganh" &
            " LEFT JOIN STU_He h ON h.ID_he = hs.ID_he" &
            " WHERE hs.Nam_nhap_hoc = @p0 AND hs.ID_he = @p1"

        Private Const SELECT_HOSO As String =
            "SELECT ID_sv, UserName_tiep_nhan, UserName_tiep_nhan AS Nguoi_tiep_nhan, Ma_ho_so, Ho_ten, CMND, Noi_cap, ID_he, Ngay_cap," &
            " Ngay_vao_doan, Ngay_vao_dang, Ngay_sinh, ID_dan_toc, Dia_chi_tt, Dia_chi_ns, ID_tinh_tt, ID_huyen_tt, CAST(NULLIF(Xa_phuong_tt, '') AS INT) AS Xa_phuong_tt," &
            " ID_tinh_ns, ID_huyen_ns, CAST(NULLIF(Xa_phuong_ns, '') AS INT) AS Xa_phuong_ns, IFNULL(ID_gioi_tinh, 0) + 0 AS ID_gioi_tinh, IFNULL(Co_so, 0) + 0 AS Co_so," &
            " ID_chuyen_nganh, Nganh_tuyen_sinh, Nganh_tuyen_sinh_NV2, ID_doi_tuong_TS, ID_khu_vuc_TS, Ten_truong_THPT, Dia_chi_THPT," &
            " Diem1, Diem2, Diem3, Diem4, Dienthoai_canhan, Email, Nam_nhap_hoc, Nguoi_gioi_thieu, Nguon_du_lieu, Dia_chi_bao_tin," &
            " Ngay_dang_ky, Ghi_chu, Ho_ten_cha, Ho_ten_me, Nghe_nghiep_cha, Nghe_nghiep_me, Doi_tuong_TS, Tong_diem_TN, Diem_quy_doi_TN," &
            " IFNULL(Giay_chung_nhan, 0) <> 0 AS Giay_chung_nhan, Ton_giao, Dang_ki_hoc_toi, Nam_tot_nghiep, Anh" &
            " FROM STU_HoSoSinhVien WHERE ID_sv = @p0"

        Public Sub New()
        End Sub

        ''' <summary>True when the file code is not used by an applicant nor issued yet.</summary>
        Public Function checkMaHoSo(ByVal Ma_ho_so As String) As Boolean
            Dim n As Object = UDB.ExecuteScalarP("SELECT (SELECT COUNT(*) FROM STU_HoSoSinhVien WHERE Ma_ho_so = @p0) + (SELECT COUNT(*) FROM STU_MAHOSO WHERE Ma_ho_so = @p0)", Ma_ho_so)
            Return CInt(n) = 0
        End Function

        Public Function Load_HoSo_SinhVien_Duyet(ByVal ID_sv As Integer) As DataTable
            Return LoadHoSo(ID_sv)
        End Function

        Public Function Load_HoSo_SinhVien(ByVal ID_sv As Integer) As DataTable
            Return LoadHoSo(ID_sv)
        End Function

        ' The record with its wards as Integer, the type of the ward lists' values, and its
        ' registration date as the short date text that the entry form puts in its date box.
        Private Shared Function LoadHoSo(ByVal ID_sv As Integer) As DataTable
            Dim dt As DataTable = UDB.SelectTableP(SELECT_HOSO, ID_sv)
            Dim res As DataTable = dt.Clone
            res.Columns("Xa_phuong_tt").DataType = GetType(Integer)
            res.Columns("Xa_phuong_ns").DataType = GetType(Integer)
            res.Columns("Ngay_dang_ky").DataType = GetType(String)
            For Each r As DataRow In dt.Rows
                res.ImportRow(r)
                If Not IsDBNull(r("Ngay_dang_ky")) Then res.Rows(res.Rows.Count - 1)("Ngay_dang_ky") = CDate(r("Ngay_dang_ky")).ToShortDateString
            Next
            Return res
        End Function

        ''' <summary>Every applicant of the intake year and level.</summary>
        Public Function Load_HoSo_TuyenSinh_New(ByVal Nam As String, ByVal ID_he As Integer) As DataTable
            Return UDB.SelectTableP(SELECT_LIST & " ORDER BY hs.ID_sv", Nam, ID_he)
        End Function

        ''' <summary>Applicants of the intake year and level not admitted yet.</summary>
        Public Function Load_HoSo_TuyenSinh(ByVal Nam As String, ByVal ID_he As Integer) As DataTable
            Return UDB.SelectTableP(SELECT_LIST & " AND IFNULL(hs.Trung_tuyen, 0) = 0 ORDER BY hs.ID_sv", Nam, ID_he)
        End Function

        ''' <summary>
        ''' Admitted applicants of the intake year and level. NV2 (admitted on the second choice) is
        ''' False: approval records no choice.
        ''' </summary>
        Public Function Load_HoSo_XetDuyet(ByVal Nam As String, ByVal ID_he As Integer) As DataTable
            Dim dt As DataTable = UDB.SelectTableP(SELECT_LIST & " AND hs.Trung_tuyen = 1 ORDER BY hs.ID_sv", Nam, ID_he)
            dt.Columns.Add("NV2", GetType(Boolean))
            For Each r As DataRow In dt.Rows
                r("NV2") = False
            Next
            Return dt
        End Function

        ''' <summary>
        ''' Admitted applicants for the lists printed by first choice, or (NV2) those with a second
        ''' choice, for the lists by second choice.
        ''' </summary>
        Public Function Load_HoSo_XetDuyet_NV1(ByVal Nam As String, ByVal ID_he As Integer, ByVal NV2 As Boolean) As DataTable
            Dim sql As String = SELECT_LIST & " AND hs.Trung_tuyen = 1"
            If NV2 Then sql &= " AND IFNULL(hs.Nganh_tuyen_sinh_NV2, 0) > 0"
            Return UDB.SelectTableP(sql & " ORDER BY hs.ID_sv", Nam, ID_he)
        End Function

        ''' <summary>Saves a new applicant and returns its ID_sv.</summary>
        Public Function Insert_HoSoTemp_TuyenSinh_TiepNhan(ByVal hs As HoSo) As Integer
            Dim sql As String = "INSERT INTO STU_HoSoSinhVien (" & COLUMNS & ", Trung_tuyen) VALUES (" & VALUES_LIST & ", 0); SELECT LAST_INSERT_ID()"
            Return CInt(UDB.ExecuteScalarP(sql, Values(hs)))
        End Function

        ''' <summary>Saves the edited applicant; Ma_sv is written only when given.</summary>
        Public Sub Update_HoSo_Duyet(ByVal hs As HoSo, ByVal ID_sv As Integer)
            Dim cols() As String = COLUMNS.Split(","c)
            Dim sets As New List(Of String)
            For i As Integer = 0 To cols.Length - 1
                sets.Add(cols(i).Trim & " = @p" & i)
            Next
            Dim args As New List(Of Object)(Values(hs))
            args.Add(hs.Ma_sv)
            args.Add(ID_sv)
            UDB.ExecuteP("UPDATE STU_HoSoSinhVien SET " & String.Join(", ", sets) &
                         ", Ma_sv = COALESCE(NULLIF(@p" & (args.Count - 2) & ", ''), Ma_sv) WHERE ID_sv = @p" & (args.Count - 1), args.ToArray)
        End Sub

        ''' <summary>
        ''' Deletes the applicant record (the "temp" record: one not enrolled yet) and the documents
        ''' recorded for it. An enrolled student stays.
        ''' </summary>
        Public Sub Delete_HoSoTemp(ByVal ID_sv As Integer)
            UDB.ExecuteP("DELETE n FROM STU_HoSoNop n INNER JOIN STU_HoSoSinhVien hs ON hs.ID_sv = n.ID_sv WHERE n.ID_sv = @p0 AND hs.Da_nhap_truong = 0", ID_sv)
            UDB.ExecuteP("DELETE FROM STU_HoSoSinhVien WHERE ID_sv = @p0 AND Da_nhap_truong = 0", ID_sv)
        End Sub

        ''' <summary>Frees the file code unless a record still carries it.</summary>
        Public Sub Delete_MaHoSo(ByVal Ma_ho_so As String)
            UDB.ExecuteP("DELETE FROM STU_MAHOSO WHERE Ma_ho_so = @p0 AND NOT EXISTS (SELECT 1 FROM STU_HoSoSinhVien hs WHERE hs.Ma_ho_so = @p0)", Ma_ho_so)
        End Sub

        ''' <summary>The prefix followed by the next free four-digit number among the file codes.</summary>
        Public Function Generate_MaHS(ByVal prefix As String) As String
            Dim n As Object = UDB.ExecuteScalarP("SELECT IFNULL(MAX(CAST(SUBSTRING(Ma_ho_so, CHAR_LENGTH(@p0) + 1) AS UNSIGNED)), 0) FROM STU_HoSoSinhVien WHERE Ma_ho_so LIKE CONCAT(@p0, '%')", prefix)
            Return prefix & (CInt(n) + 1).ToString("0000")
        End Function

#Region "Columns"
        Private Const COLUMNS As String =
            "Ho_ten, Ma_ho_so, Nam_nhap_hoc, CMND, Noi_cap, Ngay_cap, Ngay_sinh, ID_tinh_ns, ID_huyen_ns, Xa_phuong_ns, Dia_chi_ns," &
            " ID_tinh_tt, ID_huyen_tt, Xa_phuong_tt, Dia_chi_tt, Dia_chi_bao_tin, Dien_thoai_NR, Dienthoai_canhan, Dienthoai_canhan_cha, Email," &
            " ID_he, Nganh_tuyen_sinh, Nganh_tuyen_sinh_NV2, ID_chuyen_nganh, Ten_truong_THPT, Dia_chi_THPT, Nguon_du_lieu," &
            " Ho_ten_cha, Nghe_nghiep_cha, Ho_ten_me, Nghe_nghiep_me, Doi_tuong_TS, Ngay_vao_doan, Ngay_vao_dang, Nguoi_gioi_thieu, Anh," &
            " ID_doi_tuong_TS, ID_khu_vuc_TS, Diem1, Diem2, Diem3, Diem4, Tong_diem, Diem_quy_doi_TN, Tong_diem_TN, ID_gioi_tinh, ID_dan_toc," &
            " UserName_tiep_nhan, Ngay_dang_ky, Ghi_chu, Da_nhap_truong, Dang_ky_hoc, Giay_chung_nhan, Dang_ki_hoc_toi, Co_so, Ton_giao, Nam_tot_nghiep"

        Private Shared ReadOnly Property VALUES_LIST As String
            Get
                Dim n As Integer = COLUMNS.Split(","c).Length
                Return String.Join(", ", Enumerable.Range(0, n).Select(Function(i) "@p" & i))
            End Get
        End Property

        ' Values in the order of COLUMNS. An unset date, an empty year, a missing photo and no group or area (0) go in as NULL.
        Private Shared Function Values(ByVal hs As HoSo) As Object()
            Return New Object() {hs.Ho_ten, hs.Ma_ho_so, YearOrNull(hs.Nam_nhap_hoc), hs.CMND, hs.Noi_cap, DateOrNull(hs.Ngay_cap), DateOrNull(hs.Ngay_sinh),
                hs.ID_tinh_ns, hs.ID_huyen_ns, hs.Xa_phuong_ns, hs.Dia_chi_ns,
                hs.ID_tinh_tt, hs.ID_huyen_tt, hs.Xa_phuong_tt, hs.Dia_chi_tt, hs.Dia_chi_bao_tin, hs.Dien_thoai_NR, hs.Dienthoai_canhan, hs.Dienthoai_canhan_cha, hs.Email,
                hs.ID_he, hs.Nganh_tuyen_sinh, hs.Nganh_tuyen_sinh_NV2, hs.ID_Chuyen_nganh, hs.Ten_truong_THPT, hs.Dia_chi_THPT, hs.Nguon_du_lieu,
                hs.Ho_ten_cha, hs.Nghe_nghiep_cha, hs.Ho_ten_me, hs.Nghe_nghiep_me, hs.Doi_tuong_TS, DateOrNull(hs.Ngay_vao_doan), DateOrNull(hs.Ngay_vao_dang), hs.Nguoi_gioi_thieu,
                If(hs.Anh Is Nothing, CObj(DBNull.Value), hs.Anh),
                IdOrNull(hs.ID_doi_tuong_TS), IdOrNull(hs.ID_khu_vuc_TS), hs.Diem1, hs.Diem2, hs.Diem3, hs.Diem4, hs.Tong_diem, hs.Diem_quy_doi_TN, hs.Tong_diem_TN, hs.ID_gioi_tinh, hs.ID_dan_toc,
                hs.UserName_tiep_nhan, DateOrNull(hs.Ngay_dang_ky), hs.Ghi_chu, hs.Da_nhap_truong, hs.Dang_ky_hoc, hs.Giay_chung_nhan, hs.Dang_ki_hoc_toi, hs.Co_so, hs.Ton_giao, YearOrNull(hs.Nam_tot_nghiep)}
        End Function

        Private Shared Function DateOrNull(ByVal d As Date) As Object
            If d = Date.MinValue Then Return DBNull.Value
            Return d.Date
        End Function

        Private Shared Function IdOrNull(ByVal id As Integer) As Object
            If id <= 0 Then Return DBNull.Value
            Return id
        End Function

        Private Shared Function YearOrNull(ByVal s As String) As Object
            If s Is Nothing OrElse s.Trim = "" Then Return DBNull.Value
            Return CInt(s)
        End Function
#End Region
    End Class
End Namespace
