' Lets the user assign or clear a policy category (ID_doi_tuong_TS) for students of the classes
' picked in the class tree. Selecting a tree node loads the student table once into mdtSinhVien.
' Every later refresh (after save, after delete, or on switching the two filter options) passes
' that cached table to DoiTuongChinhSach_BLL to build the grid's DataView. Save and delete walk
' that view and act only on rows whose "Chon" column is true; delete writes -1 as the category.
Imports ESS.BLL.BLL
Imports ESS.Entity.Entity
Imports ESS.Library
Imports ESS.DAL
Imports ESS.Catalogue

Public Class frmESS_DoiTuongChinhSach
    ''' <summary>
    ''' Student table from the last tree selection; it stays Nothing until a node is selected and is
    ''' the input every grid refresh reuses.
    ''' </summary>
    Private mdtSinhVien As DataTable
    ''' <summary>
    ''' Set True only at the end of Load, so filter CheckedChanged events raised before loading
    ''' finishes do not rebuild the grid.
    ''' </summary>
    Private mLoader As Boolean = False
    ''' <summary>
    ''' In this form it is used only by the print handler to run a query string.
    ''' </summary>
    Private cls As New DanhMuc_BLL()

    Private Sub frmESS_DoiTuongChinhSach_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim bo As New DanhMuc_BLL()
        Dim dtDoiTuong As DataTable = New DataTable

        ' Combo source is ID_dt/Ten_dt pairs from STU_DoiTuong, so SelectedValue is the category
        ' ID later written to each student.
        dtDoiTuong = bo.DanhMuc_Load("STU_DoiTuong", "ID_dt", "Ten_dt")
        FillCombo(cmbID_doi_tuong, dtDoiTuong)

        trvLop.Load_TreeView()

        SetQuyenTruyCap(cmdSave, Nothing, Nothing, cmdDelete)

        mLoader = True
    End Sub
    Private Sub trvLop_Select() Handles trvLop.TreeNodeSelected_
        ' A Nothing list means no class is selected, and the grid is left as it was.
        If Not trvLop.ID_lop_list Is Nothing Then
            Dim _bll As New DanhSachSinhVien_BLL(trvLop.ID_lop_list, False)
            mdtSinhVien = _bll.Danh_sach_sinh_vien()
            grcDanhSach.DataSource = LoadDanhSach_SinhVien(mdtSinhVien)
        End If
    End Sub
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        If Not CheckInputData() Then Exit Sub
        Dim _bllHS As New HoSo_BLL()
        Dim _entHS As New HoSo()
        Dim dv As DataView
        Dim i As Integer
        _entHS.ID_doi_tuong_TS = CInt(cmbID_doi_tuong.SelectedValue)
        dv = grvDanhSach.DataSource
        ' An empty grid ends the save silently after validation, with no message shown.
        If dv Is Nothing OrElse dv.Count <= 0 Then Exit Sub

        ' Each ticked row gets its own update call. For example, with 3 of 10 rows ticked, three
        ' calls are made with the same category ID.
        For i = 0 To dv.Count - 1
            If CBool(dv(i)("Chon")) Then
                Call _bllHS.Update_HoSoDTChinhSanh(CInt(cmbID_doi_tuong.SelectedValue), CInt(dv(i)("ID_sv")))
            End If
        Next
        Thongbao("Đã cập nhật đối tượng thành công !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        ' Rebuilding from the cached table reapplies the current filter option after the updates.
        grcDanhSach.DataSource = LoadDanhSach_SinhVien(mdtSinhVien)
    End Sub
    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        Dim dv As DataView
        Dim i As Integer
        Dim strSV As String
        Dim msg As String
        ' Answering No leaves all rows untouched.
        If Thongbao("Bạn có muốn xóa đối tượng không ?", MsgBoxStyle.YesNo, "Thông báo", ContentAlignment.MiddleCenter) = MsgBoxResult.No Then Exit Sub

        dv = grvDanhSach.DataSource
        If dv Is Nothing OrElse dv.Count <= 0 Then Exit Sub
        Dim _bllHS As New HoSo_BLL()
        strSV = ""
        For i = 0 To dv.Count - 1
            If CBool(dv(i)("Chon")) Then
                ' -1 clears the category. CheckInputData rejects negative values, so -1 is only
                ' ever written here.
                Call _bllHS.Update_HoSoDTChinhSanh(-1, CInt(dv(i)("ID_sv")))
                ' Student codes are joined with trailing spaces for the log, e.g. "SV01 SV02 ".
                strSV = strSV & dv(i)("Ma_sv").ToString & " "
            End If
        Next
        msg = ""
        msg = "Xóa đối tượng chính sách của các sv : " & strSV
        SaveLog(LoaiSuKien.Sua, msg)

        Thongbao("Đã xóa đối tượng thành công !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        grcDanhSach.DataSource = LoadDanhSach_SinhVien(mdtSinhVien)
    End Sub

    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Try
            Dim i As Integer
            ' ------------------------------
            Dim dtSource As DataTable = grvDanhSach.DataSource.Table
            ' Copy keeps the schema and Clear drops the rows, so dt holds only the rows imported
            ' below.
            Dim dt As DataTable = dtSource.Copy
            dt.Clear()
            If dtSource.Rows.Count = 0 Then Exit Sub
            Cursor = Cursors.WaitCursor
            '--------------------------------------
            Dim stl As String = ""
            stl = trvLop.Tieu_de
            '---------
            For i = 0 To dtSource.Rows.Count - 1
                ' Only students that have a non-empty category name (Ten_dt) are printed.
                If Not IsDBNull(dtSource.Rows(i)("Ten_dt")) AndAlso dtSource.Rows(i)("Ten_dt") <> "" Then
                    dt.ImportRow(dtSource.Rows(i))
                End If
            Next
            ' The major is looked up from the ID_lop of the first printed row. If no row has a
            ' Ten_dt, dt.Rows(0) throws and the Catch shows the message.
            Dim dtChuyenNganh As DataTable = cls.DanhMuc_Load("SELECT Chuyen_nganh FROM STU_Lop INNER JOIN STU_ChuyenNganh ON STU_ChuyenNganh.ID_chuyen_nganh = STU_Lop.ID_chuyen_nganh WHERE ID_lop=" & dt.Rows(0)("ID_lop").ToString() & "")

            Dim rpt As New rptDoiTuongChinhSach(dt.DefaultView, CStr(dtChuyenNganh.Rows(0)("Chuyen_nganh")))
            PrintXtraReport_v2(rpt)
            Cursor = Cursors.Default
        Catch ex As Exception
            Cursor = Cursors.Default
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub
    Private Sub cmdExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExport.Click
        Try
            If grvDanhSach.DataSource Is Nothing Then
                Thongbao("Không có dữ liệu !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            End If
            Dim _ExportToExcel As New ExportToExcel()
            _ExportToExcel.ExportFromDevGridViewToExcel(grvDanhSach, Nothing, 1, 1, "Arial", 10)
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try

    End Sub
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
    Private Sub optAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optAll.CheckedChanged
        Try
            Dim dv As New DataView
            dv = grvDanhSach.DataSource
            ' Ticking or unticking optAll sets Chon on every row of the current view to match.
            If dv.Count = 0 Then
                Exit Sub
            End If
            For i As Integer = 0 To dv.Count - 1
                dv(i)("Chon") = optAll.Checked
            Next
            ' The same view is reassigned so the grid shows the changed Chon values.
            grcDanhSach.DataSource = dv
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub
    ''' <summary>
    ''' Both option buttons share this handler, and each switch rebuilds the view from the cached
    ''' table.
    ''' </summary>
    Private Sub optChua_xac_dinhDT_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optXac_dinhDT.CheckedChanged, optChua_xac_dinhDT.CheckedChanged
        If Not mLoader Then Exit Sub
        grcDanhSach.DataSource = LoadDanhSach_SinhVien(mdtSinhVien)
    End Sub
    Private Function LoadDanhSach_SinhVien(ByVal dtSinhVien As DataTable) As DataView
        Dim dvSinhVien As New DataView
        ' With no class selected, an empty DataView is returned, so callers bind an empty grid
        ' rather than Nothing.
        If trvLop.ID_lop_list Is Nothing Then
            Return dvSinhVien
        End If
        Dim _bll As New DoiTuongChinhSach_BLL(trvLop.ID_lop_list)

        ' optChua_xac_dinhDT selects students without a category; otherwise the list of students
        ' with one is used.
        If optChua_xac_dinhDT.Checked Then
            dvSinhVien = _bll.DanhSachChuaCoDoiTuongChinhSach(dtSinhVien)
        Else
            dvSinhVien = _bll.DanhSachDoiTuongChinhSach(dtSinhVien)
        End If

        ' Edits stay allowed so the Chon column can be ticked, but the grid cannot add or remove
        ' rows.
        dvSinhVien.AllowDelete = False
        dvSinhVien.AllowEdit = True
        dvSinhVien.AllowNew = False

        Return dvSinhVien
    End Function

    Private Function CheckInputData() As Boolean
        Dim Ctrl As Control = Nothing
        ' Disposing the provider clears error icons left from the previous check.
        If Not ErrorProvider1 Is Nothing Then ErrorProvider1.Dispose()
        '-----------------------
        If cmbID_doi_tuong.SelectedValue Is Nothing Then
            SetErrPro(cmbID_doi_tuong, ErrorProvider1, "Bạn hãy chọn loại đối tượng !", ErrorIconAlignment.MiddleLeft)
            If Ctrl Is Nothing Then Ctrl = cmbID_doi_tuong
        End If
        ' Negative category IDs are rejected as not chosen.
        If cmbID_doi_tuong.SelectedValue < 0 Then
            SetErrPro(cmbID_doi_tuong, ErrorProvider1, "Bạn hãy chọn loại đối tượng !", ErrorIconAlignment.MiddleLeft)
            If Ctrl Is Nothing Then Ctrl = cmbID_doi_tuong
        End If
        '---------------
        If Ctrl Is Nothing Then
            Return True
        End If
        Beep()
        Thongbao("Hãy nhập lại các thông tin trong hộp có dấu đỏ bên cạnh", MsgBoxStyle.Critical, "Thông báo", ContentAlignment.MiddleCenter)
        Ctrl.Focus()
        Return False
    End Function

End Class
