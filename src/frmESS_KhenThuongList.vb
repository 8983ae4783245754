' Shows a master grid of records for the classes picked in the tree and the chosen term and year,
' plus a detail grid of the students linked to the selected master row. Load fills the combos and
' tree, then sets the loader flag, so the combo handlers reload only after setup. Selecting a tree
' node stores the class-id list in mID_lops, which the list-loading calls pass to KhenThuong_BLL.
' Add, edit and delete open a dialog or call the BLL, then reload the master grid. The print
' buttons hand the grid tables to the report viewer, and export sends the student grid to Excel.
Imports ESS.BLL.BLL
Imports ESS.Library

Public Class frmESS_KhenThuongList
    ''' <summary>
    ''' Holds the class-id list from the tree. It starts as "0" until a node with a list is
    ''' selected, and it is passed to the KhenThuong_BLL constructor that loads the lists and opens
    ''' the add/edit dialog.
    ''' </summary>
    Dim mID_lops As String = "0"
    ''' <summary>
    ''' Stays False until Load finishes, so SelectedIndexChanged events raised while Add_Hocky and
    ''' Add_Namhoc fill the combos do not trigger a reload.
    ''' </summary>
    Dim loader As Boolean = False
    Private Sub frmESS_KhenThuongList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Dung chung cho toan bo giao dien
        Add_Hocky(cmbHoc_ky)
        Add_Namhoc(cmbNam_hoc)
        trvLop.Load_TreeView()
        SetQuyenTruyCap(Nothing, cmdAdd, cmdEdit, cmdDelete)
        ' Set last, after every control is populated, which makes the combo handler live from here
        ' on.
        loader = True
    End Sub

    Private Sub frmESS_KhenThuongList_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim rect As Rectangle = New Rectangle(0, 0, Me.Width, Me.Height)
        ' The gradient goes from gBgColor1 to gBgColor2 at 90 degrees, which makes it vertical
        ' over the whole form. Using disposes the brush after each paint.
        Using b As Brush = New System.Drawing.Drawing2D.LinearGradientBrush(rect, gBgColor1, gBgColor2, 90)
            e.Graphics.FillRectangle(b, 0, 0, Me.Width, Me.Height)
        End Using
    End Sub

    Private Sub trvLop_Select() Handles trvLop.TreeNodeSelected_
        Dim mdt As DataView
        ' When the tree gives no list, both grids and mID_lops keep their previous values.
        If trvLop.ID_lop_list IsNot Nothing Then
            mID_lops = trvLop.ID_lop_list
            mdt = Load_khen_thuong()
            grcDanhSach.DataSource = mdt
            'Load danh sách sinh viên được khen thưởng
            If mdt.Count > 0 Then
                grcDanhSachSV.DataSource = DanhSach_SV_KhenThuong()
            Else
                grcDanhSachSV.DataSource = Nothing
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds the BLL with mID_lops and passes the term's SelectedValue and the year's Text. It
    ''' returns the table's default view with delete, edit and add turned off, so the grid cannot
    ''' change rows through it.
    ''' </summary>
    Private Function Load_khen_thuong() As DataView
        Try
            Dim mdt As New DataView
            Dim objKhenThuong As New KhenThuong_BLL(mID_lops)
            mdt = objKhenThuong.Load_KhenThuong(cmbHoc_ky.SelectedValue, cmbNam_hoc.Text).DefaultView
            mdt.AllowDelete = False
            mdt.AllowEdit = False
            mdt.AllowNew = False
            Return mdt
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Reads the view bound to the master grid and takes the first selected row. It then loads the
    ''' students for that row's ID_khen_thuong, or returns an empty DataView when the master is
    ''' empty or nothing is selected.
    ''' </summary>
    Private Function DanhSach_SV_KhenThuong() As DataView
        Try
            Dim mdt As New DataView
            Dim mdtGrid As New DataView
            mdtGrid = grcDanhSach.DataSource
            If mdtGrid.Count <= 0 Then Return mdt
            Dim id_khen_thuong As Integer = 0
            Dim index_select As Integer = 0
            If grvDanhSach.GetSelectedRows.Length > 0 Then
                ' Converts the grid row handle to a data-source index so sorting in the grid does
                ' not misalign rows. For example, if visible row 0 shows data row 3, mdtGrid(3) is
                ' read.
                index_select = grvDanhSach.GetDataSourceRowIndex(grvDanhSach.GetSelectedRows.GetValue(0))
                id_khen_thuong = mdtGrid(index_select)("ID_khen_thuong")
                Dim objKhenThuong As New KhenThuong_BLL(mID_lops)
                mdt = objKhenThuong.Load_SinhVienKhenThuong(id_khen_thuong).DefaultView
            End If
            Return mdt
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        Try
            ' Id 0 with False opens the dialog for a new record, while edit passes the existing id
            ' with True. The master is reloaded once the dialog closes, whatever the outcome.
            Dim frm As New frmESS_KhenThuong(mID_lops, 0, False)
            frm.ShowDialog()
            frm.Dispose()
            grcDanhSach.DataSource = Load_khen_thuong()
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub cmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEdit.Click
        Try
            Dim mdt As New DataView
            mdt = grcDanhSach.DataSource
            If mdt.Count <= 0 Then Exit Sub
            ' The same handle-to-source-index mapping as in DanhSach_SV_KhenThuong picks the
            ' selected record's id.
            Dim id_khen_thuong As Integer = mdt(grvDanhSach.GetDataSourceRowIndex(grvDanhSach.GetSelectedRows.GetValue(0)))("ID_khen_thuong")
            Dim frm As New frmESS_KhenThuong(mID_lops, id_khen_thuong, True)
            frm.ShowDialog()
            frm.Dispose()
            grcDanhSach.DataSource = Load_khen_thuong()
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        Try
            ' Only an explicit No stops the deletion; any other answer goes on.
            If Thongbao("Bạn có muốn xóa quyết định khen thưởng không ?", MsgBoxStyle.YesNo, "Thông báo", ContentAlignment.MiddleCenter) = MsgBoxResult.No Then
                Exit Sub
            End If
            Dim mdtGrid As New DataView
            mdtGrid = grcDanhSach.DataSource
            If mdtGrid.Count <= 0 Then Exit Sub
            Dim IndexSelect As Integer = grvDanhSach.GetDataSourceRowIndex(grvDanhSach.GetSelectedRows.GetValue(0))
            ' Built without a class list, because deletion works by id alone.
            Dim objKhenThuong As New KhenThuong_BLL
            ' The record and then its student links are deleted, both keyed by the same
            ' ID_khen_thuong value.
            objKhenThuong.Delete_KhenThuong(mdtGrid(IndexSelect)("ID_khen_thuong"))
            objKhenThuong.Delete_KhenThuongSinhVien(mdtGrid(IndexSelect)("ID_khen_thuong"))
            Thongbao("Bạn đã xóa quyết định khen thưởng thành công !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
            grcDanhSach.DataSource = Load_khen_thuong()
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub cmdPrintQD_Click(sender As System.Object, e As System.EventArgs) Handles cmdPrint1.Click
        Try
            ' Works on the tables behind both views. Four master fields are copied into the first
            ' student row only, the report is shown, and the added columns are then removed so the
            ' next print can add them again without a duplicate-name error.
            Dim dtSV As DataTable = grvDanhSachSV.DataSource.Table
            Dim dtKT As DataTable = grcDanhSach.DataSource.Table
            ' Or evaluates both sides, so neither table is skipped by short-circuiting.
            If dtSV Is Nothing Or dtKT Is Nothing Then Exit Sub
            Me.Cursor = Cursors.WaitCursor
            dtSV.Columns.Add("So_QD")
            dtSV.Columns.Add("Ngay_QD", GetType(System.DateTime))
            dtSV.Columns.Add("Ten_cap")
            dtSV.Columns.Add("Hinh_thuc")
            dtSV.Rows(0)("So_QD") = grvDanhSach.GetDataRow(grvDanhSach.GetSelectedRows.GetValue(0))("So_QD").ToString
            dtSV.Rows(0)("Ngay_QD") = grvDanhSach.GetDataRow(grvDanhSach.GetSelectedRows.GetValue(0))("Ngay_QD")
            dtSV.Rows(0)("Ten_cap") = grvDanhSach.GetDataRow(grvDanhSach.GetSelectedRows.GetValue(0))("Ten_cap").ToString
            dtSV.Rows(0)("Hinh_thuc") = grvDanhSach.GetDataRow(grvDanhSach.GetSelectedRows.GetValue(0))("Hinh_thuc").ToString
            Dim frm As New frmESS_ReportView
            frm.ShowDialog("RpQDKhenThuong", dtSV, "", "", "", "")
            frm.Dispose()
            dtSV.Columns.Remove("So_QD")
            dtSV.Columns.Remove("Ngay_QD")
            dtSV.Columns.Remove("Ten_cap")
            dtSV.Columns.Remove("Hinh_thuc")
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Try
            ' Prints the whole master table and passes trvLop.Tieu_de as the report's fourth
            ' argument.
            If grvDanhSach.DataSource Is Nothing Then Exit Sub
            Dim frm As New frmESS_ReportView
            frm.ShowDialog("RpDanhSachQDKT", grvDanhSach.DataSource.Table, "", trvLop.Tieu_de, "", "")
            frm.Dispose()
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub cmdExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExport.Click
        Try
            ' The detail grid's source is Nothing whenever the selected record has no students, so
            ' this check covers that case too.
            If grvDanhSachSV.DataSource Is Nothing Then
                Thongbao("Không có dữ liệu !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            End If
            Dim exp As New ExportToExcel
            exp.ExportFromDevGridViewToExcel(grvDanhSachSV, Nothing, 1, 1, "Arial", 10)
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Serves both combos, so a change of either term or year reloads the master list with the
    ''' current mID_lops.
    ''' </summary>
    Private Sub cmbHoc_ky_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbHoc_ky.SelectedIndexChanged, cmbNam_hoc.SelectedIndexChanged
        Try
            If loader = False Then Exit Sub
            Dim mdt As DataView = Load_khen_thuong()
            grcDanhSach.DataSource = mdt
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub grvDanhSach_SelectionChanged(ByVal sender As System.Object, ByVal e As DevExpress.Data.SelectionChangedEventArgs) Handles grvDanhSach.SelectionChanged
        ' The first call only tests for rows; binding uses a second, separately loaded view.
        Dim mdt As DataView = DanhSach_SV_KhenThuong()
        If mdt.Count > 0 Then
            grcDanhSachSV.DataSource = DanhSach_SV_KhenThuong()
        Else
            grcDanhSachSV.DataSource = Nothing
        End If
    End Sub

End Class
