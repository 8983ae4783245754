''' <summary>
''' Binds each fee row's name and amount to the data source, and shows the caller's total and its
''' spelled-out text.
''' </summary>
Public Class frmGiayGoiNhapHoc_Sub
    Public Sub Binding(ByVal Tong_tiens As Integer, ByVal Tien_chu As String)
        Ten_thu_chi.DataBindings.Add("Text", Me.DataSource, "Ten_thu_chi")
        So_tien.DataBindings.Add("Text", Me.DataSource, "So_tien")
        txtTien_chu.Text = Tien_chu
        ' Groups digits in thousands, e.g. 1500000 shows as 1,500,000 where the culture's group
        ' separator is a comma.
        Tong_tien.Text = Format(Tong_tiens, "###,###")

    End Sub

End Class
