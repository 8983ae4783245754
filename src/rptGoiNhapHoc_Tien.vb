Public Class rptGoiNhapHoc_Tien
    Dim j As Integer = 0
    Public Sub New()
        MyBase.New()
        ' the following code is required by the Report Designer
        InitializeComponent()
    End Sub
    Sub binding()
        Thu_chi.DataBindings.Add("Text", DataSource, "Tien_dong")
    End Sub
    ''' <summary>
    ''' j starts again at 0 each time the report is rendered, so each detail row gets the next number, e.g. the
    ''' third prints "3) ".
    ''' </summary>
    Private Sub rptGoiNhapHoc_Tien_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        j = 0
    End Sub
    Private Sub Detail_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        j += 1
        Id_thu_chi.Text = j.ToString & ") "
    End Sub
End Class
