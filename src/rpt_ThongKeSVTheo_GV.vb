Imports DevExpress.XtraPrinting

Public Class rpt_ThongKeSVTheo_GV
    Inherits rptDanhSachBang

    ''' <summary>Applicants with the teacher who referred them.</summary>
    Public Sub New(ByVal dv As DataView, ByVal Tieu_de2 As String)
        MyBase.New(False, True, 0.35)
        lblTieu_de.Text = "DANH SÁCH HỌC SINH THEO NGƯỜI GIỚI THIỆU"
        lblTieu_de1.Text = Tieu_de2
        lblTieu_de2.Text = "Tổng số: " & dv.Count
        Me.DataSource = dv
        Cot("Họ và tên", 1.6, TextAlignment.MiddleLeft, "Ho_ten")
        Cot("Ngày sinh", 0.8, TextAlignment.MiddleCenter, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Cot("Giới tính", 0.5, TextAlignment.MiddleCenter, "Gioi_tinh")
        Cot("Dân tộc", 0.6, TextAlignment.MiddleCenter, "Dan_toc")
        Cot("Người giới thiệu", 1.5, TextAlignment.MiddleLeft, "Nguoi_gioi_thieu")
    End Sub
End Class
