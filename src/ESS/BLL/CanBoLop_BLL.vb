Imports System.Data.SqlClient
Imports ESS.Machine

Namespace Global.ESS.BLL.BLL
    ''' <summary>Class officers (STU_CanBoLop): role, extra role and start year per student.</summary>
    Public Class CanBoLop_BLL
        Private mID_lops As String = "0"

        Public Sub New()
        End Sub

        Public Sub New(ByVal ID_lops As String)
            mID_lops = IIf(ID_lops Is Nothing OrElse ID_lops.ToString = "", "0", ID_lops)
        End Sub

        ''' <summary>
        ''' Officers of the classes: Chon (False), ID_sv, Ma_sv, Ho_ten, Ngay_sinh, Ten_lop,
        ''' Chuc_danh, Chuc_danh_kiem, Nam_bat_dau, ID_chuc_danh, ID_chuc_danh_kiem.
        ''' </summary>
        Public Function Load_CanBoLop_List() As DataTable
            Dim dt As DataTable = UDB.SelectTableSP("STU_CanBoLop_Load", New SqlParameter("@ID_lops", mID_lops))
            Dim col As DataColumn = dt.Columns.Add("Chon", GetType(Boolean))
            col.DefaultValue = False
            For Each dr As DataRow In dt.Rows
                dr("Chon") = False
            Next
            col.SetOrdinal(0)
            For Each c As DataColumn In dt.Columns
                c.ReadOnly = False
            Next
            dt.AcceptChanges()
            Return dt
        End Function

        ''' <summary>Officer titles: ID_chuc_danh, Chuc_danh.</summary>
        Public Function Load_ChucDanh() As DataTable
            Return UDB.SelectTableSP("STU_ChucDanh_Load")
        End Function

        ''' <summary>Gives the student the role from the start year (the same role and year is updated).</summary>
        Public Sub Insert_CanBoLop(ByVal ID_sv As Integer, ByVal Nam_bat_dau As Integer, ByVal ID_chuc_danh As Integer, ByVal ID_chuc_danh_kiem As Integer)
            UDB.SelectTableSP("STU_CanBoLop_Insert", New SqlParameter("@ID_sv", ID_sv), New SqlParameter("@Nam_bat_dau", Nam_bat_dau), _
                New SqlParameter("@ID_chuc_danh", ID_chuc_danh), New SqlParameter("@ID_chuc_danh_kiem", ID_chuc_danh_kiem))
        End Sub

        ''' <summary>Replaces every role of the student with this one.</summary>
        Public Sub Update_CanBoLop(ByVal ID_sv As Integer, ByVal Nam_bat_dau As Integer, ByVal ID_chuc_danh As Integer, ByVal ID_chuc_danh_kiem As Integer)
            UDB.SelectTableSP("STU_CanBoLop_Update", New SqlParameter("@ID_sv", ID_sv), New SqlParameter("@Nam_bat_dau", Nam_bat_dau), _
                New SqlParameter("@ID_chuc_danh", ID_chuc_danh), New SqlParameter("@ID_chuc_danh_kiem", ID_chuc_danh_kiem))
        End Sub

        Public Sub Delete_CanBoLop(ByVal ID_sv As Integer, ByVal Nam_bat_dau As Integer, ByVal ID_chuc_danh As Integer)
            UDB.SelectTableSP("STU_CanBoLop_Delete", New SqlParameter("@ID_sv", ID_sv), New SqlParameter("@Nam_bat_dau", Nam_bat_dau), _
                New SqlParameter("@ID_chuc_danh", ID_chuc_danh))
        End Sub
    End Class
End Namespace
