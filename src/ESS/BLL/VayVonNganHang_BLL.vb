Imports ESS.Machine

Namespace Global.ESS.BLL.BLL
    ''' <summary>Bank-loan confirmation certificates (STU_VayVonNganHang): the number printed on
    ''' rptGiayVayVon, counted per year of issue.</summary>
    Public Class VayVonNganHang_BLL
        ''' <summary>Students of the classes with their latest certificate (Ma_so "" when none) and a Chon tick.</summary>
        Public Function Load_DanhSach(ByVal ID_lops As String) As DataTable
            Dim dt As DataTable = UDB.SelectTableP("SELECT hs.ID_sv, hs.Ma_sv, hs.Ho_ten, hs.Ngay_sinh, l.Ten_lop, IFNULL(hs.CMND, '') AS CMND," &
                " IFNULL((SELECT CONCAT(v.So, '/', v.Nam) FROM STU_VayVonNganHang v WHERE v.ID_sv = hs.ID_sv ORDER BY v.ID_vay_von DESC LIMIT 1), '') AS Ma_so," &
                " (SELECT MAX(v.Ngay_cap) FROM STU_VayVonNganHang v WHERE v.ID_sv = hs.ID_sv) AS Ngay_cap_giay" &
                " FROM STU_DanhSach ds INNER JOIN STU_HoSoSinhVien hs ON hs.ID_sv = ds.ID_sv INNER JOIN STU_Lop l ON l.ID_lop = ds.ID_lop" &
                " WHERE FIND_IN_SET(ds.ID_lop, REPLACE(@p0, ' ', '')) > 0 ORDER BY l.Ten_lop, hs.Ho_ten", ID_lops)
            KhenThuong_BLL.AddChon(dt, False)
            dt.Columns("Chon").SetOrdinal(0)
            Return dt
        End Function

        ''' <summary>Issues a new certificate to the student today and returns its number ("So/Nam").</summary>
        Public Function Cap_GiayXacNhan(ByVal ID_sv As Integer) As String
            Dim nam As Integer = Today.Year
            Dim so As Integer = CInt(UDB.ExecuteScalarP("SELECT IFNULL(MAX(So), 0) + 1 FROM STU_VayVonNganHang WHERE Nam = @p0", nam))
            UDB.ExecuteP("INSERT INTO STU_VayVonNganHang (ID_sv, Nam, So, Ngay_cap) VALUES (@p0, @p1, @p2, @p3)", ID_sv, nam, so, Today)
            Return so & "/" & nam
        End Function

        ''' <summary>The certificate data of the students (comma-separated IDs), each with a newly issued number in Ma_so.</summary>
        Public Function In_GiayXacNhan(ByVal ID_svs As String) As DataTable
            Dim dt As DataTable = New HoSo_BLL().ThongTin_SinhVien(ID_svs)
            dt.Columns.Add("Ma_so", GetType(String))
            For Each r As DataRow In dt.Rows
                r("Ma_so") = Cap_GiayXacNhan(CInt(r("ID_sv")))
            Next
            dt.AcceptChanges()
            Return dt
        End Function
    End Class
End Namespace
