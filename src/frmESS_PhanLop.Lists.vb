' Moves ticked rows (Chon = 1) between paired grids: grdViewDanhSach to grdViewDanhSachChon and
' back, and grdHoSo to grdHoSoSx and back. Each move copies a row's ItemArray into the other
' view's table, deletes the original, then calls AcceptChanges on both tables. A chain of combos
' (cmbHe, cmbKhoa, cmbKhoaHoc, cmbCN) builds a RowFilter from each selection above zero. That
' filter narrows the next combo's list and the shared dvDSLop view bound to grdDsLopChon. cmbF1
' decides which operators cmbOpera offers and how cmbValue accepts input, and CheckInputData
' validates that trio.
Imports ESS.BLL
Imports ESS.BLL.BLL
Imports ESS.DAL.DBConst
Imports C1.C1Excel
Imports System.Windows.Forms.Keys
Partial Public Class frmESS_PhanLop
    Inherits System.Windows.Forms.Form

#Region "Nhóm 1"

    ''' <summary> SV_QT SINH VIEN </summary>
    Private Sub btnAdd1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd1.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim dvNguon As New DataView
            dvNguon = CType(grdViewDanhSach.DataSource, DataView)
            If dvNguon.Count <= 0 Then Exit Sub
            Dim dvDich As New DataView
            dvDich.AllowNew = True
            dvDich.AllowDelete = True
            dvDich = CType(grdViewDanhSachChon.DataSource, DataView)
            ' When the chosen grid has no source yet, a Clone of the source table gives an empty
            ' table with identical columns, so the ItemArray copies below line up column for
            ' column.
            If dvDich Is Nothing Then
                Dim dtb As DataTable = dvNguon.Table.Clone
                dvDich = dtb.DefaultView
            End If
            ' Walks the underlying table rather than the view, so ticked rows hidden by a
            ' RowFilter move too. ItemArray is copied whole, so moved rows keep Chon = 1 in the
            ' chosen grid.
            For i As Integer = dvNguon.Table.Rows.Count - 1 To 0 Step -1
                If dvNguon.Table.Rows(i).Item("Chon") = 1 Then
                    Dim Newrow As DataRow = dvDich.Table.NewRow
                    Newrow.ItemArray = dvNguon.Table.Rows(i).ItemArray
                    dvDich.Table.Rows.Add(Newrow)
                    ' For a row that was unchanged, Delete only marks it Deleted. It leaves the
                    ' Rows collection at AcceptChanges, and walking backwards keeps the remaining
                    ' indexes valid either way.
                    dvNguon.Table.Rows(i).Delete()
                End If
            Next
            ' AcceptChanges removes the Deleted rows from the source for good. Example: 10 source
            ' rows with 3 ticked gives 7 on lblSo_sv and 3 more on lblSo_sv_chon.
            dvDich.Table.AcceptChanges()
            dvNguon.Table.AcceptChanges()
            grdViewDanhSachChon.DataSource = dvDich
            Me.Cursor = Cursors.Default
            ' Both labels use view counts, so they reflect any RowFilter on the views, not raw
            ' table sizes.
            lblSo_sv.Text = CStr(dvNguon.Count)
            lblSo_sv_chon.Text = CStr(dvDich.Count)
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True when dv is Nothing or when ID_sv is found in the table's default view sorted on
    ''' ID_SV, otherwise False. If an exception is caught, it falls through with the Boolean
    ''' default, False. The remove handler uses it to avoid putting a student back into a list that
    ''' already holds them.
    ''' </summary>
    Public Function Check_SV(ByVal dv As DataView, ByVal ID_sv As Long) As Boolean
        Try
            Dim index As Integer = -1
            If dv Is Nothing Then
                Check_SV = True
            Else
                ' Find needs Sort set on the key column. This sets the table's DefaultView sort,
                ' which persists and reorders any grid bound to that same view.
                dv.Table.DefaultView.Sort = "ID_SV"
                index = dv.Table.DefaultView.Find(ID_sv)
                If index >= 0 Then
                    Check_SV = True
                Else
                    Check_SV = False
                End If
            End If
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try

    End Function
    ''' <summary>
    ''' Reverse of the add handler. Each ticked chosen row is sent back to the source list unless
    ''' that student is already there, in which case it is only dropped from the chosen list.
    ''' </summary>
    Private Sub btnReMove1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRemove1.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            'Gán giá trị đại lượng DSNguồn
            Dim dvNguon As DataView = CType(grdViewDanhSach.DataSource, DataView)
            Dim dvDich As DataView = CType(grdViewDanhSachChon.DataSource, DataView)
            'Xu ly voi trung
            For i As Integer = dvDich.Table.Rows.Count - 1 To 0 Step -1
                ' Reading a field of a Deleted row throws, so rows already marked Deleted are
                ' skipped.
                If dvDich.Table.Rows(i).RowState = DataRowState.Deleted Then Continue For
                If dvDich.Table.Rows(i).Item("Chon") = 1 Then
                    ' True also when the source grid has no view, so in that case ticked rows are
                    ' simply removed from the chosen list.
                    If Check_SV(dvNguon, dvDich.Table.Rows(i).Item("ID_SV")) = True Then
                        dvDich.Table.Rows(i).Delete()
                    Else
                        ' Clears the tick and the class assignment before the copy, so the row
                        ' returns to the source list unassigned and unticked.
                        dvDich.Table.Rows(i).Item("Chon") = 0
                        dvDich.Table.Rows(i).Item("ID_lop") = DBNull.Value
                        dvDich.Table.Rows(i).Item("Ten_lop") = DBNull.Value
                        Dim NewRow As DataRow = dvNguon.Table.NewRow
                        NewRow.ItemArray = dvDich.Table.Rows(i).ItemArray
                        dvNguon.Table.Rows.Add(NewRow)
                        dvDich.Table.Rows(i).Delete()
                    End If
                End If
            Next
            dvDich.Table.AcceptChanges()
            dvNguon.Table.AcceptChanges()
            Me.Cursor = Cursors.Default
            lblSo_sv.Text = CStr(dvNguon.Count)
            lblSo_sv_chon.Text = CStr(dvDich.Count)
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try

    End Sub

    ''' <summary>
    ''' Works in two passes: copy all ticked rows first with Chon reset to 0, then delete the ticked
    ''' originals walking backwards. Because the copies are unticked, they are not moved again on
    ''' the next click.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
            Try
                Dim dvNguon As New DataView
                dvNguon = CType(grdHoSo.DataSource, DataView)
                If dvNguon.Count <= 0 Then Exit Sub
                Dim dvDich As New DataView
                dvDich.AllowNew = True
                dvDich.AllowDelete = True
                dvDich = CType(grdHoSoSx.DataSource, DataView)
                ' A clone of the source table supplies matching columns when grdHoSoSx has no view
                ' yet.
                If dvDich Is Nothing Then
                    Dim dtb As DataTable = dvNguon.Table.Clone
                    dvDich = dtb.DefaultView
                End If
                For i As Integer = 0 To dvNguon.Table.Rows.Count - 1
                    If dvNguon.Table.Rows(i).Item("Chon") = 1 Then
                        Dim Newrow As DataRow = dvDich.Table.NewRow
                        Newrow.ItemArray = dvNguon.Table.Rows(i).ItemArray
                        Newrow.Item("Chon") = 0
                        dvDich.Table.Rows.Add(Newrow)
                    End If
                Next
                ' The loop bound comes from the view's Count while rows are read from Table.Rows
                ' by index.
                For i As Integer = dvNguon.Count - 1 To 0 Step -1
                    If dvNguon.Table.Rows(i).Item("Chon") = 1 Then
                        dvNguon.Table.Rows(i).Delete()
                    End If
                Next
                dvDich.Table.AcceptChanges()
                dvNguon.Table.AcceptChanges()
                grdHoSoSx.DataSource = dvDich
            Catch ex As Exception
                Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
            End Try
    End Sub
    ''' <summary>
    ''' Mirror of btnAdd_Click, moving ticked rows from grdHoSoSx back to grdHoSo with Chon reset to
    ''' 0; c counts the copied rows.
    ''' </summary>
    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        Try
            Dim dvDich As New DataView
            dvDich = CType(grdHoSoSx.DataSource, DataView)
            If dvDich.Count <= 0 Then Exit Sub
            Dim dvNguon As New DataView
            dvNguon.AllowNew = True
            dvNguon.AllowDelete = True
            dvNguon = CType(grdHoSo.DataSource, DataView)
            ' If grdHoSo has no view yet, an empty clone of the selected table's schema is created
            ' to receive the rows.
            If dvNguon Is Nothing Then
                Dim dtb As DataTable = dvDich.Table.Clone
                dvNguon = dtb.DefaultView
            End If
            Dim c As Integer = 0
            For i As Integer = 0 To dvDich.Table.Rows.Count - 1
                If dvDich.Table.Rows(i).Item("Chon") = 1 Then
                    Dim Newrow As DataRow = dvNguon.Table.NewRow
                    Newrow.ItemArray = dvDich.Table.Rows(i).ItemArray
                    Newrow.Item("Chon") = 0
                    dvNguon.Table.Rows.Add(Newrow)
                    c = c + 1
                End If
            Next
            For i As Integer = dvDich.Count - 1 To 0 Step -1
                If dvDich.Table.Rows(i).Item("Chon") = 1 Then
                    dvDich.Table.Rows(i).Delete()
                End If
            Next
            dvNguon.Table.AcceptChanges()
            dvDich.Table.AcceptChanges()
            grdHoSo.DataSource = dvNguon
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub
#End Region

#Region "Nhom 3"
    ''' <summary>
    ''' Picks which operator rows from TableOperator appear in cmbOpera, by ID, based on the chosen
    ''' field. The five text fields get IDs 1 and 7 with free-typed values. Dang_ky_hoc and
    ''' ID_gioi_tinh get only ID 1, and their value comes from a fixed list. Any other field gets
    ''' every operator except IDs 7 and 2.
    ''' </summary>
    Private Sub cmbF1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbF1.SelectedIndexChanged
        Try
            If Not Loader Then Exit Sub
            Dim dv As New DataView
            Dim BLL As New PhanLop_BLL()
            If cmbF1.SelectedValue = "Ho_ten" Or cmbF1.SelectedValue = "Ma_sv" Or cmbF1.SelectedValue = "Nganh_tuyen_sinh" Or cmbF1.SelectedValue = "Lop" Or cmbF1.SelectedValue = "SBD" Then
                dv = BLL.TableOperator()
                dv.RowFilter = "ID=1 or ID=7"
                cmbValue.DropDownStyle = ComboBoxStyle.Simple
            ElseIf cmbF1.SelectedValue = "Dang_ky_hoc" Then
                dv = BLL.TableOperator()
                dv.RowFilter = "ID=1"
                ' The value list replaces free text, and DropDownList stops the user typing a
                ' value outside it.
                FillCombo(cmbValue, BLL.TableNhapHoc())
                cmbValue.DropDownStyle = ComboBoxStyle.DropDownList
            ElseIf cmbF1.SelectedValue = "ID_gioi_tinh" Then
                dv = BLL.TableOperator()
                dv.RowFilter = "ID=1"
                FillCombo(cmbValue, BLL.TableGioiTinh())
                cmbValue.DropDownStyle = ComboBoxStyle.DropDownList
            Else
                dv = BLL.TableOperator()
                dv.RowFilter = "ID<>7 And ID<>2"
                cmbValue.DropDownStyle = ComboBoxStyle.Simple
            End If
            FillCombo(cmbOpera, dv)
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub
#End Region

    Private Sub cmbHe_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbHe.SelectedIndexChanged
        Try
            If Not Loader Then Exit Sub
            ' Reuses the faculty handler so a change of system rebuilds the course list and class
            ' filter with the same conditions.
            cmbKhoa_SelectedIndexChanged(sender, e)
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub
    Private Sub cmbKhoa_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbKhoa.SelectedIndexChanged
        Try
            If Not Loader Then Exit Sub
            Dim objLopBLL As New Lop_BLL(gobjUser.dsID_lop, -1, -1, 1)
            Dim dv As DataView = objLopBLL.Khoa_hoc.DefaultView
            ' Starting from "1=1" lets each condition be appended with " and ". A value of 0 or
            ' less adds no condition. Example: He 10 and Khoa 0 gives "1=1 and ID_he=10".
            Dim s As String = "1=1"
            If cmbHe.SelectedValue > 0 Then s += " and ID_he=" & cmbHe.SelectedValue
            If cmbKhoa.SelectedValue > 0 Then s += " and ID_khoa=" & cmbKhoa.SelectedValue
            dv.RowFilter = s
            FillCombo(cmbKhoaHoc, dv)

            ' The same filter narrows dvDSLop, so the class grid follows the combos. Rebinding
            ' pushes the change to grdDsLopChon.
            dvDSLop.RowFilter = s
            grdDsLopChon.DataSource = dvDSLop
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub
    ''' <summary>
    ''' Unlike its neighbours this handler has no Loader check, so it runs during form loading as
    ''' well. It adds the Khoa_hoc condition and refills cmbCN from Chuyen_nganh_dao_tao.
    ''' </summary>
    Private Sub cmbKhoaHoc_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbKhoaHoc.SelectedIndexChanged
        Try
            Dim objLopBLL As New Lop_BLL(gobjUser.dsID_lop, -1, -1, 1)
            Dim dv As DataView = objLopBLL.Chuyen_nganh_dao_tao.DefaultView
            Dim s As String = "1=1"
            If cmbHe.SelectedValue > 0 Then s += " and ID_he=" & cmbHe.SelectedValue
            If cmbKhoa.SelectedValue > 0 Then s += " and ID_khoa=" & cmbKhoa.SelectedValue
            If cmbKhoaHoc.SelectedValue > 0 Then s += " and Khoa_hoc=" & cmbKhoaHoc.SelectedValue
            dv.RowFilter = s
            FillCombo(cmbCN, dv)

            dvDSLop.RowFilter = s
            grdDsLopChon.DataSource = dvDSLop
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub cmbCN_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCN.SelectedIndexChanged
        Try
            If Not Loader Then Exit Sub
            ' Last link of the chain: all four conditions, but applied only to dvDSLop since no
            ' combo depends on cmbCN.
            Dim s As String = "1=1"
            If cmbHe.SelectedValue > 0 Then s += " and ID_he=" & cmbHe.SelectedValue
            If cmbKhoa.SelectedValue > 0 Then s += " and ID_khoa=" & cmbKhoa.SelectedValue
            If cmbKhoaHoc.SelectedValue > 0 Then s += " and Khoa_hoc=" & cmbKhoaHoc.SelectedValue
            If cmbCN.SelectedValue > 0 Then s += " and ID_chuyen_nganh=" & cmbCN.SelectedValue
            dvDSLop.RowFilter = s
            grdDsLopChon.DataSource = dvDSLop
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    ''' <summary>
    ''' Validation runs only when a search field is chosen in cmbF1. The checks are an else-if
    ''' chain, so only the first failing control among operator, value and numeric Tong_diem is
    ''' marked. On failure it beeps, shows a message, focuses that control and returns False.
    ''' </summary>
    Public Function CheckInputData() As Boolean
        Dim ControlError As Control = Nothing
        ' Disposing the previous provider clears error icons left from the last check.
        If Not ErrPro Is Nothing Then ErrPro.Dispose()
        If cmbF1.Text <> "" Then
            If cmbOpera.SelectedValue Is Nothing Then
                SetErrPro(cmbOpera, ErrPro, "Bạn hãy nhập điều kiện tìm kiếm !", ErrorIconAlignment.MiddleLeft)
                If ControlError Is Nothing Then ControlError = cmbOpera
            ElseIf cmbValue.Text.ToString = "" Then
                SetErrPro(cmbValue, ErrPro, "Bạn hãy nhập Giá trị tìm kiếm !", ErrorIconAlignment.MiddleLeft)
                If ControlError Is Nothing Then ControlError = cmbValue
            ElseIf cmbF1.SelectedValue = "Tong_diem" And Not IsNumeric(cmbValue.Text) Then
                SetErrPro(cmbValue, ErrPro, "Bạn hãy nhập Giá trị tìm kiếm là dạng số nguyên !", ErrorIconAlignment.MiddleLeft)
                If ControlError Is Nothing Then ControlError = cmbValue
            End If
        End If
        If Not ControlError Is Nothing Then
            Beep()
            Thongbao("Hãy nhập lại các thông tin trong hộp có dấu đỏ bên cạnh", MsgBoxStyle.Critical, "Thông báo", ContentAlignment.MiddleCenter)
            CheckInputData = False
            ControlError.Focus()
        Else
            CheckInputData = True
        End If
    End Function

    ''' <summary>
    ''' Fills cmbHe, cmbKhoa and cmbCN from direct SQL queries and preselects system 10. The chained
    ''' handlers refine these lists later.
    ''' </summary>
    Private Sub Fill_Combo()
        Try
            Dim objLopBLL As New Lop_BLL(gobjUser.dsID_lop, -1, -1, 1)
            Dim dt As New DataTable
            FillCombo(cmbHe, "SELECT ID_he,Ten_he FROM STU_he ORDER BY Sap_xep")
            cmbHe.SelectedValue = 10
            FillCombo(cmbKhoa, "SELECT ID_khoa,Ten_khoa FROM STU_Khoa ORDER BY Ten_Khoa ASC")
            FillCombo(cmbCN, "SELECT ID_chuyen_nganh , Chuyen_nganh FROM STU_ChuyenNganh ORDER BY Chuyen_nganh")
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub chkOld_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkOld.CheckedChanged
        Try
            ' Unchecking resets strFill to "1=1", a filter with no condition; checking leaves
            ' strFill as it was.
            If Not chkOld.Checked Then
                strFill = "1=1"
            End If
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub cmdAdd_lop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd_lop.Click
        ' Opens the class form modally and disposes it once closed; the dialog result is not read
        ' and no combo is refreshed here.
        Dim frm As New frmESS_Lop
        frm.ShowDialog()
        frm.Dispose()
    End Sub


    Private Sub btnTongHop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTongHop.Click
        ' Same modal open-and-dispose pattern for the report form; nothing from it flows back into
        ' this form.
        Dim frm As New frmDSSVNopTienChuaPhanLopTheoNam
        frm.ShowDialog()
        frm.Dispose()
    End Sub
End Class
