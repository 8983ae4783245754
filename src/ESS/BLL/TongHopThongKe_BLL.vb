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

        ''' <summary>
        ''' Student records per intake year, level and trade: Nam_nhap_hoc, Ten_he, Chuyen_nganh,
        ''' So_ho_so, Trung_tuyen, Da_nhap_truong, Da_phan_lop, Nam, Nu.
        ''' </summary>
        Public Function ThongKeHoSo() As DataTable
            Return UDB.SelectTableSP("STU_ThongKeHoSo")
        End Function
    End Class
End Namespace
