Imports ESS.Machine
Imports ESS.Entity.Entity

Namespace Global.ESS.BLL.BLL
    ''' <summary>Dorm rooms (STU_PhongKyTucXa) under campus (PLAN_CoSo) → building (STU_ToaNhaKyTucXa) → floor (PLAN_TANG).</summary>
    Public Class PhongKyTucXa_BLL
        ''' <summary>Every room, ordered campus, building, floor, room (the tree of frmESS_PhongHocList is built in this order).</summary>
        Public Function DanhSachPhongKTX() As DataTable
            Return UDB.SelectTableP("SELECT IFNULL(n.ID_co_so, 0) AS ID_co_so, IFNULL(c.Ten_co_so, '') AS Ten_co_so, p.ID_nha_KTX AS ID_nha_ktx, n.Ten_nha," &
                " p.ID_tang_KTX AS ID_tang, p.ID_phong_KTX AS ID_phong_ktx, p.So_phong_KTX AS so_phong_ktx, IFNULL(t.Ten_tang, '') AS ten_tang," &
                " IFNULL(p.Suc_chua, 0) AS suc_chua, IFNULL(p.Thiet_bi, '') AS thiet_bi" &
                " FROM STU_PhongKyTucXa p INNER JOIN STU_ToaNhaKyTucXa n ON n.ID_nha_KTX = p.ID_nha_KTX" &
                " LEFT JOIN PLAN_CoSo c ON c.ID_co_so = n.ID_co_so LEFT JOIN PLAN_TANG t ON t.ID_TANG = p.ID_tang_KTX" &
                " ORDER BY ID_co_so, p.ID_nha_KTX, p.ID_tang_KTX, p.So_phong_KTX")
        End Function

        Public Function GetPhongKyTucXa(ByVal ID_phong_ktx As Integer) As PhongKyTucXa
            Dim dt As DataTable = UDB.SelectTableP("SELECT p.ID_phong_KTX, IFNULL(n.ID_co_so, 0) AS ID_co_so, p.ID_nha_KTX, p.ID_tang_KTX, p.So_phong_KTX, IFNULL(p.Suc_chua, 0) AS Suc_chua, IFNULL(p.Thiet_bi, '') AS Thiet_bi" &
                " FROM STU_PhongKyTucXa p INNER JOIN STU_ToaNhaKyTucXa n ON n.ID_nha_KTX = p.ID_nha_KTX WHERE p.ID_phong_KTX = @p0", ID_phong_ktx)
            Dim o As New PhongKyTucXa
            If dt.Rows.Count = 0 Then Return o
            Dim r As DataRow = dt.Rows(0)
            o.ID_phong_ktx = CInt(r("ID_phong_KTX"))
            o.ID_co_so = CInt(r("ID_co_so"))
            o.ID_nha_ktx = CInt(r("ID_nha_KTX"))
            o.ID_tang = CInt(r("ID_tang_KTX"))
            o.So_phong_ktx = r("So_phong_KTX").ToString
            o.Suc_chua = CInt(r("Suc_chua"))
            o.Thiet_bi = r("Thiet_bi").ToString
            Return o
        End Function

        ''' <summary>True when the building already has a room of that number on that floor.</summary>
        Public Function CheckExist_TenPhongKyTucXa(ByVal ID_co_so As Integer, ByVal ID_nha_ktx As Integer, ByVal ID_tang As Integer, ByVal So_phong_ktx As String) As Boolean
            Return CInt(UDB.ExecuteScalarP("SELECT COUNT(*) FROM STU_PhongKyTucXa p INNER JOIN STU_ToaNhaKyTucXa n ON n.ID_nha_KTX = p.ID_nha_KTX" &
                " WHERE IFNULL(n.ID_co_so, 0) = @p0 AND p.ID_nha_KTX = @p1 AND p.ID_tang_KTX = @p2 AND p.So_phong_KTX = @p3", ID_co_so, ID_nha_ktx, ID_tang, So_phong_ktx)) > 0
        End Function

        Public Sub Insert_PhongKyTucXa(ByVal o As PhongKyTucXa)
            UDB.ExecuteP("INSERT INTO STU_PhongKyTucXa (So_phong_KTX, ID_nha_KTX, ID_tang_KTX, Suc_chua, Thiet_bi) VALUES (@p0, @p1, @p2, @p3, @p4)",
                o.So_phong_ktx, o.ID_nha_ktx, o.ID_tang, o.Suc_chua, If(o.Thiet_bi, ""))
        End Sub

        Public Sub Update_PhongHocKyTucXa(ByVal o As PhongKyTucXa, ByVal ID_phong_ktx As Integer)
            UDB.ExecuteP("UPDATE STU_PhongKyTucXa SET So_phong_KTX = @p1, ID_nha_KTX = @p2, ID_tang_KTX = @p3, Suc_chua = @p4, Thiet_bi = @p5 WHERE ID_phong_KTX = @p0",
                ID_phong_ktx, o.So_phong_ktx, o.ID_nha_ktx, o.ID_tang, o.Suc_chua, If(o.Thiet_bi, ""))
        End Sub

        Public Sub Delete_PhongKyTucXa(ByVal ID_phong_ktx As Integer)
            UDB.ExecuteP("DELETE FROM STU_PhongKyTucXa WHERE ID_phong_KTX = @p0", ID_phong_ktx)
        End Sub
    End Class
End Namespace
