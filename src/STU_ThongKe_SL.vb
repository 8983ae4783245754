Public Class STU_ThongKe_SL
    Dim i As Integer = 0

    ''' <summary>Number of enrolled students of each district.</summary>
    Public Sub New(ByVal dt As DataTable)
        InitializeComponent()
        Me.Tieu_de_ten_truong.Text = gTieu_de_ten_truong.ToUpper
        Me.Tieu_de_bao_cao.Text = "THỐNG KÊ SỐ LƯỢNG HỌC SINH NHẬP HỌC THEO ĐỊA BÀN"
        Me.Tieu_de_noi_ky.Text = gTieu_de_noi_ki & ", ngày " & Date.Now.Day.ToString & " tháng " & Date.Now.Month.ToString & " năm " & Date.Now.Year
        Dim tong As Integer = 0
        For Each r As DataRow In dt.Rows
            tong += CInt(r("So_luong"))
        Next
        Me.Tong_so.Text = "Tổng số: " & tong
        ' Bindings take Me.DataSource as it is now, so it is set first.
        Me.DataSource = dt
        Binding()
    End Sub

    Private Sub Binding()
        Ten_huyen.DataBindings.Add("Text", Me.DataSource, "Ten_huyen")
        Ten_tinh.DataBindings.Add("Text", Me.DataSource, "Ten_tinh")
        So_luong.DataBindings.Add("Text", Me.DataSource, "So_luong")
    End Sub

    Private Sub ReportHeader_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles ReportHeader.BeforePrint
        i = 0
    End Sub

    ' Numbers the rows from 1.
    Private Sub Detail_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        i = i + 1
        Me.STT.Text = i
    End Sub
End Class
