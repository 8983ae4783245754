' Searches student records and assigns chosen students to classes. Load binds the sort-field grid,
' the search-field combo and the class list, which is kept in the form-level dvDSLop. Search asks
' PhanLop_BLL for a filtered student view and can narrow it further with the form-level strFill
' row filter. Process reads the students in grdViewDanhSachChon, sorts them by the fields listed
' in grdHoSoSx, deals them across the checked classes in rotation, and inserts each assignment
' through DanhSach_BLL. The remaining handlers delete checked records and set or clear the Chon
' column of a grid.
Imports ESS
Imports DrariRex.mdlCommon

Partial Public Class frmESS_PhanLop
    Inherits System.Windows.Forms.Form

    Private Sub frmESS_PhanLop_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Only the Delete key is forwarded, and the whole form is passed so the helper can act on
        ' its controls.
        If e.KeyCode = Keys.Delete Then HandleCombo_Delkey(Me)
    End Sub

    Private Sub frmESS_PhanLop_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim mBrush As Brush
        Dim r As New Rectangle(0, 0, Me.Width, Me.Height)
        ' A 90-degree angle makes the gradient run top to bottom, from gBgColor1 to gBgColor2,
        ' across the full client rectangle.
        mBrush = New Drawing2D.LinearGradientBrush(r, gBgColor1, gBgColor2, 90.0F)
        e.Graphics.FillRectangle(mBrush, 0, 0, Me.Width, Me.Height)
        ' The brush is created on every paint, so it is disposed here to release its GDI
        ' resources.
        mBrush.Dispose()
    End Sub

    Private Sub frmESS_PhanLop_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Fill_Combo()
        Call SetUpDataGridView(grdDsLopChon)
        Call SetUpDataGridView(grdHoSo)
        Call SetUpDataGridView(grdHoSoSx)
        Call SetUpDataGridView(grdViewDanhSach)
        Call SetUpDataGridView(grdViewDanhSachChon)

        Dim objPhanLop_spBLL As New BLL.BLL.PhanLop_BLL
        ' grdHoSo lists the fields students can be sorted by. Process reads the FieldID column
        ' from the separate grdHoSoSx grid, not from this one.
        grdHoSo.DataSource = objPhanLop_spBLL.TableHoSoSapXep.DefaultView
        Call FillCombo(cmbF1, objPhanLop_spBLL.TableHoSoTimKiem)

        Dim objLop As New BLL.BLL.Lop_BLL(gobjUser.dsID_lop, -1, -1, 1)
        ' dvDSLop is kept at form level so Process can clear every class's Chon flag after saving.
        dvDSLop = objLop.Danh_sach_lop_dang_hoc.DefaultView
        grdDsLopChon.DataSource = dvDSLop

        ' Access rights are applied only after the grids are bound. Loader is set last, marking
        ' the end of loading.
        Call SetQuyenTruyCap(cmdProcess, cmdAdd_lop, Nothing, cmdDelete)
        Loader = True
    End Sub

    Private Sub cmdSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSearch.Click
        Try
            If CheckInputData() = False Then Exit Sub
            Dim dv As DataView
            Dim objPhanLopSpBll As BLL.BLL.PhanLop_BLL
            Dim FieldSearch As String
            Dim Value As Object
            Dim IsDangKy_hoc As Boolean = False

            If cmbF1.SelectedValue Is Nothing Then
                FieldSearch = ""
            Else
                FieldSearch = cmbF1.SelectedValue
            End If

            ' Gender and registration criteria take the combo's bound SelectedValue. Other fields
            ' use the typed or displayed text. Registration also sets the IsDangKy_hoc flag for
            ' the BLL.
            If cmbF1.SelectedValue = "ID_gioi_tinh" Then
                Value = cmbValue.SelectedValue
            ElseIf cmbF1.SelectedValue = "Dang_ky_hoc" Then
                Value = cmbValue.SelectedValue
                IsDangKy_hoc = True
            Else
                Value = cmbValue.Text
            End If

            objPhanLopSpBll = New BLL.BLL.PhanLop_BLL(FieldSearch, cmbOpera.Text, Value, gobjUser.UserID, IsDangKy_hoc)

            dv = New DataView
            dv = objPhanLopSpBll.DanhSachSinhVienLoc(check_nv2.Checked, cmbHe.SelectedValue())
            ' Each branch appends to strFill rather than replacing it, so a new condition is ANDed
            ' onto whatever the field already holds. An empty value adds the no-op " And 1=1".
            If cmbOpera.Text = "like" Then
                If Value = "" Then
                    strFill += " And 1=1"
                ElseIf cmbValue.DropDownStyle = ComboBoxStyle.DropDownList Then
                    ' For example, field Ho_ten with value An appends " And Ho_ten like '%An%'".
                    strFill += " And " & FieldSearch & " " & cmbOpera.Text & " '%" & Value & "%'"
                Else
                    strFill += " And " & FieldSearch & " " & cmbOpera.Text & " '%" & Value & "%'"
                End If
            ElseIf cmbOpera.Text <> "" Then
                If Value = "" Then
                    strFill += " And 1=1"
                ElseIf cmbValue.DropDownStyle = ComboBoxStyle.DropDownList Then
                    ' A drop-down value is appended unquoted with no spaces, e.g. " And
                    ' ID_gioi_tinh=1". Typed text is single-quoted instead.
                    strFill += " And " & FieldSearch & cmbOpera.Text & Value
                Else
                    strFill += " And " & FieldSearch & cmbOpera.Text & " '" & Value & "'"
                End If
            End If
            ' The accumulated filter is applied only when chkOld is checked. Otherwise the BLL
            ' result is shown as returned.
            If chkOld.Checked Then dv.RowFilter = strFill

            dv.AllowDelete = True
            dv.AllowNew = True
            dv.AllowEdit = True
            grdViewDanhSach.DataSource = dv : lblSo_sv.Text = dv.Count
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub cmdProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdProcess.Click
        Try
            If grdViewDanhSachChon.DataSource Is Nothing Then Exit Sub
            cmbValue.Focus()
            Dim dv As DataView
            dv = grdDsLopChon.DataSource
            Dim ChonLop As Byte = 0
            For i As Integer = 0 To dv.Count - 1
                ' This is only a quick check that any class is ticked. The actual class list is
                ' built from a copy further down.
                If dv.Item(i).Item("Chon") Then
                    ChonLop = 1 : Exit For
                End If
            Next
            If ChonLop = 0 Then
                Thongbao("Bạn phải chọn ít nhất một lớp trên danh sách để phân !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            End If
            ' lay sap xep truyen vao result
            Dim ResultSx As String = ""
            Dim dvsap As New DataView
            dvsap = grdHoSoSx.DataSource
            ' dat sap xep
            If Not dvsap Is Nothing Then
                ' ResultSx becomes the FieldID values in grid order, comma-separated; for example,
                ' rows Ho and Ten give "Ho,Ten". An empty or unbound sort grid leaves it empty.
                For idx As Integer = 0 To dvsap.Count - 1
                    If ResultSx.Trim <> "" Then
                        ResultSx = ResultSx + "," & dvsap.Item(idx)("FieldID")
                    Else
                        ResultSx = dvsap.Item(idx)("FieldID")
                    End If
                Next
            End If

            Dim dt As DataTable
            dt = New DataTable
            ' A copy is sorted and edited, so the bound table only changes when the grid is
            ' rebound to dvTruoc.
            dt = grdViewDanhSachChon.DataSource.Table.copy
            If dt.Rows.Count = 0 Then
                Exit Sub
            End If
            Dim objSPPLBll As New BLL.BLL.PhanLop_BLL
            Dim dvTruoc As New DataView
            dvTruoc = objSPPLBll.DanhSachSV_SapXep(dt.DefaultView, ResultSx)
            ' Kiem tra gan lai id lop
            Dim dvlop As DataView
            Dim dtDsLop As DataTable
            ' The class table is copied so that the "chon=1" RowFilter does not hide unticked
            ' classes in grdDsLopChon.
            dtDsLop = grdDsLopChon.DataSource.Table.copy
            dvlop = dtDsLop.DefaultView
            dvlop.RowFilter = "chon=1"
            If dvlop.Count = 0 Then
                Thongbao("Bạn phải chọn lớp trên danh sách lớp !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            End If
            ' Students are dealt in rotation. The inner loop fills rows j to j+n-1 with classes 0
            ' to n-1, then j jumps ahead by n-1 and Next adds one. With classes A, B, C and 7
            ' students, rows 0-2 get A,B,C, rows 3-5 get A,B,C, and row 6 gets A before j+1 passes
            ' the last row and the inner loop exits.
            For j As Integer = 0 To dvTruoc.Count - 1
                For i As Integer = 0 To dvlop.Count - 1
                    If dvlop(i)("Chon") = True Then
                        ' Kiem tra it hon
                        If j + i > dvTruoc.Count - 1 Then Exit For
                        ' A DBNull class id becomes 0, and a DBNull name becomes an empty string.
                        dvTruoc.Item(j + i)("ID_LOP") = IIf(IsDBNull(dvlop.Item(i)("ID_LOP")), 0, dvlop.Item(i)("ID_LOP"))
                        dvTruoc.Item(j + i)("Ten_lop") = IIf(IsDBNull(dvlop.Item(i)("Ten_lop")), "", dvlop.Item(i)("Ten_lop"))
                    End If
                Next
                If dvlop.Count > 1 Then
                    j = j + dvlop.Count - 1
                End If
            Next
            grdViewDanhSachChon.DataSource = dvTruoc
            ' INSERT
            Dim objEn_DanhSach As New Entity.Entity.DanhSach
            Dim objBll_DanhSach As New BLL.BLL.DanhSach_BLL
            ' A single entity instance is reused, with its fields overwritten before each insert.
            ' Rows are sent from last to first.
            For i As Integer = dvTruoc.Count - 1 To 0 Step -1
                objEn_DanhSach.ID_sv = dvTruoc.Item(i)("ID_sv")
                objEn_DanhSach.ID_lop = IIf(IsDBNull(dvTruoc.Item(i)("ID_LOP")), 0, dvTruoc.Item(i)("ID_LOP"))
                objEn_DanhSach.Active = True
                objEn_DanhSach.Active = True
                objEn_DanhSach.Da_tot_nghiep = False
                objBll_DanhSach.Insert_DanhSach_PhanLop(objEn_DanhSach)
            Next
            ' Emptying the table behind the sorted view clears the chosen-students grid once every
            ' row has been inserted.
            dvTruoc.Table.Clear()
            grdViewDanhSachChon.DataSource = dvTruoc
            Thongbao("Đã cập nhật thành công danh sách sinh viên !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
            lblSo_sv_chon.Text = 0
            ' Bo chon cac lop
            For j As Integer = 0 To dvDSLop.Count - 1
                dvDSLop.Item(j)("Chon") = False
            Next
            grdDsLopChon.DataSource = dvDSLop
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim dv As New DataView
            dv = grdViewDanhSach.DataSource
            Dim objhoSo_BLL As New BLL.BLL.HoSo_BLL
            If dv.Count < 0 Then Exit Sub
            ' The loop runs backwards because a deleted row drops out of the view and shifts the
            ' rows after it. Deleting from the end keeps the remaining indices valid.
            For i As Integer = dv.Count - 1 To 0 Step -1
                If dv.Item(i).Item("Chon") Then
                    ' The database record is deleted first, then the row is removed from the view.
                    objhoSo_BLL.Delete_HoSo(dv.Item(i)("ID_sv"))
                    dv.Item(i).Delete()
                End If
            Next
            grdViewDanhSach.DataSource = dv
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            ' The cursor is restored on failure too, so an exception does not leave the wait
            ' cursor showing.
            Me.Cursor = Cursors.Default
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Close()
    End Sub

    Private Sub optAll1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optAll1.CheckedChanged
        Try
            Dim dv As New DataView
            dv = grdViewDanhSach.DataSource
            If dv.Count <= 0 Then Exit Sub
            For i As Integer = 0 To dv.Count - 1
                ' CheckedChanged fires on both checking and unchecking, so every row currently in
                ' the view follows the option's state. Rows hidden by a RowFilter are not touched.
                dv.Item(i)("Chon") = optAll1.Checked
            Next
            grdViewDanhSach.DataSource = dv
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub optAll2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optAll2.CheckedChanged
        Try
            Dim dv As New DataView
            dv = grdViewDanhSachChon.DataSource
            If dv.Count <= 0 Then Exit Sub
            For i As Integer = 0 To dv.Count - 1
                ' This is the same toggle applied to the chosen-students grid, the one Process
                ' reads from.
                dv.Item(i)("Chon") = optAll2.Checked
            Next
            grdViewDanhSachChon.DataSource = dv
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub
End Class
