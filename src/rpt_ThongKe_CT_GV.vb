Imports DevExpress.XtraPrinting

Public Class rpt_ThongKe_CT_GV
    Inherits rptDanhSachBang

    ''' <summary>Quota of each teacher for a year.</summary>
    Public Sub New(ByVal dv As DataView, ByVal Tieu_de2 As String)
        MyBase.New(False, True, 0.35)
        lblTieu_de.Text = "DANH SÁCH CHỈ TIÊU TUYỂN SINH CỦA GIÁO VIÊN"
        lblTieu_de1.Text = Tieu_de2
        lblTieu_de2.Text = "Tổng số: " & dv.Count
        Me.DataSource = dv
        Cot("Giáo viên", 2.0, TextAlignment.MiddleLeft, "Ho_ten_gv")
        Cot("Chỉ tiêu", 0.7, TextAlignment.MiddleCenter, "So_ct_gv")
        Cot("Năm", 0.6, TextAlignment.MiddleCenter, "Nam_ct")
    End Sub
End Class
