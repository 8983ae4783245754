Imports ESS.BLL.BLL

''' <summary>Adds or edits a discipline decision and its students (picked with frmESS_SearchSinhVien).
''' The lift state of an edited decision is shown; lifting is done by frmESS_KyLuatXoaAn.</summary>
Public Class frmESS_KyLuat
    Dim mID_ky_luat As Integer = 0
    Dim mEdit As Boolean = False
    Dim mXoa_ky_luat As Integer = 0
    Dim mNgay_xoa As String = ""
    Dim mLydo_xoa As String = ""
    Dim mdtSV As DataTable

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(ByVal ID_ky_luat As Integer, ByVal Edit As Boolean, ByVal Xoa_ky_luat As Integer, ByVal Ngay_xoa As String, ByVal Lydo_xoa As String)
        InitializeComponent()
        mID_ky_luat = ID_ky_luat
        mEdit = Edit
        mXoa_ky_luat = Xoa_ky_luat
        mNgay_xoa = Ngay_xoa
        mLydo_xoa = Lydo_xoa
    End Sub

    Private Sub frmESS_KyLuat_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Add_Hocky(cmbHoc_ky)
            Add_Namhoc(cmbNam_hoc)
            Dim cls As New DanhMuc_BLL
            FillCombo(cmbID_loai, cls.DanhMuc_Load("STU_HanhVi", "ID_hanh_vi", "Hanh_vi"))
            FillCombo(cmbID_hinh_thuc, cls.DanhMuc_Load("STU_XuLy", "ID_xu_ly", "Xu_ly"))
            Dim bll As New KyLuat_BLL
            If mEdit Then
                Dim dt As DataTable = bll.Load_KyLuat_ByID(mID_ky_luat)
                If dt.Rows.Count > 0 Then
                    Dim r As DataRow = dt.Rows(0)
                    cmbHoc_ky.SelectedValue = CInt(r("Hoc_ky"))
                    cmbNam_hoc.SelectedValue = r("Nam_hoc").ToString
                    txtSo_QD.Text = r("So_QD").ToString
                    If Not IsDBNull(r("Ngay_QD")) Then dtmNgay_QD.Value = CDate(r("Ngay_QD"))
                    If Not IsDBNull(r("ID_hanh_vi")) Then cmbID_loai.SelectedValue = r("ID_hanh_vi")
                    If Not IsDBNull(r("ID_xu_ly")) Then cmbID_hinh_thuc.SelectedValue = r("ID_xu_ly")
                    txtNoi_dung.Text = r("Noi_dung").ToString
                End If
                If mXoa_ky_luat <> 0 Then lblXoa.Text = "Đã xóa án kỷ luật ngày " & mNgay_xoa & IIf(mLydo_xoa <> "", ", lý do: " & mLydo_xoa, "")
            End If
            mdtSV = bll.Load_SinhVienKyLuat(mID_ky_luat)
            grdDanhSachSV.DataSource = mdtSV.DefaultView
            SetQuyenTruyCap(cmdSave, Nothing, Nothing, Nothing)
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub cmdThem_sv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdThem_sv.Click
        Dim frm As New frmESS_SearchSinhVien
        frm.ShowDialog()
        If frm.Tag = 1 Then
            Dim o As ESS.Entity.Entity.HoatDongXaHoi = frm.objHoatDongXH
            If mdtSV.Select("ID_sv = " & o.ID_sv).Length > 0 Then Exit Sub
            Dim r As DataRow = mdtSV.NewRow()
            r("ID_sv") = o.ID_sv
            r("Ma_sv") = o.Ma_sv
            r("Ho_ten") = o.Ho_ten
            r("Ten_lop") = o.Ten_lop
            r("Xoa_ky_luat") = False
            r("Chon") = False
            mdtSV.Rows.Add(r)
        End If
    End Sub

    Private Sub cmdBo_sv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBo_sv.Click
        If grdDanhSachSV.CurrentRow Is Nothing Then
            Thongbao("Bạn chưa chọn sinh viên!", MsgBoxStyle.OkOnly, "Thông báo", ContentAlignment.MiddleCenter)
            Exit Sub
        End If
        CType(grdDanhSachSV.CurrentRow.DataBoundItem, DataRowView).Delete()
    End Sub

    Private Function Check_value() As Boolean
        If txtSo_QD.Text.Trim = "" Then
            Thongbao("Bạn phải nhập số quyết định !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
            txtSo_QD.Focus()
            Return False
        End If
        If cmbID_loai.SelectedValue Is Nothing Then
            Thongbao("Bạn phải chọn hành vi vi phạm !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
            Return False
        End If
        If cmbID_hinh_thuc.SelectedValue Is Nothing Then
            Thongbao("Bạn phải chọn hình thức xử lý !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
            Return False
        End If
        Return True
    End Function

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Try
            If Not Check_value() Then Exit Sub
            Dim bll As New KyLuat_BLL
            If mEdit Then
                bll.Update_KyLuat(mID_ky_luat, txtSo_QD.Text.Trim, dtmNgay_QD.Value, CInt(cmbID_loai.SelectedValue), CInt(cmbID_hinh_thuc.SelectedValue),
                                  txtNoi_dung.Text.Trim, CInt(cmbHoc_ky.SelectedValue), cmbNam_hoc.Text)
            Else
                mID_ky_luat = bll.Insert_KyLuat(txtSo_QD.Text.Trim, dtmNgay_QD.Value, CInt(cmbID_loai.SelectedValue), CInt(cmbID_hinh_thuc.SelectedValue),
                                                txtNoi_dung.Text.Trim, CInt(cmbHoc_ky.SelectedValue), cmbNam_hoc.Text)
                mEdit = True
            End If
            ' Students removed from the list leave the decision; new ones join it (kept ones keep their lift state).
            For Each r As DataRow In mdtSV.Rows
                If r.RowState = DataRowState.Deleted Then
                    bll.Delete_KyLuatSinhVien(mID_ky_luat, CInt(r("ID_sv", DataRowVersion.Original)))
                ElseIf r.RowState = DataRowState.Added Then
                    bll.Insert_KyLuatSinhVien(mID_ky_luat, CInt(r("ID_sv")))
                End If
            Next
            mdtSV.AcceptChanges()
            Thongbao("Đã cập nhật quyết định kỷ luật thành công !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
            Me.Close()
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub
End Class
