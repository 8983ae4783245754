''' <summary>
''' Second slip of the enrolment notice: the ticked "other fees" (Khoan_thu_khac_nhap_hoc) with
''' their total, laid out as rpt_GiayGoiNhapHoc_TaiChinh.
''' </summary>
Public Class rpt_GiayGoiNhapHoc_TaiChinh_KhoanKhac_2014
    Inherits rpt_GiayGoiNhapHoc_TaiChinh

    Public Sub New(ByVal dv As DataView, ByVal dtKhoanNop As DataTable, ByVal dtGiayTo As DataTable)
        MyBase.New(dv, dtKhoanNop, dtGiayTo, True)
    End Sub
End Class
