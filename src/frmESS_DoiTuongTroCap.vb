' A form for choosing classes from a tree, listing their students, and setting or clearing a
' category from a combo box for the students ticked in the grid. Load fills the combo, builds the
' tree, applies permissions and only then sets mLoader. Picking a tree node loads the student
' table into mdtSinhVien, and LoadDanhSach_SinhVien binds a view of it filtered by the selected
' radio button. Save and delete walk the bound view's "Chon" column, update each ticked student,
' then rebind. Print and export work from whatever the grid currently shows.
Imports ESS
Imports ESS.BLL.BLL
Imports ESS.Library
Public Class frmESS_DoiTuongTroCap
    ''' <summary>
    ''' Student table for the classes last picked in the tree. LoadDanhSach_SinhVien builds its
    ''' filtered view from this, so it must be loaded before the grid is refreshed.
    ''' </summary>
    Private mdtSinhVien As DataTable
    Private mID_lops As String

    ''' <summary>
    ''' Stays False until Load finishes, so radio-button changes during form setup do not reload the
    ''' grid.
    ''' </summary>
    Private mLoader As Boolean = False
    ''' <summary>
    ''' The gradient brush is rebuilt on every paint so it matches the form's current size, and it
    ''' is disposed right after filling.
    ''' </summary>
    Private Sub frmESS_DoiTuongTroCap_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim myBrush As Brush
        Dim rect As New Rectangle(0, 0, Me.Width, Me.Height)
        '------ Tạo Brush phù hợp với kích thước hiện tại của form.
        myBrush = New System.Drawing.Drawing2D.LinearGradientBrush(rect, gBgColor1, gBgColor2, 90)
        e.Graphics.FillRectangle(myBrush, 0, 0, Me.Width, Me.Height)
        myBrush.Dispose()
    End Sub
    Private Sub frmESS_DoiTuongTroCap_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim objDM As New BLL.BLL.DanhMuc_BLL
        Dim dtTemp As New DataTable
        dtTemp = objDM.DanhMuc_Load("STU_DoiTuongHocBong", "ID_dt_hb", "Ten_dt_hb")
        FillCombo(cmbDoi_tuong_hb, dtTemp)
        trvLop.Load_TreeView()
        '---Phan quyen-------------
        SetQuyenTruyCap(cmdSave, Nothing, Nothing, cmdDelete)

        mLoader = True
    End Sub
    Private Sub trvLop_Select() Handles trvLop.TreeNodeSelected_
        ' The list is reloaded only when the tree gives a class list; otherwise the grid keeps its
        ' previous rows.
        If trvLop.ID_lop_list IsNot Nothing Then
            mID_lops = trvLop.ID_lop_list
            Dim objDSSV As New DanhSachSinhVien_BLL(mID_lops, False)
            mdtSinhVien = objDSSV.Danh_sach_sinh_vien
            grcDanhSach.DataSource = LoadDanhSach_SinhVien()
        End If
    End Sub
    ''' <summary>
    ''' Returns an empty view when no class is selected. Otherwise the BLL filters mdtSinhVien by
    ''' which radio button is checked.
    ''' </summary>
    Private Function LoadDanhSach_SinhVien() As DataView
        Dim dvSV As New DataView
        If trvLop.ID_lop_list Is Nothing Then
            Return dvSV
        End If
        Dim objDoiTuongTC As New DoiTuongTroCap_BLL(trvLop.ID_lop_list)
        If optChua_xac_dinhDT.Checked = True Then
            dvSV = objDoiTuongTC.DanhSachChuaCoDT(mdtSinhVien)
        Else
            dvSV = objDoiTuongTC.DanhSachSVDT(mdtSinhVien)
        End If

        ' Rows can be edited, so "Chon" can be ticked, but rows cannot be added or removed.
        dvSV.AllowDelete = False
        dvSV.AllowEdit = True
        dvSV.AllowNew = False
        Return dvSV
    End Function
    ''' <summary>
    ''' ctlFocus records the first control that fails, and that control gets focus after the
    ''' message.
    ''' </summary>
    Private Function CheckInputData() As Boolean
        '---- Khai báo biến kiểm tra lỗi dữ liệu đầu vào
        Dim ctlFocus As Control = Nothing

        '---- Bắt đầu kiểm tra dữ liệu đầu vào 
        If ErrorProvider1 IsNot Nothing Then ErrorProvider1.Dispose()
        If cmbDoi_tuong_hb.SelectedValue Is Nothing Then : SetErrPro(cmbDoi_tuong_hb, ErrorProvider1, "Bạn hãy chọn loại đối tượng !", ErrorIconAlignment.MiddleLeft)
            If ctlFocus Is Nothing Then ctlFocus = cmbDoi_tuong_hb
        End If
        If cmbDoi_tuong_hb.SelectedValue < 0 Then : SetErrPro(cmbDoi_tuong_hb, ErrorProvider1, "Bạn hãy chọn loại đối tượng !", ErrorIconAlignment.MiddleLeft)
            If ctlFocus Is Nothing Then ctlFocus = cmbDoi_tuong_hb
        End If

        '---- Kiểm tra dữ liệu đầu vào và thông báo bằng biểu tượng ErrorProvider
        If ctlFocus IsNot Nothing Then
            '-- Có lỗi thì thông báo ra dạng biểu tượng Critical
            Beep()
            Call Thongbao("Hãy nhập lại các thông tin trong hộp có dấu đỏ bên cạnh", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Thông báo", ContentAlignment.MiddleCenter)
            CheckInputData = False
            ctlFocus.Focus()
        Else
            CheckInputData = True
        End If
    End Function

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        ' CheckInputData returns False on failure, and False compares equal to 0, so the save
        ' stops there.
        If CheckInputData() = 0 Then
            Exit Sub
        End If

        Dim objHoSo As New BLL.BLL.HoSo_BLL
        Dim objHS As New Entity.Entity.HoSo
        objHS.ID_doi_tuong_TC = cmbDoi_tuong_hb.SelectedValue

        Dim dtv As DataView = grvDanhSach.DataSource
        If dtv Is Nothing OrElse dtv.Count <= 0 Then Exit Sub
        ' Each ticked student is updated with its own call, using the combo's category id.
        For i As Integer = 0 To dtv.Count - 1
            If CBool(dtv.Item(i)("Chon")) = True Then
                objHoSo.Update_HoSoDTTroCap(CInt(cmbDoi_tuong_hb.SelectedValue), dtv.Item(i)("ID_sv"))
            End If
        Next
        Thongbao("Đã cập nhật đối tượng thành công !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        ' Rebinding reloads the list, so updated students can move out of the filtered list
        ' currently shown.
        grcDanhSach.DataSource = LoadDanhSach_SinhVien()
    End Sub

    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        If Thongbao("Bạn có muốn xóa đối tượng không ?", MsgBoxStyle.YesNo, "Thông báo", ContentAlignment.MiddleCenter) = MsgBoxResult.No Then Exit Sub
        Dim dtv As DataView = grvDanhSach.DataSource
        If dtv Is Nothing OrElse dtv.Count <= 0 Then Exit Sub

        Dim objHoSo As New BLL.BLL.HoSo_BLL
        Dim _ValuesOld As String = ""

        ' Ticked students are cleared by passing -1 as the category id. Their "Ma_sv" codes are
        ' joined with trailing spaces for the log; for example, ticks on A1 and B2 give "A1 B2 ".
        For i As Integer = 0 To dtv.Count - 1
            If CBool(dtv.Item(i)("Chon")) = True Then
                objHoSo.Update_HoSoDTTroCap(-1, dtv.Item(i)("ID_sv"))
                _ValuesOld &= dtv.Item(i)("Ma_sv").ToString & " "
            End If
        Next
        Dim _Values As String = ""
        _Values = "Xóa đối tượng chính sách của các sv : " & _ValuesOld
        ' The removal is logged under LoaiSuKien.Sua.
        SaveLog(LoaiSuKien.Sua, _Values)

        Thongbao("Đã xóa đối tượng thành công !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        grcDanhSach.DataSource = LoadDanhSach_SinhVien()
    End Sub

    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Try
            ' Takes the DataTable behind the bound view. If that table has no rows, the method
            ' ends before the cursor changes.
            Dim _Table As DataTable = grvDanhSach.DataSource.Table
            If _Table.Rows.Count = 0 Then Exit Sub

            Me.Cursor = Cursors.WaitCursor
            Dim _Title As String = ""
            _Title = trvLop.Tieu_de

            Dim _frm As New frmESS_ReportView()
            _frm.ShowDialog("RpDoiTuongTroCap", _Table, "", _Title, "", "")
            _frm.Dispose()
            ' The cursor is reset on both the normal path and the exception path.
            Me.Cursor = Cursors.Default

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub cmdExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExport.Click
        Try
            If grvDanhSach.DataSource Is Nothing Then
                Thongbao("Không có dữ liệu !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            End If

            Dim _Export As New ExportToExcel
            ' Exports the grid view as displayed, with Arial at size 10.
            _Export.ExportFromDevGridViewToExcel(grvDanhSach, Nothing, 1, 1, "Arial", 10)
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    Private Sub optAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optAll.CheckedChanged
        Dim dtv As New DataView
        dtv = grvDanhSach.DataSource
        If dtv Is Nothing OrElse dtv.Count = 0 Then Exit Sub
        ' Sets "Chon" on every row in the view to optAll's state, so checking it ticks all rows
        ' and unchecking it clears them.
        For i As Integer = 0 To dtv.Count - 1
            dtv.Item(i)("Chon") = optAll.Checked
        Next
        grcDanhSach.DataSource = dtv
    End Sub

    Private Sub optChua_xac_dinhDT_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optChua_xac_dinhDT.CheckedChanged, optXac_dinhDT.CheckedChanged
        ' Handles both radio buttons. The mLoader guard ignores changes made before Load
        ' completes.
        If mLoader = False Then Exit Sub
        grcDanhSach.DataSource = LoadDanhSach_SinhVien()
    End Sub
End Class
