Public Class rptThongKeSVTuyenSinh
    Dim i As Integer = 0

    ''' <summary>Number of applicants of each trade or major of the list.</summary>
    Public Sub New(ByVal dvDetail As DataView, ByVal dtNhom As DataTable, ByVal Tieu_de1 As String)
        InitializeComponent()
        Me.Tieu_de_ten_truong.Text = gTieu_de_ten_truong.ToUpper
        Me.Tieu_de_bao_cao.Text = Tieu_de1
        Me.Tieu_de_noi_ky.Text = gTieu_de_noi_ki & ", ngày " & Date.Now.Day.ToString & " tháng " & Date.Now.Month.ToString & " năm " & Date.Now.Year
        Me.Tong_so.Text = "Tổng số: " & dvDetail.Count
        ' The groups come by trade name (Chuyen_nganh) or by major code with its name (Ten_nganh).
        Dim tbl As DataTable = dtNhom.Copy
        If Not tbl.Columns.Contains("Ten_nganh") Then
            tbl.Columns.Add("Ten_nganh", GetType(String))
            For Each r As DataRow In tbl.Rows
                r("Ten_nganh") = r("Chuyen_nganh")
            Next
        End If
        ' Bindings take Me.DataSource as it is now, so it is set first.
        Me.DataSource = tbl
        Binding()
    End Sub

    Private Sub Binding()
        Ten_nganh.DataBindings.Add("Text", Me.DataSource, "Ten_nganh")
        Tong_so_sv.DataBindings.Add("Text", Me.DataSource, "Tong_so_sv")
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
