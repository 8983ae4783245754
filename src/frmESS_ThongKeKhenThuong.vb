Imports ESS.BLL.BLL

''' <summary>Menu screen "Thống kê sinh viên khen thưởng": rewarded students per class, semester,
''' level and form in a school year.</summary>
Public Class frmESS_ThongKeKhenThuong
    Inherits frmESS_TongHopKyLuat

    Protected Overrides ReadOnly Property Tieu_de As String
        Get
            Return "THỐNG KÊ SINH VIÊN KHEN THƯỞNG"
        End Get
    End Property

    Protected Overrides Function Load_TongHop(ByVal Nam_hoc As String) As DataTable
        Dim dt As DataTable = New KhenThuong_BLL().ThongKe_KhenThuong(Nam_hoc)
        dt.Columns("Ten_lop").ColumnName = "Lớp"
        dt.Columns("Hoc_ky").ColumnName = "Học kỳ"
        dt.Columns("Ten_cap").ColumnName = "Cấp khen thưởng"
        dt.Columns("Hinh_thuc").ColumnName = "Hình thức"
        dt.Columns("So_sv").ColumnName = "Số sinh viên"
        Return dt
    End Function
End Class
