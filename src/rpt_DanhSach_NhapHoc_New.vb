Imports DevExpress.XtraPrinting

''' <summary>
''' List of the students who enrolled in a year (procedure STU_DanhSach_NhapHoc_New), one line each.
''' </summary>
Public Class rpt_DanhSach_NhapHoc_New
    Inherits rptDanhSachBang

    Public Sub New(ByVal dt As DataTable, ByVal Tieu_de As String)
        MyBase.New(True, False, 0.114286)
        lblTieu_de.Text = Tieu_de
        lblTieu_de1.Text = "Tổng số: " & dt.Rows.Count
        Me.DataSource = dt
        Cot("Mã SV", 0.257143, TextAlignment.MiddleLeft, "Ma_sv")
        Cot("Họ và tên", 0.485714, TextAlignment.MiddleLeft, "Ho_ten")
        Cot("Ngày sinh", 0.242857, TextAlignment.MiddleCenter, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Cot("Giới tính", 0.157143, TextAlignment.MiddleCenter, "Gioi_tinh")
        Cot("Hệ", 0.314286, TextAlignment.MiddleLeft, "Ten_he")
        Cot("Nghề", 0.485714, TextAlignment.MiddleLeft, "Chuyen_nganh")
        Cot("Lớp", 0.257143, TextAlignment.MiddleLeft, "Ten_lop")
        Cot("Địa chỉ", 0.685714, TextAlignment.MiddleLeft, "Dia_chi_tt")
    End Sub
End Class
