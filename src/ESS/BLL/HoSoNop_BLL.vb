Imports ESS.Machine
Imports ESS.Entity.Entity

Namespace Global.ESS.BLL.BLL
    ''' <summary>Documents handed in and returned (STU_HoSoNop) — frmESS_NhapGiayToNhan, frmESS_GiayToTra.</summary>
    Public Class HoSoNop_BLL
        Private mID_lops As String = "0"
        Private mID_sv As Integer

        Public Sub New()
        End Sub

        ''' <param name="dsID_lop">Class IDs, comma separated ("12,15").</param>
        Public Sub New(ByVal dsID_lop As String)
            mID_lops = IIf(dsID_lop Is Nothing OrElse dsID_lop = "", "0", dsID_lop)
        End Sub

        Public Sub New(ByVal ID_sv As Integer)
            mID_sv = ID_sv
        End Sub

        ''' <summary>
        ''' The documents the student handed in: ID_sv, ID_giay_to, Ten_giay_to, an unticked Chon,
        ''' Ghi_chu_nop, and the return (Da_tra, Ngay_tra, Ghi_chu_tra).
        ''' </summary>
        Public Function Load_HoSoNop(ByVal ID_sv As Integer) As DataTable
            Dim dt As DataTable = UDB.SelectTableP("SELECT n.ID_sv, n.ID_giay_to, g.Ten_giay_to, 0 AS Chon, IFNULL(n.Ghi_chu_nop, '') AS Ghi_chu_nop," &
                " n.Da_tra, n.Ngay_tra, IFNULL(n.Ghi_chu_tra, '') AS Ghi_chu_tra" &
                " FROM STU_HoSoNop n INNER JOIN STU_LoaiGiayTo g ON g.ID_giay_to = n.ID_giay_to" &
                " WHERE n.ID_sv = @p0 ORDER BY n.ID_giay_to", ID_sv)
            Return FlagsAsBoolean(dt, "Chon", "Da_tra")
        End Function

        Public Function CheckExist_svHoSoNop(ByVal ID_sv As Integer, ByVal ID_giay_to As Integer) As Boolean
            Return CInt(UDB.ExecuteScalarP("SELECT COUNT(*) FROM STU_HoSoNop WHERE ID_sv = @p0 AND ID_giay_to = @p1", ID_sv, ID_giay_to)) > 0
        End Function

        ''' <summary>Records a handed-in document.</summary>
        Public Sub Insert_HoSoNop(ByVal obj As HoSoNop)
            UDB.ExecuteP("INSERT INTO STU_HoSoNop (ID_sv, ID_giay_to, Ban_chinh, Ban_sao, Ghi_chu_nop) VALUES (@p0, @p1, @p2, @p3, @p4)",
                obj.ID_sv, obj.ID_giay_to, obj.Ban_chinh, obj.Ban_sao, obj.Ghi_chu_nop)
        End Sub

        ''' <summary>Records whether the document was given back to the student, when, and a note.</summary>
        Public Sub Update_HoSoNop(ByVal obj As HoSoNop)
            UDB.ExecuteP("UPDATE STU_HoSoNop SET Da_tra = @p2, Ngay_tra = @p3, Ghi_chu_tra = @p4 WHERE ID_sv = @p0 AND ID_giay_to = @p1",
                obj.ID_sv, obj.ID_giay_to, obj.Da_tra, DateOrNull(obj.Ngay_tra), obj.Ghi_chu_tra)
        End Sub

        Public Sub Delete_HoSoNop(ByVal ID_sv As Integer, ByVal ID_giay_to As Integer)
            UDB.ExecuteP("DELETE FROM STU_HoSoNop WHERE ID_sv = @p0 AND ID_giay_to = @p1", ID_sv, ID_giay_to)
        End Sub

        Public Sub Delete_HoSoNop(ByVal ID_sv As Integer)
            UDB.ExecuteP("DELETE FROM STU_HoSoNop WHERE ID_sv = @p0", ID_sv)
        End Sub

        ''' <summary>
        ''' One row per document handed in by the students of dtSV (class among the selected
        ''' ones): ID_sv, Ma_sv, Ho_ten, Ngay_sinh, Ten_giay_to, Ten_lop; a student's rows together.
        ''' </summary>
        Public Function Load_DSSV_HoSoNop(ByVal dtSV As DataTable) As DataTable
            Dim dt As DataTable = UDB.SelectTableP("SELECT hs.ID_sv, hs.Ma_sv, hs.Ho_ten, hs.Ngay_sinh, g.Ten_giay_to, MIN(l.Ten_lop) AS Ten_lop" &
                " FROM STU_HoSoNop n INNER JOIN STU_HoSoSinhVien hs ON hs.ID_sv = n.ID_sv" &
                " INNER JOIN STU_LoaiGiayTo g ON g.ID_giay_to = n.ID_giay_to" &
                " INNER JOIN STU_DanhSach ds ON ds.ID_sv = hs.ID_sv INNER JOIN STU_Lop l ON l.ID_lop = ds.ID_lop" &
                " WHERE FIND_IN_SET(hs.ID_sv, @p0) > 0 AND FIND_IN_SET(ds.ID_lop, REPLACE(@p1, ' ', '')) > 0" &
                " GROUP BY hs.ID_sv, hs.Ma_sv, hs.Ho_ten, hs.Ngay_sinh, n.ID_giay_to, g.Ten_giay_to" &
                " ORDER BY Ten_lop, hs.Ma_sv, hs.ID_sv, n.ID_giay_to", ID_sv_List(dtSV), mID_lops)
            Return FlagsAsBoolean(dt)
        End Function

        ''' <summary>
        ''' One row per document of dtLoaiGiayTo that a student of dtSV still has to hand in (types
        ''' of the student's intake year and level, or of any): same columns as Load_DSSV_HoSoNop.
        ''' </summary>
        Public Function Load_DSSV_HoSoThieu(ByVal dtSV As DataTable, ByVal dtLoaiGiayTo As DataTable) As DataTable
            Dim ids As New List(Of String)
            For Each r As DataRow In dtLoaiGiayTo.Rows
                ids.Add(CInt(r("ID_giay_to")).ToString)
            Next
            Dim dt As DataTable = UDB.SelectTableP("SELECT hs.ID_sv, hs.Ma_sv, hs.Ho_ten, hs.Ngay_sinh, g.Ten_giay_to, MIN(l.Ten_lop) AS Ten_lop" &
                " FROM STU_HoSoSinhVien hs INNER JOIN STU_DanhSach ds ON ds.ID_sv = hs.ID_sv INNER JOIN STU_Lop l ON l.ID_lop = ds.ID_lop" &
                " INNER JOIN STU_LoaiGiayTo g ON FIND_IN_SET(g.ID_giay_to, @p2) > 0" &
                " AND (g.Nam_nhap_hoc IS NULL OR g.Nam_nhap_hoc = hs.Nam_nhap_hoc) AND (g.ID_he IS NULL OR g.ID_he = hs.ID_he)" &
                " WHERE FIND_IN_SET(hs.ID_sv, @p0) > 0 AND FIND_IN_SET(ds.ID_lop, REPLACE(@p1, ' ', '')) > 0" &
                " AND NOT EXISTS (SELECT 1 FROM STU_HoSoNop n WHERE n.ID_sv = hs.ID_sv AND n.ID_giay_to = g.ID_giay_to)" &
                " GROUP BY hs.ID_sv, hs.Ma_sv, hs.Ho_ten, hs.Ngay_sinh, g.ID_giay_to, g.Ten_giay_to" &
                " ORDER BY Ten_lop, hs.Ma_sv, hs.ID_sv, g.ID_giay_to", ID_sv_List(dtSV), mID_lops, IIf(ids.Count = 0, "0", String.Join(",", ids)))
            Return FlagsAsBoolean(dt)
        End Function
    End Class
End Namespace
