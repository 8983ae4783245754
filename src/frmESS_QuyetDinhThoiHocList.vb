Imports ESS.BLL.BLL

''' <summary>Stop-study decisions of a semester and year: add, edit, delete, and the letter to the
''' family of the students struck from the roll (rpt_ThuXoaTenSV) for the selected rows.</summary>
Public Class frmESS_QuyetDinhThoiHocList
    Dim mID_qd As Integer = 0
    Dim mID_sv As Integer = 0
    Dim loader As Boolean = False

    Private Sub frmESS_QuyetDinhThoiHocList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Add_Hocky(cmbHoc_ky)
        Add_Namhoc(cmbNam_hoc)
        Dim dtLoai As New DataTable
        dtLoai.Columns.Add("Loai_qd", GetType(Integer))
        dtLoai.Columns.Add("Ten_loai", GetType(String))
        dtLoai.Rows.Add(1, "Bảo lưu")
        dtLoai.Rows.Add(2, "Xóa tên")
        dtLoai.Rows.Add(4, "Xét học tiếp")
        FillCombo(cmbLoai_qd, dtLoai)
        SetQuyenTruyCap(cmdSave, cmdAdd, Nothing, cmdDelete)
        loader = True
        Load_DanhSach()
    End Sub

    Private Sub frmESS_QuyetDinhThoiHocList_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim rect As New Rectangle(0, 0, Me.Width, Me.Height)
        Dim b As Brush = New System.Drawing.Drawing2D.LinearGradientBrush(rect, gBgColor1, gBgColor2, 90.0F)
        e.Graphics.FillRectangle(b, 0, 0, Me.Width, Me.Height)
        b.Dispose()
    End Sub

    Private Sub Load_DanhSach()
        Try
            Dim dt As DataTable = New QuyetDinhThoiHoc_BLL().Load_QuyetDinhThoiHoc(CInt(cmbHoc_ky.SelectedValue), cmbNam_hoc.Text)
            grdDanhSach.DataSource = dt.DefaultView
            For Each c As String In New String() {"ID_qd", "ID_sv", "Loai_qd"}
                grdDanhSach.Columns(c).Visible = False
            Next
            grdDanhSach.Columns("Ma_sv").HeaderText = "Mã SV"
            grdDanhSach.Columns("Ho_ten").HeaderText = "Họ và tên"
            grdDanhSach.Columns("Ten_lop").HeaderText = "Lớp"
            grdDanhSach.Columns("So_qd").HeaderText = "Số QĐ"
            grdDanhSach.Columns("Ngay_qd").HeaderText = "Ngày QĐ"
            grdDanhSach.Columns("Hoc_ky").HeaderText = "Học kỳ"
            grdDanhSach.Columns("Nam_hoc").HeaderText = "Năm học"
            grdDanhSach.Columns("Trang_thai_bao_luu").HeaderText = "Loại quyết định"
            grdDanhSach.Columns("Ly_do").HeaderText = "Lý do"
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub cmdLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLoad.Click
        Load_DanhSach()
    End Sub

    Private Sub cmbHoc_ky_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbHoc_ky.SelectedIndexChanged, cmbNam_hoc.SelectedIndexChanged
        If loader Then Load_DanhSach()
    End Sub

    ' The focused decision fills the boxes below the grid.
    Private Sub grdDanhSach_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdDanhSach.SelectionChanged
        If grdDanhSach.CurrentRow Is Nothing OrElse Not grdDanhSach.CurrentRow.Selected Then Exit Sub
        Dim r As DataRowView = CType(grdDanhSach.CurrentRow.DataBoundItem, DataRowView)
        mID_qd = CInt(r("ID_qd"))
        mID_sv = CInt(r("ID_sv"))
        lblSinh_vien.Text = r("Ma_sv").ToString & " - " & r("Ho_ten").ToString & " - " & r("Ten_lop").ToString
        txtSo_qd.Text = r("So_qd").ToString
        If Not IsDBNull(r("Ngay_qd")) Then dtmNgay_qd.Value = CDate(r("Ngay_qd"))
        If Not IsDBNull(r("Loai_qd")) Then cmbLoai_qd.SelectedValue = CInt(r("Loai_qd"))
        txtLy_do.Text = r("Ly_do").ToString
    End Sub

    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        mID_qd = 0
        mID_sv = 0
        lblSinh_vien.Text = ""
        txtSo_qd.Text = ""
        dtmNgay_qd.Value = Today
        txtLy_do.Text = ""
        grdDanhSach.ClearSelection()
    End Sub

    Private Sub cmdTim_sv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTim_sv.Click
        ChonSinhVien(mID_sv, lblSinh_vien)
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Try
            If mID_sv <= 0 Then
                Thongbao("Bạn chưa chọn sinh viên!", MsgBoxStyle.OkOnly, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            End If
            If txtSo_qd.Text.Trim = "" Then
                Thongbao("Bạn phải nhập số quyết định !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                txtSo_qd.Focus()
                Exit Sub
            End If
            If cmbLoai_qd.SelectedValue Is Nothing Then
                Thongbao("Bạn phải chọn loại quyết định !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            End If
            Dim bll As New QuyetDinhThoiHoc_BLL
            If mID_qd > 0 Then
                bll.Update_QuyetDinhThoiHoc(mID_qd, mID_sv, txtSo_qd.Text.Trim, dtmNgay_qd.Value, CInt(cmbHoc_ky.SelectedValue), cmbNam_hoc.Text, CInt(cmbLoai_qd.SelectedValue), txtLy_do.Text.Trim)
            Else
                bll.Insert_QuyetDinhThoiHoc(mID_sv, txtSo_qd.Text.Trim, dtmNgay_qd.Value, CInt(cmbHoc_ky.SelectedValue), cmbNam_hoc.Text, CInt(cmbLoai_qd.SelectedValue), txtLy_do.Text.Trim)
            End If
            Thongbao("Đã cập nhật thành công !", MsgBoxStyle.OkOnly, "Thông báo", ContentAlignment.MiddleCenter)
            Load_DanhSach()
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        Try
            If mID_qd <= 0 Then
                Thongbao("Bạn chưa chọn quyết định !", MsgBoxStyle.OkOnly, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            End If
            If Thongbao("Bạn có muốn xóa quyết định số " & txtSo_qd.Text & " không ?", MsgBoxStyle.YesNo, "Thông báo", ContentAlignment.MiddleCenter) = MsgBoxResult.No Then Exit Sub
            Dim bll As New QuyetDinhThoiHoc_BLL
            bll.Delete_QuyetDinhThoiHoc(mID_qd)
            mID_qd = 0
            Load_DanhSach()
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    ' Letters for the selected rows whose decision is "Xóa tên".
    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Try
            Dim ids As New List(Of String)
            For Each row As DataGridViewRow In grdDanhSach.SelectedRows
                Dim r As DataRowView = CType(row.DataBoundItem, DataRowView)
                If Not IsDBNull(r("Loai_qd")) AndAlso CInt(r("Loai_qd")) = 2 Then ids.Add(r("ID_sv").ToString)
            Next
            If ids.Count = 0 Then
                Thongbao("Bạn hãy chọn sinh viên có quyết định xóa tên !", MsgBoxStyle.OkOnly, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            End If
            Dim rpt As New rpt_ThuXoaTenSV(New HoSo_BLL().ThongTin_SinhVien(String.Join(",", ids)).DefaultView)
            PrintXtraReport_v2(rpt)
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
End Class
