Imports ESS.BLL.BLL
Imports ESS.Machine

''' <summary>
''' Entering the conduct scores of a term for the students of a credit class (lớp tín chỉ).
''' </summary>
Public Class frmESS_DiemRenLuyenLopTinChi
    Private Loader As Boolean = False

    Private Sub frmESS_DiemRenLuyenLopTinChi_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Add_Hocky(cmbHoc_ky)
        Add_Namhoc(cmbNam_hoc)
        SetQuyenTruyCap(cmdSave)
        Loader = True
        LoadLop()
    End Sub

    ' The credit classes of the term.
    Private Sub LoadLop()
        Loader = False
        Dim dt As DataTable = UDB.SelectTableSP("STU_LopTinChi_Load", New SqlClient.SqlParameter("@Hoc_ky", CInt(cmbHoc_ky.SelectedValue)), New SqlClient.SqlParameter("@Nam_hoc", cmbNam_hoc.Text))
        FillCombo(cmbLop_tc, dt.DefaultView, "ID_lop_tc", "Ten_lop_tc")
        Loader = True
        LoadData()
    End Sub

    Private Sub cmbHoc_ky_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbHoc_ky.SelectedIndexChanged, cmbNam_hoc.SelectedIndexChanged
        If Loader Then LoadLop()
    End Sub

    Private Sub cmbLop_tc_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbLop_tc.SelectedIndexChanged
        If Loader Then LoadData()
    End Sub

    Private Sub LoadData()
        Try
            If cmbLop_tc.SelectedValue Is Nothing OrElse Not IsNumeric(cmbLop_tc.SelectedValue) Then
                grdDanhSach.DataSource = Nothing
                lblSo_sv.Text = "0"
                Exit Sub
            End If
            Dim dt As DataTable = DiemRenLuyen_BLL.Load_DiemRenLuyen_LopTinChi(CInt(cmbLop_tc.SelectedValue), CInt(cmbHoc_ky.SelectedValue), cmbNam_hoc.Text)
            grdDanhSach.DataSource = dt
            lblSo_sv.Text = dt.Rows.Count.ToString
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub grdDanhSach_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles grdDanhSach.DataError
        Thongbao("Điểm rèn luyện phải là số từ 0 đến 100", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        e.Cancel = True
    End Sub

    Private Sub cmdSave_Click(sender As Object, e As EventArgs) Handles cmdSave.Click
        If LuuDiemRenLuyen("Bạn chưa chọn lớp tín chỉ") Then LoadData()
    End Sub
End Class
