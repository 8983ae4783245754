''' <summary>
''' Copies a caller-supplied string into the Ngay_ky control's text, while Binding does nothing.
''' </summary>
Public Class rptTheSinhVien_SubRight_MatSau

    Public Sub setNgayKi(ByVal ngayKi As String)
        Ngay_ky.Text = ngayKi
    End Sub
    Public Sub Binding()

    End Sub


End Class
