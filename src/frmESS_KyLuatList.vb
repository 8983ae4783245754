' Lists discipline decisions for the classes picked in a tree, filtered by the term and
' school-year combos, and shows the students tied to whichever decision is focused. Tree selection
' and combo changes reload the decision grid through Load_ky_luat and then refill the student grid
' through DanhSach_SV_KyLuat, which reads the focused row of the decision grid, so the decision
' grid must be filled first. The class-list string mID_lops and the loader flag are the state
' these handlers share. Add, edit, lift and delete open dialogs or run deletes, then reload the
' decision list; two print commands feed report views.
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Data.SqlClient
Imports ESS.Machine.UDB
Imports ESS.BLL.BLL
Imports DevExpress.XtraGrid.Columns
Imports ESS.Constant
Imports DevExpress.XtraEditors.Repository
Imports ESS.Library
Imports ESS.Library.Windows
Imports ESS.Library.IO
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Imports ESS.Machine
Imports ESS.Machine.Windows

Public Class frmESS_KyLuatList
    ''' <summary>
    ''' Class-id list handed to every KyLuat_BLL built here; it stays "0" until a tree node with a
    ''' class list is selected.
    ''' </summary>
    Dim mID_lops As String = "0"
    ''' <summary>
    ''' Stays False until Load has filled both combos, so the combo change handler does nothing
    ''' while they are being populated.
    ''' </summary>
    Dim loader As Boolean = False
    Private Sub frmESS_KhenThuongList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Add_Hocky(cmbHoc_ky)
        Add_Namhoc(cmbNam_hoc)
        trvLop.Load_TreeView()
        ' Access rights are applied to the add, edit and delete buttons only; the first argument
        ' is left at its default.
        SetQuyenTruyCap(, cmdAdd, cmdEdit, cmdDelete)
        loader = True
    End Sub
    ''' <summary>
    ''' Paints the whole form with a vertical gradient (90 degrees) between the two shared
    ''' background colours, disposing the brush after each paint.
    ''' </summary>
    Private Sub frmESS_KhenThuongList_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim rect As New Rectangle(0, 0, Me.Width, Me.Height)
        Dim brush As Brush = New System.Drawing.Drawing2D.LinearGradientBrush(rect, gBgColor1, gBgColor2, 90.0F)
        e.Graphics.FillRectangle(brush, 0, 0, Me.Width, Me.Height)
        brush.Dispose()
    End Sub
    Private Sub trvLop_Select() Handles trvLop.TreeNodeSelected_
        Dim dtLop As DataView
        ' Nodes without a class list leave the current grids and mID_lops untouched.
        If trvLop.ID_lop_list Is Nothing = False Then
            mID_lops = trvLop.ID_lop_list
            dtLop = Load_ky_luat.DefaultView
            grcDanhSach.DataSource = dtLop
            ' With no decisions there is no focused row to read students from, so the student grid
            ' is cleared instead.
            If dtLop.Count > 0 Then
                grcDanhSachSV.DataSource = DanhSach_SV_KyLuat()
            Else
                grcDanhSachSV.DataSource = Nothing
            End If
        End If
    End Sub
#Region "Command"
    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        Try
            Dim frm As New frmESS_KyLuat()
            frm.ShowDialog()
            frm.Dispose()
            ' The list is reloaded after the dialog closes whether or not anything was saved.
            grcDanhSach.DataSource = Load_ky_luat.DefaultView
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub
    Private Sub cmdEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdEdit.Click
        Try
            Dim dtr_lop As DataRow
            Dim dtlop As New DataView
            ' Assumes the decision grid is bound to a DataView, as the tree and combo handlers
            ' bind it.
            dtlop = grvDanhSach.DataSource
            If dtlop.Count <= 0 Then
                Thongbao("Không có dữ liệu để sửa !", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            End If
            dtr_lop = grvDanhSach.GetFocusedDataRow()
            Dim id As Integer = dtr_lop.Item("ID_ky_luat").ToString()
            ' Opens the same dialog as Add but in edit mode, passing the decision id and its
            ' lifted flag, lift date and lift reason from the focused row.
            Dim frm As New frmESS_KyLuat(id, True, CInt(dtr_lop.Item("Xoa_ky_luat")), dtr_lop.Item("Ngay_xoa").ToString(), dtr_lop.Item("Lydo_xoa").ToString())
            frm.ShowDialog()
            frm.Dispose()
            grcDanhSach.DataSource = Load_ky_luat.DefaultView
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub
    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        Try
            Dim dtr_lop As DataRow
            Dim dtlop As New DataView
            dtlop = grvDanhSach.DataSource
            If dtlop.Count <= 0 Then
                Thongbao("Không có dữ liệu để xóa !", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            End If
            dtr_lop = grvDanhSach.GetFocusedDataRow()
            Dim id As Integer = dtr_lop.Item("ID_ky_luat")
            ' Nothing is deleted unless the user confirms with OK.
            If Thongbao("Bạn có muốn xóa quyết định kỷ luật số " + dtr_lop.Item("So_qd").ToString + " không ?", MsgBoxStyle.OkCancel, "Thông báo", ContentAlignment.MiddleCenter) = MsgBoxResult.Ok Then
                Dim info = New KyLuat_BLL()
                ' Student links to the decision are removed before the decision row itself, so no
                ' student rows are left pointing at a missing decision.
                info.Delete_KyLuatSinhvien(CInt(dtr_lop.Item("ID_ky_luat")))
                UDB.Execute("DELETE FROM STU_KyLuat Where ID_ky_luat =" & id)
                Thongbao("Bạn đã xóa quyết định kỷ luật thành công !", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Thông báo", ContentAlignment.MiddleCenter)
                grcDanhSach.DataSource = Load_ky_luat()
            End If
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
#End Region
    Private Sub cmbHoc_ky_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbHoc_ky.SelectedIndexChanged, cmbNam_hoc.SelectedIndexChanged
        Try
            ' Ignores changes raised before Load has finished.
            If loader = False Then Return
            Dim dtLop As DataView = Load_ky_luat.DefaultView
            grcDanhSach.DataSource = dtLop
            ' The student grid is refilled after the decision grid, since it depends on the
            ' decision row that is focused there.
            grcDanhSachSV.DataSource = DanhSach_SV_KyLuat()
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub
    ''' <summary>
    ''' Runs on each selection change in the decision grid and clears the student grid when the
    ''' focused decision has no students.
    ''' </summary>
    Private Sub grdViewLop_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grvDanhSach.SelectionChanged
        Dim dtLop As DataView = DanhSach_SV_KyLuat()
        grcDanhSachSV.DataSource = If(dtLop.Count > 0, dtLop, Nothing)
    End Sub
    ''' <summary>
    ''' Fetches decisions for mID_lops, the selected term and the year text, then collapses rows
    ''' that share an ID_ky_luat into one row. Sorting the view by ID_ky_luat puts equal ids next to
    ''' each other, so comparing each row with the previous id is enough: ids 5, 5, 7 give two rows,
    ''' 5 and 7, each carrying the values of the first row seen. An empty result is returned as the
    ''' raw table without building the report table.
    ''' </summary>
    Private Function Load_ky_luat() As DataTable
        Try
            Dim dt As New DataTable
            Dim info As New KyLuat_BLL(mID_lops)
            dt = info.Load_KyLuat_SQD(CInt(cmbHoc_ky.SelectedValue), cmbNam_hoc.Text)
            dt.DefaultView.Sort = "ID_ky_luat"
            If dt.DefaultView.Count <= 0 Then Return dt
            Dim dtReport As New DataTable

            dtReport.Columns.Add("ID_ky_luat", GetType(Integer))
            dtReport.Columns.Add("So_QD", GetType(String))
            dtReport.Columns.Add("Ngay_QD", GetType(Date))
            dtReport.Columns.Add("ID_hanh_vi", GetType(Integer))
            dtReport.Columns.Add("Hanh_vi", GetType(String))

            dtReport.Columns.Add("ID_xu_ly", GetType(Integer))
            dtReport.Columns.Add("Xu_ly", GetType(String))
            ' Lift date, lift reason and content columns are added without a type, so they default
            ' to String.
            dtReport.Columns.Add("Xoa_ky_luat", GetType(Boolean))
            dtReport.Columns.Add("Ngay_xoa")
            dtReport.Columns.Add("Lydo_xoa")
            dtReport.Columns.Add("Noi_dung")

            Dim dbrow As DataRow

            ' Holds the id of the last row copied; a row is copied only when its id differs from
            ' this.
            Dim idCheck As Integer = 0
            For i As Integer = 0 To dt.DefaultView.Count - 1
                If (idCheck <> dt.DefaultView.Item(i).Item("ID_ky_luat")) Then
                    dbrow = dtReport.NewRow()
                    dbrow("ID_ky_luat") = dt.DefaultView.Item(i).Item("ID_ky_luat")
                    dbrow("So_QD") = dt.DefaultView.Item(i).Item("So_QD")
                    dbrow("Ngay_QD") = dt.DefaultView.Item(i).Item("Ngay_QD")
                    dbrow("ID_hanh_vi") = dt.DefaultView.Item(i).Item("ID_hanh_vi")
                    dbrow("Hanh_vi") = dt.DefaultView.Item(i).Item("Hanh_vi")
                    dbrow("ID_xu_ly") = dt.DefaultView.Item(i).Item("ID_xu_ly")
                    dbrow("Xu_ly") = dt.DefaultView.Item(i).Item("Xu_ly")

                    dbrow("Xoa_ky_luat") = dt.DefaultView.Item(i).Item("Xoa_ky_luat")
                    dbrow("Ngay_xoa") = dt.DefaultView.Item(i).Item("Ngay_xoa")
                    dbrow("Lydo_xoa") = dt.DefaultView.Item(i).Item("Lydo_xoa")
                    dbrow("Noi_dung") = dt.DefaultView.Item(i).Item("Noi_dung")

                    dtReport.Rows.Add(dbrow)
                    idCheck = dt.DefaultView.Item(i).Item("ID_ky_luat")
                End If
            Next
            Return dtReport
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Returns the students for the focused decision as a DataView, or an empty DataView when the
    ''' decision grid has no rows or no selected row; callers bind or test Count on the result, so
    ''' it is never Nothing.
    ''' </summary>
    Private Function DanhSach_SV_KyLuat() As DataView
        Try
            Dim dt As New DataView
            Dim dv As New DataView
            dv = grvDanhSach.DataSource
            If dv.Count <= 0 Then Return dt
            Dim id_ky_luat As Integer = 0
            Dim i As Integer = 0
            If grvDanhSach.GetSelectedRows().Length > 0 Then
                ' The focused row is read only after checking that some row is selected.
                id_ky_luat = grvDanhSach.GetFocusedDataRow().Item("ID_ky_luat")
                Dim info As New KyLuat_BLL(mID_lops)
                dt = info.Load_SinhVienKyLuat(id_ky_luat).DefaultView
            End If
            Return dt
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Opens the lift form for the focused student under the focused decision, then reloads the
    ''' decision list.
    ''' </summary>
    Private Sub cmdDelete_QL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdDelete_QL.Click
        Try
            Dim dt As New DataView
            dt = grvDanhSach.DataSource
            If dt.Count <= 0 Then
                Thongbao("Không có dữ liệu để xóa án kỷ luật !", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            End If
            ' A student whose penalty is already lifted is refused before the lift form opens.
            If CType(grvDanhSachSV.GetFocusedDataRow()("Xoa_ky_luat"), Boolean) = True Then
                Thongbao("Đã xóa án kỷ luật rồi !", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            Else

                ' The decision id is read from the decision grid while the student id comes from
                ' the student grid, so both grids must have a focused row.
                Dim IDKhen_thuong As Integer = grvDanhSach.GetFocusedDataRow()("ID_ky_luat")
                Dim dt_qd As DataView = grvDanhSach.DataSource
                If grvDanhSachSV.GetFocusedDataRow() Is Nothing Then
                    Thongbao("Không có dữ liệu để xóa án kỷ luật !", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Thông báo", ContentAlignment.MiddleCenter)
                    Exit Sub
                End If
                Dim frm_qd As New frmESS_KyLuatXoaAn(CInt(grvDanhSachSV.GetFocusedDataRow()("ID_sv")), IDKhen_thuong)
                frm_qd.ShowDialog()
                frm_qd.Dispose()
                grcDanhSach.DataSource = Load_ky_luat.DefaultView
            End If
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub
    ''' <summary>
    ''' Prints the decision form for the students in the student grid.
    ''' </summary>
    Private Sub cmdPrint1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPrint1.Click
        Try
            Dim dsTemp As New DataTable
            If grvDanhSachSV.DataSource Is Nothing Or grvDanhSach.DataSource Is Nothing Then Exit Sub
            ' Works on the table behind the student grid, so the columns added below appear on
            ' that same table.
            dsTemp = grvDanhSachSV.DataSource.table
            Me.Cursor = Cursors.WaitCursor

            ' The four decision fields are added as extra columns and filled only on the first
            ' row, from the focused decision.
            dsTemp.Columns.Add("So_QD")
            dsTemp.Columns.Add("Ngay_QD", GetType(Date))
            dsTemp.Columns.Add("Noi_dung")
            dsTemp.Columns.Add("Xu_ly")
            dsTemp.Rows(0).Item("So_QD") = grvDanhSach.GetFocusedDataRow()("So_QD")
            dsTemp.Rows(0).Item("Ngay_QD") = grvDanhSach.GetFocusedDataRow()("Ngay_QD")

            dsTemp.Rows(0).Item("Noi_dung") = grvDanhSach.GetFocusedDataRow()("Noi_dung")
            dsTemp.Rows(0).Item("Xu_ly") = grvDanhSach.GetFocusedDataRow()("Xu_ly")

            Dim frm As New frmESS_ReportView()
            frm.ShowDialog("RpQDKyLuat", dsTemp, "", "", "", "")
            frm.Dispose()

            ' The added columns are removed after the report closes so the next print can add them
            ' again without a duplicate-column error.
            dsTemp.Columns.Remove("So_QD")
            dsTemp.Columns.Remove("Ngay_QD")
            dsTemp.Columns.Remove("Noi_dung")
            dsTemp.Columns.Remove("Xu_ly")
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub
    Private Sub cmdExport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdExport.Click
        ' Opens the discipline summary form for the school year typed or chosen in the year combo.
        Dim frm As New frmESS_TongHopKyLuat(cmbNam_hoc.Text)
        frm.ShowDialog()
        frm.Dispose()
    End Sub
    ''' <summary>
    ''' Prints the whole decision list currently shown, titled with the tree's current title.
    ''' </summary>
    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Try
            If grvDanhSach.DataSource Is Nothing Then Exit Sub
            Dim udbDSCaNhan As DataTable = grvDanhSach.DataSource.Table
            Me.Cursor = Cursors.WaitCursor
            Dim txtTitle As String = ""
            txtTitle = trvLop.Tieu_de
            Dim frm As New frmESS_ReportView()
            frm.ShowDialog("RpDanhSachQDKL", udbDSCaNhan, "", txtTitle, "", "")
            frm.Dispose()
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            Thongbao(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Thông báo", ContentAlignment.MiddleCenter)

        End Try
    End Sub
End Class
