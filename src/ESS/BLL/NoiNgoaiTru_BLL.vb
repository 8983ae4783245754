Imports ESS.Machine
Imports ESS.Entity.Entity

Namespace Global.ESS.BLL.BLL
    ''' <summary>Dorm (nội trú, Trang_thai 1) and off-campus (ngoại trú, Trang_thai 0) periods of the
    ''' students (STU_NoiNgoaiTru, key ID_sv + Tu_ngay). A dorm row has Dia_chi NULL.</summary>
    Public Class NoiNgoaiTru_BLL
        Private mID_lops As String = "0"

        ' Where the student lives in a period: the dorm room, or the off-campus address.
        Private Const NOI_O As String = "IF(n.Dia_chi IS NULL, CONCAT('Phòng ', IFNULL(p.So_phong_KTX, ''), ' - ', IFNULL(t.Ten_tang, ''), ' - ', IFNULL(tn.Ten_nha, '')), n.Dia_chi)"
        Private Const JOIN_NOI_O As String = " LEFT JOIN STU_PhongKyTucXa p ON p.ID_phong_KTX = n.ID_phong_ktx LEFT JOIN PLAN_TANG t ON t.ID_TANG = p.ID_tang_KTX" &
            " LEFT JOIN STU_ToaNhaKyTucXa tn ON tn.ID_nha_KTX = p.ID_nha_KTX LEFT JOIN STU_phuong ph ON ph.id_phuong = n.ID_phuong"

        Public Sub New()
        End Sub

        ''' <param name="ID_lops">Class IDs, comma separated ("12,15").</param>
        Public Sub New(ByVal ID_lops As String)
            mID_lops = ID_lops
        End Sub

        ''' <summary>Students of the classes with their latest period. Trang_thai is -1 for a student
        ''' with no period. Column 6 is Trang_thai.</summary>
        Public Function Load_NoiNgoaiTru() As DataTable
            Return UDB.SelectTableP("SELECT hs.ID_sv, hs.Ma_sv, hs.Ho_ten, hs.Ngay_sinh, n.Tu_ngay, IFNULL(ph.ten_phuong, '') AS Ten_phuong," &
                " IFNULL(n.Trang_thai, -1) AS Trang_thai, IF(n.ID_sv IS NULL, '', " & NOI_O & ") AS Noi_o," &
                " CASE n.Trang_thai WHEN 1 THEN 'Nội trú' WHEN 0 THEN 'Ngoại trú' ELSE '' END AS TrangThai, l.ID_lop, l.Ten_lop" &
                " FROM STU_DanhSach ds INNER JOIN STU_HoSoSinhVien hs ON hs.ID_sv = ds.ID_sv INNER JOIN STU_Lop l ON l.ID_lop = ds.ID_lop" &
                " LEFT JOIN STU_NoiNgoaiTru n ON n.ID_sv = hs.ID_sv AND n.Tu_ngay = (SELECT MAX(m.Tu_ngay) FROM STU_NoiNgoaiTru m WHERE m.ID_sv = hs.ID_sv)" &
                JOIN_NOI_O &
                " WHERE FIND_IN_SET(ds.ID_lop, REPLACE(@p0, ' ', '')) > 0 ORDER BY l.Ten_lop, hs.Ho_ten", mID_lops)
        End Function

        ''' <summary>Students of the classes whose latest period is of the given kind (1 dorm, 0 off-campus), for the printed lists.</summary>
        Public Function LoadDanhSachNoiTru_By_Lop_ZALNEREL(ByVal ID_lops As String, ByVal Trang_thai As Integer) As DataTable
            Return UDB.SelectTableP("SELECT hs.ID_sv, hs.Ma_sv, hs.Ho_ten, hs.Ngay_sinh, l.Ten_lop, n.Tu_ngay, n.Den_ngay, " & NOI_O & " AS Noi_o," &
                " IFNULL(n.Dia_chi, '') AS Dia_chi, IFNULL(n.Ten_chu_ho, '') AS Ten_chu_ho, IFNULL(n.Dien_thoai, '') AS Dien_thoai," &
                " IFNULL(ph.ten_phuong, '') AS Ten_phuong, IFNULL(p.So_phong_KTX, '') AS So_phong_KTX, IFNULL(tn.Ten_nha, '') AS Ten_nha, IFNULL(n.Ghi_chu, '') AS Ghi_chu" &
                " FROM STU_DanhSach ds INNER JOIN STU_HoSoSinhVien hs ON hs.ID_sv = ds.ID_sv INNER JOIN STU_Lop l ON l.ID_lop = ds.ID_lop" &
                " INNER JOIN STU_NoiNgoaiTru n ON n.ID_sv = hs.ID_sv AND n.Tu_ngay = (SELECT MAX(m.Tu_ngay) FROM STU_NoiNgoaiTru m WHERE m.ID_sv = hs.ID_sv)" &
                JOIN_NOI_O &
                " WHERE FIND_IN_SET(ds.ID_lop, REPLACE(@p0, ' ', '')) > 0 AND n.Trang_thai = @p1 ORDER BY l.Ten_lop, hs.Ho_ten", ID_lops, Trang_thai)
        End Function

        ''' <summary>Every period of a student, latest first. Dia_chi stays NULL on dorm rows.</summary>
        Public Function LoadQuaTrinhNoiTru_By_ID_sv_ZALNEREL(ByVal ID_sv As Integer) As DataTable
            Return UDB.SelectTableP("SELECT n.ID_sv, n.Tu_ngay, n.Den_ngay, " & NOI_O & " AS Noi_o, n.Dia_chi, n.ID_phong_ktx," &
                " IFNULL(n.Dien_thoai, '') AS Dien_thoai, IFNULL(n.Ten_chu_ho, '') AS Ten_chu_ho, IFNULL(n.Ghi_chu, '') AS Ghi_chu," &
                " n.Trang_thai, IFNULL(n.ID_phuong, 0) AS ID_phuong" &
                " FROM STU_NoiNgoaiTru n" & JOIN_NOI_O & " WHERE n.ID_sv = @p0 ORDER BY n.Tu_ngay DESC", ID_sv)
        End Function

        Public Function loadNoiNgoaiTruSinhVien(ByVal ID_sv As Integer) As DataTable
            Return UDB.SelectTableP("SELECT * FROM STU_NoiNgoaiTru WHERE ID_sv = @p0 ORDER BY Tu_ngay", ID_sv)
        End Function

        Public Function Load_PhongKyTucXa() As DataTable
            Return UDB.SelectTableP("SELECT ID_phong_KTX, So_phong_KTX, ID_nha_KTX, ID_tang_KTX FROM STU_PhongKyTucXa ORDER BY So_phong_KTX")
        End Function

        ''' <summary>True when the student has any period.</summary>
        Public Function CheckExist_svNoiNgoaiTru(ByVal ID_sv As Integer) As Boolean
            Return CInt(UDB.ExecuteScalarP("SELECT COUNT(*) FROM STU_NoiNgoaiTru WHERE ID_sv = @p0", ID_sv)) > 0
        End Function

        ''' <summary>True when the student has a period starting on or after the date, so a new period
        ''' from that date would not be the latest.</summary>
        Public Function CheckExist_svNoiNgoaiTru(ByVal ID_sv As Integer, ByVal Tu_ngay As Date) As Boolean
            Return CInt(UDB.ExecuteScalarP("SELECT COUNT(*) FROM STU_NoiNgoaiTru WHERE ID_sv = @p0 AND Tu_ngay >= @p1", ID_sv, Tu_ngay.Date)) > 0
        End Function

        ''' <summary>Closes the open periods of the student on the given date.</summary>
        Public Sub Update_NoiNgoaiTru_DenNgay(ByVal ID_sv As Integer, ByVal Den_ngay As Date)
            UDB.ExecuteP("UPDATE STU_NoiNgoaiTru SET Den_ngay = @p1 WHERE ID_sv = @p0 AND Den_ngay IS NULL", ID_sv, Den_ngay.Date)
        End Sub

        ''' <summary>Sets the residence kind on every period of the student.</summary>
        Public Sub Update_NoiNgoaiTru_TrangThaiAll(ByVal ID_sv As Integer, ByVal Trang_thai As Integer)
            UDB.ExecuteP("UPDATE STU_NoiNgoaiTru SET Trang_thai = @p1 WHERE ID_sv = @p0", ID_sv, Trang_thai)
        End Sub

        ''' <summary>New open dorm period (Trang_thai 1, no address).</summary>
        Public Sub Insert_NoiTru(ByVal o As NoiNgoaiTru)
            UDB.ExecuteP("INSERT INTO STU_NoiNgoaiTru (ID_sv, Tu_ngay, Den_ngay, Trang_thai, ID_phong_ktx, Ghi_chu) VALUES (@p0, @p1, NULL, 1, @p2, @p3)",
                o.ID_sv, o.Tu_ngay.Date, o.ID_phong_ktx, If(o.Ghi_chu, ""))
        End Sub

        ''' <summary>Changes the room, dates and note of a dorm period.</summary>
        Public Sub Update_NoiTru(ByVal o As NoiNgoaiTru, ByVal ID_sv As Integer, ByVal Tu_ngay As Date)
            UDB.ExecuteP("UPDATE STU_NoiNgoaiTru SET Tu_ngay = @p2, Den_ngay = @p3, ID_phong_ktx = @p4, Ghi_chu = @p5 WHERE ID_sv = @p0 AND Tu_ngay = @p1",
                ID_sv, Tu_ngay.Date, o.Tu_ngay.Date, DenNgay(o.Den_ngay), o.ID_phong_ktx, If(o.Ghi_chu, ""))
        End Sub

        ''' <summary>New open off-campus period.</summary>
        Public Sub Insert_NgoaiTru(ByVal o As NoiNgoaiTru)
            UDB.ExecuteP("INSERT INTO STU_NoiNgoaiTru (ID_sv, Tu_ngay, Den_ngay, Trang_thai, Dia_chi, Ten_chu_ho, Dien_thoai, ID_phuong, Ghi_chu) VALUES (@p0, @p1, NULL, @p2, @p3, @p4, @p5, @p6, @p7)",
                o.ID_sv, o.Tu_ngay.Date, o.Trang_thai, If(o.Dia_chi, ""), If(o.Ten_chu_ho, ""), If(o.Dien_thoai, ""), If(o.ID_phuong > 0, CObj(o.ID_phuong), DBNull.Value), If(o.Ghi_chu, ""))
        End Sub

        ''' <summary>Changes an off-campus period found by the student and its original from-date.</summary>
        Public Sub Update_NoiNgoaiTru(ByVal o As NoiNgoaiTru, ByVal ID_sv As Integer, ByVal Tu_ngay As Date)
            UDB.ExecuteP("UPDATE STU_NoiNgoaiTru SET Tu_ngay = @p2, Den_ngay = @p3, Dia_chi = @p4, Ten_chu_ho = @p5, Dien_thoai = @p6, ID_phuong = @p7, Ghi_chu = @p8 WHERE ID_sv = @p0 AND Tu_ngay = @p1",
                ID_sv, Tu_ngay.Date, o.Tu_ngay.Date, DenNgay(o.Den_ngay), If(o.Dia_chi, ""), If(o.Ten_chu_ho, ""), If(o.Dien_thoai, ""),
                If(o.ID_phuong > 0, CObj(o.ID_phuong), DBNull.Value), If(o.Ghi_chu, ""))
        End Sub

        Public Sub Delete_NoiNgoaiTru(ByVal ID_sv As Integer, ByVal Tu_ngay As Date)
            UDB.ExecuteP("DELETE FROM STU_NoiNgoaiTru WHERE ID_sv = @p0 AND Tu_ngay = @p1", ID_sv, Tu_ngay.Date)
        End Sub

        ' The entity keeps the end date as text; "" means the period is still open.
        Private Shared Function DenNgay(ByVal s As String) As Object
            If s Is Nothing OrElse s.Trim = "" Then Return DBNull.Value
            Return CDate(s).Date
        End Function
    End Class
End Namespace
