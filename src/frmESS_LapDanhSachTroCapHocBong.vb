Imports ESS.BLL.BLL

''' <summary>
''' Making the allowance list of a term: the ticked students of an allowance group are put on (or
''' taken off) the term's list; the amounts are set on the amount screen (frmESS_DanhSachHB).
''' </summary>
Public Class frmESS_LapDanhSachTroCapHocBong
    Private ID_lops As String = ""
    Private Loader As Boolean = False

    Private Sub frmESS_LapDanhSachTroCapHocBong_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Add_Hocky(cmbHoc_ky)
        Add_Namhoc(cmbNam_hoc)
        trvLop.Load_TreeView()
        SetQuyenTruyCap(cmdSave, Nothing, Nothing, cmdDelete)
        Loader = True
    End Sub

    Private Sub trvLop_Select() Handles trvLop.TreeNodeSelected_
        If trvLop.ID_lop_list IsNot Nothing Then ID_lops = trvLop.ID_lop_list
        LoadData()
    End Sub

    Private Sub cmbHoc_ky_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbHoc_ky.SelectedIndexChanged, cmbNam_hoc.SelectedIndexChanged
        If Loader Then LoadData()
    End Sub

    Private Function BLL() As TroCapHocBong_BLL
        Return New TroCapHocBong_BLL(ID_lops, CInt(cmbHoc_ky.SelectedValue), cmbNam_hoc.Text)
    End Function

    Private Sub LoadData()
        Try
            If ID_lops = "" Then Exit Sub
            Dim dt As DataTable = BLL().DanhSach()
            grdDanhSach.DataSource = dt
            lblSo_sv.Text = dt.Rows.Count.ToString
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    ' The ticked rows, or Nothing after telling the user that none is ticked.
    Private Function DongChon() As DataRow()
        grdDanhSach.EndEdit()
        If grdDanhSach.DataSource IsNot Nothing Then BindingContext(grdDanhSach.DataSource).EndCurrentEdit()
        Dim dt As DataTable = TryCast(grdDanhSach.DataSource, DataTable)
        If dt Is Nothing OrElse dt.Select("Chon = True").Length = 0 Then
            Thongbao("Bạn chưa chọn sinh viên", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
            Return Nothing
        End If
        Return dt.Select("Chon = True")
    End Function

    Private Sub cmdSave_Click(sender As Object, e As EventArgs) Handles cmdSave.Click
        Try
            Dim rows() As DataRow = DongChon()
            If rows Is Nothing Then Exit Sub
            Dim obj As TroCapHocBong_BLL = BLL()
            For Each r As DataRow In rows
                obj.Them(CInt(r("ID_sv")))
            Next
            LoadData()
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub cmdDelete_Click(sender As Object, e As EventArgs) Handles cmdDelete.Click
        Try
            Dim rows() As DataRow = DongChon()
            If rows Is Nothing Then Exit Sub
            Dim obj As TroCapHocBong_BLL = BLL()
            For Each r As DataRow In rows
                obj.Xoa(CInt(r("ID_sv")))
            Next
            LoadData()
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub cmdGanSoTien_Click(sender As Object, e As EventArgs) Handles cmdGanSoTien.Click
        Dim f As New frmESS_DanhSachHB()
        f.ShowDialog()
        f.Dispose()
    End Sub
End Class
