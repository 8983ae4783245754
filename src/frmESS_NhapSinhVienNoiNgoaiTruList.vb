' Lists the students of the classes picked in the tree view and lets the user record in-dormitory
' or off-campus stays, view a student's history, filter the list, print it and export it.
' Selecting tree nodes stores the class id list in mID_lops. Load_noi_ngoai_tru passes that list
' to NoiNgoaiTru_BLL to build the DataView bound to the grid. Each action reads the selected row
' from that view, opens a dialog, and then reloads the view. The two checkboxes filter the grid by
' Trang_thai.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors
Imports ESS.BLL
Imports ESS.BLL.BLL
Imports ESS.Entity
Imports ESS.Entity.Entity
Imports System
Imports System.Drawing.Drawing2D

Public Class frmESS_NhapSinhVienNoiNgoaiTruList
    ''' <summary>
    ''' Class id list from the tree, kept as a string and passed to the business layer. It stays "0"
    ''' until a node is selected, and it is reset to "0" when the list comes back empty.
    ''' </summary>
    Dim mID_lops As String = "0"
    Dim loader As Boolean = False
    Private Sub frmESS_KhenThuongList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        trvLop.Load_TreeView()
        SetQuyenTruyCap(cmdIn, Nothing, Nothing, cmdOut)
    End Sub

    ''' <summary>
    ''' Fills the whole form with a vertical gradient (angle 90) between the two shared background
    ''' colours on each repaint. The brush is disposed straight after so repeated paints do not pile
    ''' up undisposed brushes.
    ''' </summary>
    Private Sub frmESS_KhenThuongList_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim oLinGrBrush As Brush = New LinearGradientBrush(New Rectangle(0, 0, Me.Width, Me.Height), gBgColor1, gBgColor2, 90)
        e.Graphics.FillRectangle(oLinGrBrush, 0, 0, Me.Width, Me.Height)
        oLinGrBrush.Dispose()
    End Sub

    Private Sub trvLop_Select() Handles trvLop.TreeNodeSelected_
        ' Runs only when the tree reports a non-null id list; otherwise the grid keeps its
        ' previous data.
        If trvLop.ID_lop_list IsNot Nothing Then
            mID_lops = trvLop.ID_lop_list
            Dim DV As DataView = Load_noi_ngoai_tru()
            ' Makes the view read-only, so the grid cannot add, edit or delete rows. Status
            ' changes go through the dialogs instead.
            DV.AllowDelete = False
            DV.AllowEdit = False
            DV.AllowNew = False
            grcDanhSach.DataSource = DV
            ' Demm noi tru ngoai tru
            Dim Noitru, Ngoaitru As Integer
            Noitru = 0
            Ngoaitru = 0
            ' Rows with Trang_thai 1 count as in-dormitory and rows with 0 count as off-campus;
            ' any other value counts in neither. For example, 30 rows with eighteen 1s, ten 0s and
            ' two others give "Nội trú: 18" and "Ngoại trú: 10".
            For i As Integer = 0 To DV.Count - 1
                If DV(i)("Trang_thai") = 1 Then
                    Noitru = Noitru + 1
                End If
                If DV(i)("Trang_thai") = 0 Then
                    Ngoaitru = Ngoaitru + 1
                End If
            Next

            ckbNoiTru.Text = "Nội trú: " & Noitru.ToString()
            ckbNgoaiTru.Text = "Ngoại trú: " & Ngoaitru.ToString()
        End If
    End Sub


    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    Private Function Load_noi_ngoai_tru() As DataView
        Try
            Load_noi_ngoai_tru = New DataView
            If mID_lops = "" Then
                mID_lops = "0"
            End If
            Dim objNNTBus As New BLL.NoiNgoaiTru_BLL(mID_lops)
            If mID_lops = "" Then
                mID_lops = "0"
            End If
            ' Returns the DefaultView of the loaded table, so a RowFilter set on it later changes
            ' what the grid shows. Errors are rethrown to the caller.
            Load_noi_ngoai_tru = objNNTBus.Load_NoiNgoaiTru.DefaultView
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Private Sub cmdIn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdIn.Click
        Try
            Dim DV As New DataView
            DV = grvDanhSach.DataSource
            If DV Is Nothing OrElse DV.Count <= 0 Then
                Exit Sub
            End If
            ' Only the id, code, name and birth date are copied into the entity handed to the
            ' dialog.
            Dim objNNT As New Entity.NoiNgoaiTru
            ' Turns the first selected grid row handle into its index in the bound view. This lets
            ' DV(i) read the row the user sees even when the grid is sorted.
            Dim i As Integer = grvDanhSach.GetDataSourceRowIndex(grvDanhSach.GetSelectedRows.GetValue(0))
            objNNT.ID_sv = DV(i)("ID_sv")
            objNNT.Ma_sv = DV(i)("Ma_sv")
            objNNT.Ho_ten = DV(i)("Ho_ten")
            objNNT.Ngay_sinh = DV(i)("Ngay_sinh")
            Dim frmNoiTru As New DrariRex.frmESS_NoiTru(objNNT)
            ' The dialog is modal, so the reload below runs only after it closes.
            frmNoiTru.ShowDialog()
            frmNoiTru.Dispose()
            ' đoạn load lại ds
            grcDanhSach.DataSource = Load_noi_ngoai_tru()
            ' Demm noi tru ngoai tru
            Dim Noitru, Ngoaitru As Integer
            Noitru = 0
            Ngoaitru = 0
            For k As Integer = 0 To Load_noi_ngoai_tru.Count - 1
                If Load_noi_ngoai_tru(k)("Trang_thai") = 1 Then
                    Noitru = Noitru + 1
                End If
                If Load_noi_ngoai_tru(k)("Trang_thai") = 0 Then
                    Ngoaitru = Ngoaitru + 1
                End If
            Next

            ckbNoiTru.Text = "Nội trú: " & Noitru.ToString()
            ckbNgoaiTru.Text = "Ngoại trú: " & Ngoaitru.ToString()

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub cmdOut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOut.Click
        Try
            Dim DV As New DataView
            DV = grvDanhSach.DataSource
            If DV Is Nothing OrElse DV.Count <= 0 Then
                Exit Sub
            End If
            Dim objNNT As New Entity.NoiNgoaiTru
            Dim i As Integer = grvDanhSach.GetDataSourceRowIndex(grvDanhSach.GetSelectedRows.GetValue(0))
            objNNT.ID_sv = DV(i)("ID_sv")
            objNNT.Ma_sv = DV(i)("Ma_sv")
            objNNT.Ho_ten = DV(i)("Ho_ten")
            objNNT.Ngay_sinh = DV(i)("Ngay_sinh")
            ' Same steps as cmdIn_Click, but opens the off-campus dialog instead.
            Dim frmNoiTru As New DrariRex.frmESS_NgoaiTru(objNNT)
            frmNoiTru.ShowDialog()
            frmNoiTru.Dispose()
            ' đoạn load lại ds

            grcDanhSach.DataSource = Load_noi_ngoai_tru()
            ' Demm noi tru ngoai tru
            Dim Noitru, Ngoaitru As Integer
            Noitru = 0
            Ngoaitru = 0
            For k As Integer = 0 To Load_noi_ngoai_tru.Count - 1
                If Load_noi_ngoai_tru(k)("Trang_thai") = 1 Then
                    Noitru = Noitru + 1
                End If
                If Load_noi_ngoai_tru(k)("Trang_thai") = 0 Then
                    Ngoaitru = Ngoaitru + 1
                End If
            Next

            ckbNoiTru.Text = "Nội trú: " & Noitru.ToString()
            ckbNgoaiTru.Text = "Ngoại trú: " & Ngoaitru.ToString()

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub cmdView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdView.Click
        Dim frmView As New frmESS_NgoaiTruXemQuaTrinh
        Dim DV As New DataView
        DV = grvDanhSach.DataSource
        If DV Is Nothing OrElse DV.Count <= 0 Then
            Exit Sub
        End If
        Dim objNNT As New Entity.NoiNgoaiTru
        Dim i As Integer = grvDanhSach.GetDataSourceRowIndex(grvDanhSach.GetSelectedRows.GetValue(0))
        ' A negative index means the selection maps to no data row, so the user is told no student
        ' was chosen.
        If i < 0 Then
            Thongbao("Bạn chưa chọn sinh viên!", MsgBoxStyle.OkOnly, "Thông báo", ContentAlignment.MiddleCenter)
        Else
            ' Passes the student id and name to the history dialog, then reloads the list after it
            ' closes.
            frmView.ShowDialog(DV(i)("ID_sv"), DV(i)("Ho_ten"))
            frmView.Dispose()
            grcDanhSach.DataSource = Load_noi_ngoai_tru()
        End If
    End Sub

    Private Sub cmdPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Dim objBus As New BLL.NoiNgoaiTru_BLL
        If grvDanhSach.DataSource Is Nothing Then Exit Sub
        Dim DT As DataTable = grvDanhSach.DataSource.Table
        Dim Id_k As Integer
        If DT.Rows.Count > 0 Then Id_k = DT.Rows(0)(6)

        Dim vRpt As frmESS_ReportViewDev
        Dim _dt As DataTable
        Dim vrpt1 As frmESS_ReportViewDev
        ' Each checked box opens its own report from a fresh query: argument 1 for in-dormitory
        ' and 0 for off-campus. Checking one box clears the other, so at most one report opens.
        ' With neither box checked, nothing is shown.
        If ckbNoiTru.Checked = True Then
            _dt = objBus.LoadDanhSachNoiTru_By_Lop_ZALNEREL(mID_lops, 1)
            vRpt = New frmESS_ReportViewDev("rptDanhSachSinhVienNoiTru_By_Lop", _dt.DefaultView, "", "", "", "", "", "", "", "", "", "", "", "")
            vRpt.Show()
        End If
        If ckbNgoaiTru.Checked = True Then
            _dt = objBus.LoadDanhSachNoiTru_By_Lop_ZALNEREL(mID_lops, 0)
            vrpt1 = New frmESS_ReportViewDev("rptDanhSachSinhVienNgoaiTru_By_Lop", _dt.DefaultView, "", "", "", "", "", "", "", "", "", "", "", "")
            vrpt1.Show()
        End If

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub cmdExport_Click(sender As Object, e As EventArgs) Handles cmdExport.Click
        Try
            If grvDanhSach.DataSource Is Nothing Then
                Thongbao("Không có dữ liệu !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            End If
            Dim objExport As New ESS.Library.ExportToExcel
            ' Any export error is shown to the user as a message rather than rethrown.
            objExport.ExportFromDevGridViewToExcel(grvDanhSach, Nothing, 1, 1, "Arial", 10)
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub ckbNoiTru_CheckedChanged(sender As Object, e As EventArgs) Handles ckbNoiTru.CheckedChanged
        Try
            ' Checking this box clears the other one. If the other was checked, its handler runs
            ' at once and rebinds the grid to a fresh view, so the filter below lands on that new
            ' view. For example, with off-campus checked, checking this box first reloads the list
            ' and then filters it to Trang_thai=1.
            If ckbNoiTru.Checked = True Then
                ckbNgoaiTru.Checked = False
            End If
            If ckbNoiTru.Checked = True Then
                Dim DV As DataView = grvDanhSach.DataSource
                DV.RowFilter = "Trang_thai=1"
            Else
                ' Unchecking drops the filter by binding a freshly loaded view.
                grcDanhSach.DataSource = Load_noi_ngoai_tru()
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub ckbNgoaiTru_CheckedChanged(sender As Object, e As EventArgs) Handles ckbNgoaiTru.CheckedChanged
        Try
            ' Mirrors the in-dormitory handler, filtering on Trang_thai=0 instead.
            If ckbNgoaiTru.Checked = True Then
                ckbNoiTru.Checked = False
            End If
            If ckbNgoaiTru.Checked = True Then
                Dim DV As DataView = grvDanhSach.DataSource
                DV.RowFilter = "Trang_thai=0"
            Else
                grcDanhSach.DataSource = Load_noi_ngoai_tru()
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
End Class
