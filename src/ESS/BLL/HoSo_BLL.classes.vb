Imports System.Data.SqlClient
Imports ESS.Machine

Namespace Global.ESS.BLL.BLL
    Partial Public Class HoSo_BLL
        ''' <summary>Deletes a student's record with its class places and handed-in documents.</summary>
        Public Sub Delete_HoSo(ByVal ID_sv As Integer)
            UDB.SelectTableSP("STU_HoSo_Delete", New SqlParameter("@ID_sv", ID_sv))
        End Sub

        ''' <summary>Students with their class whose code, record code or name contains Tu_khoa ("" = all).</summary>
        Public Function TimKiem_SinhVien(ByVal Tu_khoa As String) As DataTable
            Return UDB.SelectTableSP("STU_TimKiemSinhVien", New SqlParameter("@Tu_khoa", Tu_khoa))
        End Function

        ''' <summary>
        ''' Card data of the students (comma-separated IDs), with Khoa_hoc_nien_khoa and the code
        ''' split into Ma_sv_0 … Ma_sv_6, one character each, for rptTheSinhVien.
        ''' </summary>
        Public Function Load_TheSinhVien(ByVal ID_svs As String) As DataTable
            Dim dt As DataTable = UDB.SelectTableSP("STU_TheSinhVien_Load", New SqlParameter("@ID_svs", ID_svs))
            dt.Columns.Add("Khoa_hoc_nien_khoa", GetType(String))
            For i As Integer = 0 To 6
                dt.Columns.Add("Ma_sv_" & i, GetType(String))
            Next
            For Each dr As DataRow In dt.Rows
                dr("Khoa_hoc_nien_khoa") = dr("Khoa_hoc").ToString & " (" & dr("Nien_khoa").ToString & ")"
                Dim ma As String = dr("Ma_sv").ToString
                For i As Integer = 0 To 6
                    dr("Ma_sv_" & i) = If(i < ma.Length, ma.Substring(i, 1), "")
                Next
            Next
            Return dt
        End Function

        ''' <summary>One student's CV for rptSTUDENT_SoLuocLyLich (one row).</summary>
        Public Function Load_SoLuocLyLich(ByVal ID_sv As Integer) As DataTable
            Return UDB.SelectTableSP("STU_SoLuocLyLich_Load", New SqlParameter("@ID_sv", ID_sv))
        End Function
    End Class
End Namespace
