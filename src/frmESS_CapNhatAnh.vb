Imports ESS.BLL.BLL

''' <summary>
''' Updates the photos of the enrolled students of an intake year: the photo of the focused
''' student is shown on the right; "Chọn ảnh..." stores a picture file as the photo, "Xóa ảnh"
''' removes it.
''' </summary>
Public Class frmESS_CapNhatAnh
    Dim loader As Boolean = False

    Private Sub frmESS_CapNhatAnh_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Add_Nam(cmbNam_nhap_hoc)
        loader = True
    End Sub

    Private Sub btnHienThi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHienThi.Click
        Try
            If cmbNam_nhap_hoc.Text.Trim = "" OrElse Not IsNumeric(cmbNam_nhap_hoc.Text) Then
                Thongbao("Bạn hãy chọn năm nhập học !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            End If
            Dim dt As DataTable = New HoSo_BLL().Load_SinhVien_NhapHoc(CInt(cmbNam_nhap_hoc.Text), 0)
            grcDS.DataSource = dt.DefaultView
            grvDS.ViewCaption = "DANH SÁCH SINH VIÊN NHẬP HỌC: " & dt.Rows.Count
            ShowAnh()
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    ''' <summary>Shows the photo of the focused student (empty when none).</summary>
    Private Sub ShowAnh()
        picAnh.Image = Nothing
        If grvDS.GetFocusedDataRow Is Nothing Then Exit Sub
        Dim Anh As Byte() = New HoSo_BLL().Load_Anh(CInt(grvDS.GetFocusedDataRow("ID_sv")))
        If Anh IsNot Nothing Then
            Using ms As New IO.MemoryStream(Anh)
                picAnh.Image = New Bitmap(Image.FromStream(ms))
            End Using
        End If
    End Sub

    Private Sub grvDS_SelectionChanged(ByVal sender As Object, ByVal e As DevExpress.Data.SelectionChangedEventArgs) Handles grvDS.SelectionChanged
        Try
            If Not loader Then Exit Sub
            ShowAnh()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnChonAnh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChonAnh.Click
        Try
            If grvDS.GetFocusedDataRow Is Nothing Then
                Thongbao("Bạn hãy chọn sinh viên cần cập nhật ảnh !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            End If
            Using dlg As New OpenFileDialog
                dlg.Filter = "Ảnh (*.jpg;*.jpeg;*.png;*.bmp)|*.jpg;*.jpeg;*.png;*.bmp"
                If dlg.ShowDialog() <> DialogResult.OK Then Exit Sub
                CapNhatAnh(dlg.FileName)
            End Using
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    ''' <summary>Stores the picture file as the focused student's photo and shows it.</summary>
    Public Sub CapNhatAnh(ByVal FileName As String)
        Using img As Image = Image.FromFile(FileName)
            Using ms As New IO.MemoryStream
                img.Save(ms, Imaging.ImageFormat.Jpeg)
                Call New HoSo_BLL().Update_Anh(CInt(grvDS.GetFocusedDataRow("ID_sv")), ms.ToArray)
            End Using
        End Using
        ShowAnh()
        Thongbao("Bạn đã cập nhật ảnh thành công !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
    End Sub

    Private Sub btnXoaAnh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnXoaAnh.Click
        Try
            If grvDS.GetFocusedDataRow Is Nothing Then Exit Sub
            If Thongbao("Bạn có muốn xóa ảnh của sinh viên không ?", MsgBoxStyle.YesNo, "Thông báo", ContentAlignment.MiddleCenter) = MsgBoxResult.No Then Exit Sub
            Call New HoSo_BLL().Update_Anh(CInt(grvDS.GetFocusedDataRow("ID_sv")), Nothing)
            ShowAnh()
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub btnThoat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnThoat.Click
        Me.Close()
    End Sub
End Class
