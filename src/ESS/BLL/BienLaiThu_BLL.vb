Imports ESS.Machine
Imports ESS.Entity.Entity

Namespace Global.ESS.BLL.BLL
    ''' <summary>Receipts (STU_BienLaiThu) and their lines (STU_BienLaiThuChiTiet).</summary>
    Public Class BienLaiThu_BLL
        Private mID_bien_lai As Integer

        Public Sub New()
        End Sub

        Public Sub New(ByVal ID_bien_lai As Integer)
            mID_bien_lai = ID_bien_lai
        End Sub

        Public Function Load_BienLaiThu(ByVal ID_bien_lai As Integer) As DataTable
            Return UDB.SelectTableP("SELECT ID_bien_lai, ID_sv, Hoc_ky, Nam_hoc, Dot_thu, Lan_thu, Ngay_thu, Noi_dung, So_tien, Nguoi_thu, Ngoai_te, Thu_chi" &
                " FROM STU_BienLaiThu WHERE ID_bien_lai = @p0", ID_bien_lai)
        End Function

        ''' <summary>Saves the receipt header and returns its new ID_bien_lai.</summary>
        Public Function Insert_BienLaiThu(ByVal obj As BienLaiThu) As Integer
            Return CInt(UDB.ExecuteScalarP("INSERT INTO STU_BienLaiThu (ID_sv, Hoc_ky, Nam_hoc, Dot_thu, Lan_thu, Ngay_thu, Noi_dung, So_tien, Nguoi_thu, Ngoai_te, Thu_chi)" &
                " VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10); SELECT LAST_INSERT_ID();",
                obj.ID_sv, obj.Hoc_ky, obj.Nam_hoc, obj.Dot_thu, obj.Lan_thu, DateOrNull(obj.Ngay_thu), obj.Noi_dung, obj.So_tien,
                obj.Nguoi_thu, obj.Ngoai_te, obj.Thu_chi))
        End Function

        Public Sub Insert_BienLaiThuChiTiet(ByVal obj As BienLaiThuChiTiet)
            UDB.ExecuteP("INSERT INTO STU_BienLaiThuChiTiet (ID_bien_lai, ID_thu_chi, So_tien) VALUES (@p0, @p1, @p2)",
                obj.ID_bien_lai, obj.ID_thu_chi, obj.So_tien)
        End Sub

        Public Sub Delete_BienLaiThu(ByVal ID_bien_lai As Integer)
            UDB.ExecuteP("DELETE FROM STU_BienLaiThu WHERE ID_bien_lai = @p0", ID_bien_lai)
        End Sub

        Public Sub Delete_BienLaiThuChiTiet_IDBienLai(ByVal ID_bien_lai As Integer)
            UDB.ExecuteP("DELETE FROM STU_BienLaiThuChiTiet WHERE ID_bien_lai = @p0", ID_bien_lai)
        End Sub
    End Class
End Namespace
