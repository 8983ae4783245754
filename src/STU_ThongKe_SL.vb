Imports DevExpress.XtraPrinting

Public Class STU_ThongKe_SL
    Inherits rptDanhSachBang

    ''' <summary>Number of enrolled students of each district.</summary>
    Public Sub New(ByVal dt As DataTable)
        MyBase.New(False, False, 0.35)
        lblTieu_de.Text = "THỐNG KÊ SỐ LƯỢNG HỌC SINH NHẬP HỌC THEO ĐỊA BÀN"
        Dim tong As Integer = 0
        For Each r As DataRow In dt.Rows
            tong += CInt(r("So_luong"))
        Next
        lblTieu_de1.Text = "Tổng số: " & tong
        Me.DataSource = dt
        Cot("Quận/Huyện", 1.8, TextAlignment.MiddleLeft, "Ten_huyen")
        Cot("Tỉnh/Thành phố", 1.6, TextAlignment.MiddleLeft, "Ten_tinh")
        Cot("Số lượng", 0.7, TextAlignment.MiddleCenter, "So_luong")
    End Sub
End Class
