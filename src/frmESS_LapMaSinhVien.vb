Imports ESS.BLL.BLL

''' <summary>
''' Gives a student code to the enrolled students of an intake year and level who have none: the
''' prefix ("Mã đầu", the two last digits of the year by default) followed by a 4-digit number
''' that continues after the highest code already given with that prefix.
''' </summary>
Public Class frmESS_LapMaSinhVien
    Dim loader As Boolean = False

    Private Sub frmESS_LapMaSinhVien_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Add_Nam(cmbNam_nhap_hoc)
        FillCombo(cmbHe, New DanhMuc_BLL().DanhMuc_Load("STU_He", "ID_he", "Ten_he"))
        txtTien_to.Text = Microsoft.VisualBasic.Right(cmbNam_nhap_hoc.Text, 2)
        loader = True
    End Sub

    Private Sub cmbNam_nhap_hoc_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbNam_nhap_hoc.SelectedIndexChanged
        If Not loader Then Exit Sub
        txtTien_to.Text = Microsoft.VisualBasic.Right(cmbNam_nhap_hoc.Text, 2)
    End Sub

    Private Sub LoadData()
        Dim dt As DataTable = New HoSo_BLL().Load_SinhVien_NhapHoc(CInt(cmbNam_nhap_hoc.Text), CInt(cmbHe.SelectedValue))
        grcDS.DataSource = dt.DefaultView
        grvDS.ViewCaption = "DANH SÁCH SINH VIÊN NHẬP HỌC: " & dt.Rows.Count
    End Sub

    Private Function CheckInputData() As Boolean
        If cmbNam_nhap_hoc.Text.Trim = "" OrElse Not IsNumeric(cmbNam_nhap_hoc.Text) Then
            Thongbao("Bạn hãy chọn năm nhập học !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
            cmbNam_nhap_hoc.Focus()
            Return False
        End If
        If cmbHe.SelectedValue Is Nothing Then
            Thongbao("Bạn hãy chọn hệ !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
            cmbHe.Focus()
            Return False
        End If
        Return True
    End Function

    Private Sub btnHienThi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHienThi.Click
        Try
            If Not CheckInputData() Then Exit Sub
            LoadData()
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub btnLapMa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLapMa.Click
        Try
            If Not CheckInputData() Then Exit Sub
            If txtTien_to.Text.Trim = "" Then
                Thongbao("Bạn hãy nhập mã đầu của mã sinh viên !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                txtTien_to.Focus()
                Exit Sub
            End If
            LoadData()
            Dim dv As DataView = grcDS.DataSource
            Dim Tien_to As String = txtTien_to.Text.Trim
            Dim obj As New HoSo_BLL
            Dim Ma_cuoi As String = obj.Max_Ma_sv(Tien_to)
            Dim So As Integer = If(Ma_cuoi = "", 0, Val(Ma_cuoi.Substring(Tien_to.Length)))
            Dim Dem As Integer = 0
            For i As Integer = 0 To dv.Count - 1
                If dv(i)("Ma_sv").ToString.Trim = "" Then
                    Dim Ma_sv As String
                    Do
                        So += 1
                        Ma_sv = Tien_to & Format(So, "0000")
                    Loop While obj.CheckExist_Ma_sv(Ma_sv, CInt(dv(i)("ID_sv")))
                    obj.Update_Ma_sv(CInt(dv(i)("ID_sv")), Ma_sv)
                    Dem += 1
                End If
            Next
            If Dem = 0 Then
                Thongbao("Không có sinh viên nào cần lập mã !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
            Else
                Thongbao("Đã lập mã cho " & Dem & " sinh viên !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
            End If
            LoadData()
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub btnThoat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnThoat.Click
        Me.Close()
    End Sub
End Class
