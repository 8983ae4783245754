''' <summary>
''' Builds a printed report from the rows of the supplied DataView and stamps it with today's date.
''' The constructor sets DataSource before Binding runs because each binding refers to it.
''' </summary>
Public Class rpt_ThuXoaTenSV
    Sub New(ByVal dv As DataView)
        InitializeComponent()
        Me.DataSource = dv
        ' The date comes from the clock when the report is constructed, not when it prints.
        Thoi_gian_ki.Text = "Tp.HCM, ngày " & Date.Now.Day.ToString & " tháng " & Date.Now.Month.ToString & " năm " & Date.Now.Year
        Binding()
    End Sub
    Sub Binding()
        Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        Ten_lop.DataBindings.Add("Text", Me.DataSource, "Ten_lop")
        Ho_ten_2.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        Dia_chi_tt.DataBindings.Add("Text", Me.DataSource, "Dia_chi_tt")
    End Sub

    Private Sub Nay_em_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Nay_em.BeforePrint
        ' Reads Ho_ten.Text, so it depends on the binding having already filled it for the current
        ' row.
        Nay_em.Text = "      Nay em " & Ho_ten.Text & " nghỉ học không lý do đã quá thời gian quy định. Phòng Công tác học sinh sinh viên sẽ đề nghị Hiệu trưởng ra quyết định xóa tên em trong danh sách lớp kể từ tháng …… năm………"
    End Sub
End Class
