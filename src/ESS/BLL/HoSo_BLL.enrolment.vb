Imports ESS.Machine

Namespace Global.ESS.BLL.BLL
    ''' <summary>Members of the student-code and photo screens (frmESS_LapMaSinhVien, frmESS_CapNhatAnh).</summary>
    Partial Public Class HoSo_BLL
        ''' <summary>
        ''' Enrolled students (Da_nhap_truong) of the intake year, of the level when ID_he &gt; 0:
        ''' ID_sv, Ma_ho_so, Ma_sv, Ho_ten, Ngay_sinh, Ten_he, Chuyen_nganh, Ten_lop, by file code.
        ''' </summary>
        Public Function Load_SinhVien_NhapHoc(ByVal Nam_nhap_hoc As Integer, ByVal ID_he As Integer) As DataTable
            Return UDB.SelectTableP("SELECT hs.ID_sv, hs.Ma_ho_so, hs.Ma_sv, hs.Ho_ten, hs.Ngay_sinh, h.Ten_he, cn.Chuyen_nganh, l.Ten_lop" &
                " FROM STU_HoSoSinhVien hs" &
                " LEFT JOIN STU_He h ON h.ID_he = hs.ID_he" &
                " LEFT JOIN STU_ChuyenNganh cn ON cn.ID_chuyen_nganh = hs.Nganh_tuyen_sinh" &
                " LEFT JOIN (SELECT ID_sv, MAX(ID_lop) AS ID_lop FROM STU_DanhSach WHERE ID_lop > 0 GROUP BY ID_sv) d ON d.ID_sv = hs.ID_sv" &
                " LEFT JOIN STU_Lop l ON l.ID_lop = d.ID_lop" &
                " WHERE hs.Nam_nhap_hoc = @p0 AND hs.Da_nhap_truong = 1 AND (@p1 <= 0 OR hs.ID_he = @p1)" &
                " ORDER BY hs.Ma_ho_so, hs.Ho_ten", Nam_nhap_hoc, ID_he)
        End Function

        ''' <summary>The highest student code that starts with the prefix ("" when none).</summary>
        Public Function Max_Ma_sv(ByVal Tien_to As String) As String
            Dim o As Object = UDB.ExecuteScalarP("SELECT MAX(Ma_sv) FROM STU_HoSoSinhVien WHERE Ma_sv LIKE CONCAT(@p0, '%') AND LENGTH(Ma_sv) = LENGTH(@p0) + 4", Tien_to)
            Return IIf(o Is Nothing OrElse IsDBNull(o), "", o.ToString)
        End Function

        ''' <summary>Whether another student already has this code.</summary>
        Public Function CheckExist_Ma_sv(ByVal Ma_sv As String, ByVal ID_sv As Integer) As Boolean
            Return CInt(UDB.ExecuteScalarP("SELECT COUNT(*) FROM STU_HoSoSinhVien WHERE Ma_sv = @p0 AND ID_sv <> @p1", Ma_sv, ID_sv)) > 0
        End Function

        Public Sub Update_Ma_sv(ByVal ID_sv As Integer, ByVal Ma_sv As String)
            UDB.ExecuteP("UPDATE STU_HoSoSinhVien SET Ma_sv = @p1 WHERE ID_sv = @p0", ID_sv, IIf(Ma_sv = "", DBNull.Value, Ma_sv))
        End Sub

        ''' <summary>The student's photo (STU_HoSoSinhVien.Anh), Nothing when there is none.</summary>
        Public Function Load_Anh(ByVal ID_sv As Integer) As Byte()
            Dim o As Object = UDB.ExecuteScalarP("SELECT Anh FROM STU_HoSoSinhVien WHERE ID_sv = @p0", ID_sv)
            If o Is Nothing OrElse IsDBNull(o) Then Return Nothing
            Return CType(o, Byte())
        End Function

        ''' <summary>Stores the student's photo; Nothing removes it.</summary>
        Public Sub Update_Anh(ByVal ID_sv As Integer, ByVal Anh As Byte())
            UDB.ExecuteP("UPDATE STU_HoSoSinhVien SET Anh = @p1 WHERE ID_sv = @p0", ID_sv, IIf(Anh Is Nothing, DBNull.Value, Anh))
        End Sub
    End Class
End Namespace
