''' <summary>
''' Copies the string passed to setNgayKi into the Text of Ngay_ky.
''' </summary>
Public Class rptTheSinhVien_SubLeft_MatSau
    Public Sub setNgayKi(ByVal ngayKi As String)
        Me.Ngay_ky.Text = ngayKi
    End Sub
    Public Sub Binding()

    End Sub
End Class
