Imports DevExpress.XtraPrinting

Public Class rptDanhSachGoiNhapHoc
    Inherits rptDanhSachBang

    ''' <summary>List of enrolled students, one row each.</summary>
    Public Sub New(ByVal dv As DataView, ByVal Tieu_de1 As String)
        MyBase.New(True, False, 0.35)
        lblTieu_de.Text = Tieu_de1
        lblTieu_de1.Text = "Tổng số: " & dv.Count
        Me.DataSource = dv
        Cot("Mã hồ sơ", 0.75, TextAlignment.MiddleCenter, "Ma_ho_so")
        Cot("Họ và tên", 1.5, TextAlignment.MiddleLeft, "Ho_ten")
        Cot("Ngày sinh", 0.75, TextAlignment.MiddleCenter, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Cot("Giới tính", 0.45, TextAlignment.MiddleCenter, "Gioi_tinh")
        Cot("Địa chỉ", 2.0, TextAlignment.MiddleLeft, "Dia_chi_tt")
        Cot("Nghề", 1.4, TextAlignment.MiddleLeft, "Chuyen_nganh")
        Cot("Lớp", 0.7, TextAlignment.MiddleCenter, "Lop")
    End Sub
End Class
