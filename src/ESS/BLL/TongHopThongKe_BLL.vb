Imports ESS.Machine

Namespace Global.ESS.BLL.BLL
    ''' <summary>Head counts of the classes still studying.</summary>
    Public Class TongHopThongKe_BLL
        ''' <summary>
        ''' One row per class: Khoa_hoc, ID_he, Ten_he, ID_khoa, Ten_khoa, ID_chuyen_nganh,
        ''' Chuyen_nganh, Ten_lop, Si_so, Nam, Nu.
        ''' </summary>
        Public Function ThongKeSySo() As DataTable
            Return UDB.SelectTableSP("STU_ThongKeSiSo")
        End Function
    End Class
End Namespace
