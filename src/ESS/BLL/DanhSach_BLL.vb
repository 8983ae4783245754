Imports System.Data.SqlClient
Imports ESS.Machine

Namespace Global.ESS.BLL.BLL
    ''' <summary>Places of students in classes (STU_DanhSach).</summary>
    Public Class DanhSach_BLL
        ''' <summary>Saves a place made by the class-assignment screen (frmESS_PhanLop).</summary>
        Public Sub Insert_DanhSach_PhanLop(ByVal obj As Entity.Entity.DanhSach)
            Insert_DanhSach(obj)
        End Sub

        ''' <summary>Puts the student in the class; an existing place in that class is updated.</summary>
        Public Sub Insert_DanhSach(ByVal obj As Entity.Entity.DanhSach)
            UDB.SelectTableSP("STU_DanhSach_Insert", _
                New SqlParameter("@ID_sv", obj.ID_sv), New SqlParameter("@ID_lop", obj.ID_lop), _
                New SqlParameter("@Active", IIf(obj.Active, 1, 0)), New SqlParameter("@Da_tot_nghiep", IIf(obj.Da_tot_nghiep, 1, 0)))
        End Sub

        ''' <summary>Marks the student's place in the class as self-funded (or not).</summary>
        Public Sub Update_NgoaiNganSach(ByVal ID_sv As Integer, ByVal ID_lop As Integer, ByVal Ngoai_ngan_sach As Boolean)
            UDB.SelectTableSP("STU_DanhSach_UpdateNgoaiNganSach", New SqlParameter("@ID_sv", ID_sv), _
                New SqlParameter("@ID_lop", ID_lop), New SqlParameter("@Ngoai_ngan_sach", IIf(Ngoai_ngan_sach, 1, 0)))
        End Sub
    End Class
End Namespace
