''' <summary>
''' Report fed by a DataView: the constructor sets the data source, stamps today's date into the
''' signing line and binds the labels to columns, and just before printing, Nay_em's sentence is
''' built from the name label's text.
''' </summary>
Public Class rpt_ThuKyLuat
    Public Sub New(dv As DataView)
        MyBase.New()
        InitializeComponent()
        Me.DataSource = dv
        ' Date.Now is read once, when the report is built, so a later print keeps that date; 5
        ' March gives "ngày 5 tháng 3", with no leading zeros.
        Thoi_gian_ki.Text = "Tp.HCM, ngày " & Date.Now.Day.ToString & " tháng " & Date.Now.Month.ToString & " năm " & Date.Now.Year
        Binding()
    End Sub
    Public Sub Binding()
        Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        Ten_lop.DataBindings.Add("Text", Me.DataSource, "Ten_lop")
        ' The same Ho_ten column feeds two labels.
        Ho_ten_2.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        Dia_chi_tt.DataBindings.Add("Text", Me.DataSource, "Dia_chi_tt")
    End Sub
  

    Private Sub Nay_em_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Nay_em.BeforePrint
        ' Ho_ten.Text is read here, so the binding must already have filled it for the current
        ' row.
        Nay_em.Text = "      Em " + Ho_ten.Text + " đã vi phạm lỗi………………………………. và bị kỷ luật với hình thức …………………… " _
            + "……………………………………………………………………………… Vì vậy, Nhà trường thông báo để Gia đình biết và phối hợp" _
            + " cùng Nhà trường có biện pháp nhắc nhở, giáo dục để HSSV có ý thức học tập ngh" _
            + "iêm túc hơn. "
    End Sub
End Class
