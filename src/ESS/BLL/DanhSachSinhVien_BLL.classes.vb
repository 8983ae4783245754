Imports System.Data.SqlClient
Imports ESS.Machine

Namespace Global.ESS.BLL.BLL
    ''' <summary>Students of a set of classes (STU_DanhSach joined to STU_HoSoSinhVien).</summary>
    Partial Public Class DanhSachSinhVien_BLL
        Private mID_lops As String = "0"

        Public Sub New(ByVal ID_lops As String, ByVal Ca_da_tot_nghiep As Boolean)
            mID_lops = IIf(ID_lops Is Nothing OrElse ID_lops.ToString = "", "0", ID_lops)
        End Sub

        ''' <summary>
        ''' One row per student of the classes, ordered by class and name, with an editable Chon
        ''' column (False) first.
        ''' </summary>
        Public Function Danh_sach_sinh_vien() As DataTable
            Dim dt As DataTable = UDB.SelectTableSP("STU_DanhSachSinhVien_Load", New SqlParameter("@ID_lops", mID_lops))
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
    End Class
End Namespace
