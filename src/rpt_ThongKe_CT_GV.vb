Public Class rpt_ThongKe_CT_GV
    Dim i As Integer = 0

    ''' <summary>Quota of each teacher for a year.</summary>
    Public Sub New(ByVal dv As DataView, ByVal Tieu_de2 As String)
        InitializeComponent()
        Me.Tieu_de_ten_truong.Text = gTieu_de_ten_truong.ToUpper
        Me.Tieu_de_bao_cao.Text = "DANH SÁCH CHỈ TIÊU TUYỂN SINH CỦA GIÁO VIÊN"
        Me.Tieu_de_phu.Text = Tieu_de2
        Me.Tieu_de_noi_ky.Text = gTieu_de_noi_ki & ", ngày " & Date.Now.Day.ToString & " tháng " & Date.Now.Month.ToString & " năm " & Date.Now.Year
        Me.Tong_so.Text = "Tổng số: " & dv.Count
        ' Bindings take Me.DataSource as it is now, so it is set first.
        Me.DataSource = dv
        Binding()
    End Sub

    Private Sub Binding()
        Ho_ten_gv.DataBindings.Add("Text", Me.DataSource, "Ho_ten_gv")
        So_ct_gv.DataBindings.Add("Text", Me.DataSource, "So_ct_gv")
        Nam_ct.DataBindings.Add("Text", Me.DataSource, "Nam_ct")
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
