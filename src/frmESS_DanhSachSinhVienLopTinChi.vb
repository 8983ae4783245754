Imports ESS.BLL.BLL

''' <summary>
''' Credit classes (lớp tín chỉ) of a term and their student lists: add or delete a credit class,
''' add a student by code or remove the selected one, print the list.
''' </summary>
Public Class frmESS_DanhSachSinhVienLopTinChi
    Private Loader As Boolean = False

    Private Sub frmESS_DanhSachSinhVienLopTinChi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Add_Hocky(cmbHoc_ky)
        Add_Namhoc(cmbNam_hoc)
        SetQuyenTruyCap(Nothing, cmdAddLop, cmdAddSV, cmdDeleteLop)
        Loader = True
        Load_LopTinChi()
    End Sub

    Private Sub frmESS_DanhSachSinhVienLopTinChi_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim rect As New Rectangle(0, 0, Me.Width, Me.Height)
        Dim brush As Brush = New System.Drawing.Drawing2D.LinearGradientBrush(rect, gBgColor1, gBgColor2, 90.0F)
        e.Graphics.FillRectangle(brush, 0, 0, Me.Width, Me.Height)
        brush.Dispose()
    End Sub

    Private Sub Load_LopTinChi()
        Try
            If Not Loader Then Exit Sub
            grdLopTinChi.DataSource = New LopTinChi_BLL().Load_LopTinChi(cmbHoc_ky.SelectedValue, cmbNam_hoc.SelectedValue).DefaultView
            Load_SinhVien()
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Function ID_lop_tc() As Integer
        If grdLopTinChi.CurrentRow Is Nothing Then Return 0
        Return CType(grdLopTinChi.CurrentRow.DataBoundItem, DataRowView)("ID_lop_tc")
    End Function

    Private Sub Load_SinhVien()
        Dim dv As DataView = New LopTinChi_BLL().Load_SinhVien(ID_lop_tc()).DefaultView
        grdSinhVien.DataSource = dv
        lblSo_sv.Text = dv.Count
    End Sub

    Private Sub cmbHoc_ky_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbHoc_ky.SelectedIndexChanged, cmbNam_hoc.SelectedIndexChanged
        Load_LopTinChi()
    End Sub

    Private Sub grdLopTinChi_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdLopTinChi.SelectionChanged
        Try
            If Loader Then Load_SinhVien()
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub cmdAddLop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddLop.Click
        Try
            ErrPro.Clear()
            If txtTen_lop_tc.Text.Trim = "" Then
                SetErrPro(txtTen_lop_tc, ErrPro, "Bạn hãy nhập tên lớp tín chỉ !", ErrorIconAlignment.MiddleLeft)
                Thongbao("Hãy nhập lại các thông tin trong hộp có dấu đỏ bên cạnh", MsgBoxStyle.Critical, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            End If
            Call New LopTinChi_BLL().Insert_LopTinChi(txtTen_lop_tc.Text.Trim, txtTen_mon_hoc.Text.Trim, cmbHoc_ky.SelectedValue, cmbNam_hoc.SelectedValue)
            txtTen_lop_tc.Text = ""
            txtTen_mon_hoc.Text = ""
            Load_LopTinChi()
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub cmdDeleteLop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDeleteLop.Click
        Try
            If ID_lop_tc() = 0 Then Exit Sub
            If Thongbao("Bạn có muốn xóa lớp tín chỉ không ?", MsgBoxStyle.YesNo, "Thông báo", ContentAlignment.MiddleCenter) = MsgBoxResult.No Then Exit Sub
            Call New LopTinChi_BLL().Delete_LopTinChi(ID_lop_tc())
            Load_LopTinChi()
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub cmdAddSV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddSV.Click
        Try
            ErrPro.Clear()
            If ID_lop_tc() = 0 Then
                Thongbao("Bạn hãy chọn lớp tín chỉ !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            End If
            If Not New LopTinChi_BLL().Insert_SinhVien(ID_lop_tc(), txtMa_sv.Text.Trim) Then
                SetErrPro(txtMa_sv, ErrPro, "Không có sinh viên mang mã này !", ErrorIconAlignment.MiddleLeft)
                Thongbao("Hãy nhập lại các thông tin trong hộp có dấu đỏ bên cạnh", MsgBoxStyle.Critical, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            End If
            txtMa_sv.Text = ""
            Load_SinhVien()
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub txtMa_sv_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMa_sv.KeyDown
        If e.KeyCode = Keys.Enter Then cmdAddSV_Click(Nothing, Nothing)
    End Sub

    Private Sub cmdDeleteSV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDeleteSV.Click
        Try
            If grdSinhVien.CurrentRow Is Nothing Then Exit Sub
            Call New LopTinChi_BLL().Delete_SinhVien(ID_lop_tc(), CType(grdSinhVien.CurrentRow.DataBoundItem, DataRowView)("ID_sv"))
            Load_SinhVien()
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Try
            Dim dv As DataView = grdSinhVien.DataSource
            If dv Is Nothing OrElse dv.Count = 0 Then
                Thongbao("Không có dữ liệu !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            End If
            Dim lop As DataRowView = grdLopTinChi.CurrentRow.DataBoundItem
            Dim rpt As New rptBangThongKe(dv, "DANH SÁCH SINH VIÊN LỚP TÍN CHỈ " & lop("Ten_lop_tc").ToString.ToUpper, _
                "Môn học: " & lop("Ten_mon_hoc").ToString & " - Học kỳ " & cmbHoc_ky.Text & " năm học " & cmbNam_hoc.Text, "", "", _
                "STT|STT|40", "Ma_sv|Mã SV|90", "Ho_ten|Họ và tên|220", "Ngay_sinh|Ngày sinh|90", "Gioi_tinh|Giới tính|70", "Ten_lop|Lớp|120")
            PrintXtraReport(rpt)
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
End Class
