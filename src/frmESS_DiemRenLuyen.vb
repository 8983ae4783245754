Imports ESS.BLL.BLL

''' <summary>
''' Entering the conduct scores (0-100) of a term for the students of the classes chosen in the tree.
''' An empty score removes the student's score of the term.
''' </summary>
Public Class frmESS_DiemRenLuyen
    Private ID_lops As String = ""
    Private Loader As Boolean = False

    Private Sub frmESS_DiemRenLuyen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Add_Hocky(cmbHoc_ky)
        Add_Namhoc(cmbNam_hoc)
        trvLop.Load_TreeView()
        SetQuyenTruyCap(cmdSave)
        Loader = True
    End Sub

    Private Sub trvLop_Select() Handles trvLop.TreeNodeSelected_
        If trvLop.ID_lop_list IsNot Nothing Then ID_lops = trvLop.ID_lop_list
        LoadData()
    End Sub

    Private Sub cmbHoc_ky_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbHoc_ky.SelectedIndexChanged, cmbNam_hoc.SelectedIndexChanged
        If Loader Then LoadData()
    End Sub

    Private Sub LoadData()
        Try
            If ID_lops = "" Then Exit Sub
            Dim dt As DataTable = New DiemRenLuyen_BLL(ID_lops).Load_DiemRenLuyen(CInt(cmbHoc_ky.SelectedValue), cmbNam_hoc.Text)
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
        If LuuDiemRenLuyen("Bạn chưa chọn lớp") Then LoadData()
    End Sub
End Class
