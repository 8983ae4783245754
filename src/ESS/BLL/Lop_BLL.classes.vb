Imports System.Data.SqlClient
Imports ESS.Machine
Imports DrariRex

Namespace Global.ESS.BLL.BLL
    Partial Public Class Lop_BLL
        ''' <summary>True when a class of that name already exists for the faculty, intake and trade.</summary>
        Public Function Check_Exits(ByVal Ten_lop As String, ByVal ID_khoa As Integer, ByVal Khoa_hoc As Integer, ByVal ID_chuyen_nganh As Integer) As Boolean
            Dim dt As DataTable = UDB.SelectTableSP("STU_Lop_CheckExist", _
                New SqlParameter("@Ten_lop", Ten_lop), New SqlParameter("@ID_khoa", ID_khoa), _
                New SqlParameter("@Khoa_hoc", Khoa_hoc), New SqlParameter("@ID_chuyen_nganh", ID_chuyen_nganh))
            Return CInt(dt.Rows(0)(0)) > 0
        End Function

        ''' <summary>Adds the class and returns its new ID_lop.</summary>
        Public Function Insert_Lop(ByVal obj As Entity.Entity.Lop) As Integer
            Dim dt As DataTable = UDB.SelectTableSP("STU_Lop_Insert", LopParameters(obj, 0))
            Return CInt(dt.Rows(0)("ID_lop"))
        End Function

        Public Sub Update_Lop(ByVal obj As Entity.Entity.Lop, ByVal ID_lop As Integer)
            UDB.SelectTableSP("STU_Lop_Update", LopParameters(obj, ID_lop))
        End Sub

        Public Sub Delete_svLop(ByVal ID_lop As Integer)
            UDB.SelectTableSP("STU_Lop_Delete", New SqlParameter("@ID_lop", ID_lop))
        End Sub

        Public Sub Update_Lop_RaTruong(ByVal ID_lop As Integer)
            UDB.SelectTableSP("STU_Lop_UpdateRaTruong", New SqlParameter("@ID_lop", ID_lop), New SqlParameter("@Ra_truong", 1))
        End Sub

        Public Sub Update_Lop_VaoTruong(ByVal ID_lop As Integer)
            UDB.SelectTableSP("STU_Lop_UpdateRaTruong", New SqlParameter("@ID_lop", ID_lop), New SqlParameter("@Ra_truong", 0))
        End Sub

        Private Function LopParameters(ByVal obj As Entity.Entity.Lop, ByVal ID_lop As Integer) As SqlParameter()
            Return New SqlParameter() { _
                New SqlParameter("@ID_lop", ID_lop), _
                New SqlParameter("@ID_he", obj.ID_he), _
                New SqlParameter("@ID_khoa", obj.ID_khoa), _
                New SqlParameter("@Khoa_hoc", obj.Khoa_hoc), _
                New SqlParameter("@ID_chuyen_nganh", obj.ID_chuyen_nganh), _
                New SqlParameter("@Nien_khoa", obj.Nien_khoa), _
                New SqlParameter("@Ten_lop", obj.Ten_lop), _
                New SqlParameter("@So_sv", obj.So_sv), _
                New SqlParameter("@Tinh_chat", obj.Tinh_chat), _
                New SqlParameter("@Lop_chuyen_nganh", obj.Lop_chuyen_nganh), _
                New SqlParameter("@Lop_hanh_chinh", obj.Lop_hanh_chinh), _
                New SqlParameter("@Ho_ten_gv", obj.Ho_ten_gv), _
                New SqlParameter("@Dien_thoai", obj.Dien_thoai), _
                New SqlParameter("@Email", obj.Email), _
                New SqlParameter("@Dienthoai_khoa", obj.Dienthoai_khoa), _
                New SqlParameter("@Tu_thang", obj.Tu_thang), _
                New SqlParameter("@Den_thang", obj.Den_thang), _
                New SqlParameter("@UserID", If(gobjUser Is Nothing, 0, gobjUser.UserID))}
        End Function
    End Class
End Namespace
