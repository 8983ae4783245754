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

    Private Sub frmESS_DiemRenLuyen_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        Dim brush As New Drawing2D.LinearGradientBrush(New Rectangle(0, 0, Width, Height), gBgColor1, gBgColor2, 90)
        e.Graphics.FillRectangle(brush, 0, 0, Width, Height)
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
        Try
            Dim dt As DataTable = TryCast(grdDanhSach.DataSource, DataTable)
            If dt Is Nothing OrElse dt.Rows.Count = 0 Then
                Thongbao("Bạn chưa chọn lớp", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            End If
            grdDanhSach.EndEdit()
            If grdDanhSach.DataSource IsNot Nothing Then BindingContext(grdDanhSach.DataSource).EndCurrentEdit()
            For Each r As DataRow In dt.Rows
                If Not IsDBNull(r("Diem")) AndAlso (CDbl(r("Diem")) < 0 OrElse CDbl(r("Diem")) > 100) Then
                    Thongbao("Điểm rèn luyện phải là số từ 0 đến 100", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                    Exit Sub
                End If
            Next
            For Each r As DataRow In dt.Rows
                If r.RowState = DataRowState.Modified Then DiemRenLuyen_BLL.Save_DiemRenLuyen(CInt(r("ID_sv")), CInt(cmbHoc_ky.SelectedValue), cmbNam_hoc.Text, r("Diem"))
            Next
            Thongbao("Đã lưu điểm rèn luyện", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
            LoadData()
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub cmdClose_Click(sender As Object, e As EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
End Class
