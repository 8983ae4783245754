Imports DevExpress.XtraPrinting

Public Class rpt_ThongKe_CT_TS
    Inherits rptDanhSachBang

    ''' <summary>Per teacher: quota and how many applicants they referred registered, were admitted and enrolled.</summary>
    Public Sub New(ByVal dv As DataView, ByVal Tieu_de2 As String)
        MyBase.New(False, True, 0.35)
        lblTieu_de.Text = "THỐNG KÊ THỰC HIỆN CHỈ TIÊU TUYỂN SINH"
        lblTieu_de1.Text = Tieu_de2
        lblTieu_de2.Text = "Tổng số: " & dv.Count
        Me.DataSource = dv
        Cot("Giáo viên", 1.8, TextAlignment.MiddleLeft, "Ho_ten_gv")
        Cot("Chỉ tiêu", 0.6, TextAlignment.MiddleCenter, "So_ct_gv")
        Cot("Đăng ký", 0.6, TextAlignment.MiddleCenter, "So_dang_ky")
        Cot("Trúng tuyển", 0.7, TextAlignment.MiddleCenter, "So_trung_tuyen")
        Cot("Nhập học", 0.6, TextAlignment.MiddleCenter, "So_nhap_hoc")
        Cot("Còn thiếu", 0.6, TextAlignment.MiddleCenter, "Con_thieu")
    End Sub
End Class
