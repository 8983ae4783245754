Imports System.Data.SqlClient
Imports ESS.Machine

Namespace Global.ESS.BLL.BLL
    ''' <summary>Credit classes of a term (STU_LopTinChi) and their students.</summary>
    Public Class LopTinChi_BLL
        ''' <summary>ID_lop_tc, Ten_lop_tc, Ten_mon_hoc, Hoc_ky, Nam_hoc, So_sv.</summary>
        Public Function Load_LopTinChi(ByVal Hoc_ky As Integer, ByVal Nam_hoc As String) As DataTable
            Return UDB.SelectTableSP("STU_LopTinChi_Load", New SqlParameter("@Hoc_ky", Hoc_ky), New SqlParameter("@Nam_hoc", Nam_hoc))
        End Function

        Public Function Insert_LopTinChi(ByVal Ten_lop_tc As String, ByVal Ten_mon_hoc As String, ByVal Hoc_ky As Integer, ByVal Nam_hoc As String) As Integer
            Dim dt As DataTable = UDB.SelectTableSP("STU_LopTinChi_Insert", New SqlParameter("@Ten_lop_tc", Ten_lop_tc), _
                New SqlParameter("@Ten_mon_hoc", Ten_mon_hoc), New SqlParameter("@Hoc_ky", Hoc_ky), New SqlParameter("@Nam_hoc", Nam_hoc))
            Return CInt(dt.Rows(0)(0))
        End Function

        Public Sub Delete_LopTinChi(ByVal ID_lop_tc As Integer)
            UDB.SelectTableSP("STU_LopTinChi_Delete", New SqlParameter("@ID_lop_tc", ID_lop_tc))
        End Sub

        ''' <summary>ID_sv, Ma_sv, Ho_ten, Ngay_sinh, Gioi_tinh, Ten_lop (administrative class).</summary>
        Public Function Load_SinhVien(ByVal ID_lop_tc As Integer) As DataTable
            Return UDB.SelectTableSP("STU_LopTinChi_SinhVien_Load", New SqlParameter("@ID_lop_tc", ID_lop_tc))
        End Function

        ''' <summary>Adds the student of that code; False when no student has it.</summary>
        Public Function Insert_SinhVien(ByVal ID_lop_tc As Integer, ByVal Ma_sv As String) As Boolean
            Dim dt As DataTable = UDB.SelectTableSP("STU_LopTinChi_SinhVien_Insert", New SqlParameter("@ID_lop_tc", ID_lop_tc), New SqlParameter("@Ma_sv", Ma_sv))
            Return CInt(dt.Rows(0)(0)) > 0
        End Function

        Public Sub Delete_SinhVien(ByVal ID_lop_tc As Integer, ByVal ID_sv As Integer)
            UDB.SelectTableSP("STU_LopTinChi_SinhVien_Delete", New SqlParameter("@ID_lop_tc", ID_lop_tc), New SqlParameter("@ID_sv", ID_sv))
        End Sub
    End Class
End Namespace
