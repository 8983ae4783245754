' Fills a notice to a student's family from a DataView: the constructor sets the data source and
' today's date, then Binding ties labels to columns, and before printing the paragraph text is
' rebuilt from the name label.
Imports DevExpress.XtraReports.UI

Public Class rpt_ThuTheoDoiDiemRL

   Sub New(ByVal dv As DataView)
      ' This call is required by the designer.
      InitializeComponent()
      ' DataSource must be set before Binding runs, because each binding reads Me.DataSource.
      Me.DataSource = dv
      ' Day and month are not zero-padded, so 5 March gives "ngày 5 tháng 3".
      Me.Thoi_gian_ki.Text = "Tp.HCM, ngày " & DateTime.Now.Day.ToString & " tháng " & DateTime.Now.Month.ToString & " năm " & DateTime.Now.Year
      Binding()
   End Sub

   Sub Binding()
      Me.Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
      Me.Ten_lop.DataBindings.Add("Text", Me.DataSource, "Ten_lop")
      ' The Ho_ten column feeds two labels.
      Me.Ho_ten_2.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
      Me.Dia_chi_tt.DataBindings.Add("Text", Me.DataSource, "Dia_chi_tt")
   End Sub

   Private Sub Nay_em_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Nay_em.BeforePrint
      ' The paragraph uses whatever text Ho_ten holds when this label prints.
      Me.Nay_em.Text = "      Em  " & Me.Ho_ten.Text & " đã nghỉ học không lý do quá 03 buổi học. Vì vậy, đề nghị Gia đình phối hợp cùng Nhà trường có biện pháp nhắc nhở, giáo dục để HSSV có ý thức học tập nghiêm túc hơn. Nếu trong tháng tới, HSSV vẫn tiếp tục nghỉ học tự do không phép, Phòng công tác học sinh, sinh viên sẽ đề nghị Hiệu trưởng xóa tên khỏi danh sách lớp theo quy định."

   End Sub


End Class
