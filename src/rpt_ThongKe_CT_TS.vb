Public Class rpt_ThongKe_CT_TS
    Dim i As Integer = 0

    ''' <summary>Per teacher: quota and how many applicants they referred registered, were admitted and enrolled.</summary>
    Public Sub New(ByVal dv As DataView, ByVal Tieu_de2 As String)
        InitializeComponent()
        Me.Tieu_de_ten_truong.Text = gTieu_de_ten_truong.ToUpper
        Me.Tieu_de_bao_cao.Text = "THỐNG KÊ THỰC HIỆN CHỈ TIÊU TUYỂN SINH"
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
        So_dang_ky.DataBindings.Add("Text", Me.DataSource, "So_dang_ky")
        So_trung_tuyen.DataBindings.Add("Text", Me.DataSource, "So_trung_tuyen")
        So_nhap_hoc.DataBindings.Add("Text", Me.DataSource, "So_nhap_hoc")
        Con_thieu.DataBindings.Add("Text", Me.DataSource, "Con_thieu")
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
