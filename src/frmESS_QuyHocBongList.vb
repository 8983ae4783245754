Imports ESS.BLL.BLL
Imports ESS.BLL.Bussines
Imports ESS.Machine

''' <summary>
''' The scholarship funds of a term (STU_QuyHocBong): budget, monthly amount of each band and the
''' classes the fund is for. The scholarship run (frmEDU_XetHocBong) works on one fund.
''' </summary>
Public Class frmESS_QuyHocBongList
    Private Loader As Boolean = False
    Private mID_hb As Integer = 0

    Private Sub frmESS_QuyHocBongList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Add_Hocky(cmbHoc_ky)
        Add_Namhoc(cmbNam_hoc)
        Dim obj As New DanhMuc_BLL
        FillCombo(cmbID_quy, obj.DanhMuc_Load("ACC_LoaiQuy", "ID_quy", "Loai_quy"))
        FillCombo(cmbID_nganh, obj.DanhMuc_Load("STU_Nganh", "ID_nganh", "Ten_nganh"))
        Dim dtLop As DataTable = New Lop_BLL(gobjUser.dsID_lop, -1, -1, 1).Danh_sach_lop_dang_hoc()
        clbLop.DataSource = dtLop
        clbLop.DisplayMember = "Ten_lop"
        clbLop.ValueMember = "ID_lop"
        SetQuyenTruyCap(cmdSave, cmdAdd, Nothing, cmdDelete)
        Loader = True
        LoadData()
    End Sub

    Private Sub cmbHoc_ky_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbHoc_ky.SelectedIndexChanged, cmbNam_hoc.SelectedIndexChanged
        If Loader Then LoadData()
    End Sub

    Private Sub LoadData()
        Try
            grdDanhSach.DataSource = New QuyHocBong_Bussines(CInt(cmbHoc_ky.SelectedValue), cmbNam_hoc.Text).Load_QuyHocBong()
            ShowQuy()
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub grdDanhSach_SelectionChanged(sender As Object, e As EventArgs) Handles grdDanhSach.SelectionChanged
        If Loader Then ShowQuy()
    End Sub

    ' Shows the focused fund in the boxes below the list (empty boxes when there is none).
    Private Sub ShowQuy()
        Dim drv As DataRowView = Nothing
        If grdDanhSach.CurrentRow IsNot Nothing Then drv = TryCast(grdDanhSach.CurrentRow.DataBoundItem, DataRowView)
        mID_hb = If(drv Is Nothing, 0, CInt(drv("ID_hb")))
        cmbID_quy.SelectedValue = If(drv Is Nothing OrElse IsDBNull(drv("ID_quy")), -1, drv("ID_quy"))
        cmbID_nganh.SelectedValue = If(drv Is Nothing OrElse IsDBNull(drv("ID_nganh")), -1, drv("ID_nganh"))
        txtTu_khoa.Text = If(drv Is Nothing, "", drv("Tu_khoa").ToString)
        txtSotien_ngansach.Text = If(drv Is Nothing, "", drv("Sotien_ngansach").ToString)
        txtSo_tien_xuat_sac.Text = If(drv Is Nothing, "", drv("So_tien_xuat_sac").ToString)
        txtSo_tien_gioi.Text = If(drv Is Nothing, "", drv("So_tien_gioi").ToString)
        txtSo_tien_kha.Text = If(drv Is Nothing, "", drv("So_tien_kha").ToString)
        Dim lops As String() = If(drv Is Nothing, New String() {}, drv("ID_lops").ToString.Split(","c))
        For i As Integer = 0 To clbLop.Items.Count - 1
            clbLop.SetItemChecked(i, lops.Contains(CType(clbLop.Items(i), DataRowView)("ID_lop").ToString))
        Next
    End Sub

    Private Sub cmdAdd_Click(sender As Object, e As EventArgs) Handles cmdAdd.Click
        grdDanhSach.ClearSelection()
        grdDanhSach.CurrentCell = Nothing
        ShowQuy()
    End Sub

    Private Function CheckInputData() As Boolean
        ErrorProvider1.Clear()
        Dim ctrFocus As Control = Nothing
        If cmbID_quy.SelectedValue Is Nothing Then
            SetErrPro(cmbID_quy, ErrorProvider1, "Bạn hãy chọn loại quỹ !", ErrorIconAlignment.MiddleLeft)
            ctrFocus = cmbID_quy
        End If
        For Each t As TextBox In New TextBox() {txtSotien_ngansach, txtSo_tien_xuat_sac, txtSo_tien_gioi, txtSo_tien_kha}
            If Not IsNumeric(t.Text) OrElse CDec(Val(t.Text)) < 0 Then
                SetErrPro(t, ErrorProvider1, "Bạn hãy nhập số tiền !", ErrorIconAlignment.MiddleLeft)
                If ctrFocus Is Nothing Then ctrFocus = t
            End If
        Next
        If clbLop.CheckedItems.Count = 0 Then
            SetErrPro(clbLop, ErrorProvider1, "Bạn hãy chọn lớp !", ErrorIconAlignment.MiddleLeft)
            If ctrFocus Is Nothing Then ctrFocus = clbLop
        End If
        If ctrFocus IsNot Nothing Then
            Thongbao("Hãy nhập lại các thông tin trong hộp có dấu đỏ bên cạnh", MsgBoxStyle.Critical, "Thông báo", ContentAlignment.MiddleCenter)
            ctrFocus.Focus()
            Return False
        End If
        Return True
    End Function

    Private Sub cmdSave_Click(sender As Object, e As EventArgs) Handles cmdSave.Click
        Try
            If Not CheckInputData() Then Exit Sub
            Dim lops As New List(Of String)
            For Each it As DataRowView In clbLop.CheckedItems
                lops.Add(it("ID_lop").ToString)
            Next
            Dim obj As New QuyHocBong_Bussines(CInt(cmbHoc_ky.SelectedValue), cmbNam_hoc.Text)
            obj.Save_QuyHocBong(mID_hb, CInt(cmbID_quy.SelectedValue), If(cmbID_nganh.SelectedValue Is Nothing, 0, CInt(cmbID_nganh.SelectedValue)), CInt(Val(txtTu_khoa.Text)),
                                CDec(txtSotien_ngansach.Text), CDec(txtSo_tien_xuat_sac.Text), CDec(txtSo_tien_gioi.Text), CDec(txtSo_tien_kha.Text), String.Join(",", lops))
            Thongbao("Đã lưu quỹ học bổng", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
            LoadData()
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub cmdDelete_Click(sender As Object, e As EventArgs) Handles cmdDelete.Click
        Try
            If mID_hb = 0 Then
                Thongbao("Bạn chưa chọn quỹ học bổng", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            End If
            If MessageBox.Show("Xóa quỹ học bổng và kết quả xét của quỹ ?", "Thông báo", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then Exit Sub
            Call New QuyHocBong_Bussines().Delete_QuyHocBong(mID_hb)
            LoadData()
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub
End Class
