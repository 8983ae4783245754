' Lets a user place students who have no class yet into one or more checked classes. Cascading
' combo boxes narrow the class grid by rebuilding a RowFilter on the shared view dvDSLop. A year
' search fills the unassigned grid, and the add and remove buttons move checked rows between the
' unassigned table and the to-be-assigned table. On assignment, students are sorted by the ticked
' sort check boxes, in the order they were ticked (kept in listCheckBoxSort), dealt round-robin to
' the checked classes, and saved one row each. The Loader flag stays False until Load has built
' dvDSLop and the sort list, and the sort-box handlers and most combo handlers do nothing while it
' is False.
#Region "IMPORT"
Imports ESS.BLL.BLL
Imports System.Collections.Generic
#End Region
Public Class frmESS_PhanLopChoSinhVien
#Region " Public Variables "
    ''' <summary>
    ''' Gate flag: False during form load and while Button3 unchecks the sort boxes, so the
    ''' SelectedIndexChanged and CheckedChanged handlers that test it return at once.
    ''' </summary>
    Private Loader As Boolean = False
    Private dv As DataView
    ''' <summary>
    ''' View over the class list that every combo handler filters and rebinds to grcLop; it is
    ''' rebuilt on Load and after a successful assignment.
    ''' </summary>
    Private dvDSLop As DataView
    Private strFill As String = "1=1"
    ''' <summary>
    ''' Sort check boxes in the order they were ticked; a box's position plus one is the "(n)"
    ''' marker shown in its text, and its Tag supplies one field of the sort string.
    ''' </summary>
    Dim listCheckBoxSort As List(Of CheckBox)
#End Region

#Region "Method"


    ''' <summary>
    ''' Fills the year combo and the system combo from STU_He; any error is swallowed, so the combos
    ''' may simply stay empty.
    ''' </summary>
    Private Sub FillCombos()
        Try
            Call Add_Nam(Me.cmbNam)
            Call FillCombo(cmbHe, "Select ID_he,Ten_he FROM STU_He")
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region "Handles Method"
    ''' <summary>
    ''' Loader is set True only at the end, so the combo events raised while FillCombos fills the
    ''' combos do not touch dvDSLop before it exists.
    ''' </summary>
    Private Sub frmESS_PhanLopChoSinhVien_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Gắn giá trị vào Combo Năm 
        FillCombos()

        'Danh sách lớp
        Dim objClass As New ESS.BLL.BLL.Lop_BLL(mdlCommon.gobjNguoiDung.dsID_lop, -1, -1, 1)

        Me.grcLop.DataSource = objClass.Danh_sach_lop_dang_hoc()
        ' dvDSLop is taken from a second call to Danh_sach_lop_dang_hoc, so the view the combos
        ' filter is not necessarily the object first bound to grcLop.
        dvDSLop = objClass.Danh_sach_lop_dang_hoc.DefaultView
        listCheckBoxSort = New List(Of CheckBox)
        Loader = True
    End Sub

    ''' <summary>
    ''' Called by the grid and also directly with Nothing arguments after a rebind, to refit the
    ''' columns and show the row count in the caption.
    ''' </summary>
    Private Sub grvLop_DataSourceChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grvLop.DataSourceChanged
        Try
            grvLop.BestFitColumns()

            If grvLop.DataSource IsNot Nothing Then

                ' The view's DataSource is read as a DataView; if it is not one, the cast throws
                ' and the caption is silently left unchanged.
                Dim dv As DataView = grvLop.DataSource
                grvLop.ViewCaption = "DANH SÁCH LỚP (SỐ LƯỢNG: " & dv.Count & ")"
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub grvDanhSachChuaPhanLop_DataSourceChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grvDanhSachChuaPhanLop.DataSourceChanged
        Try
            grvDanhSachChuaPhanLop.BestFitColumns()

            If grvDanhSachChuaPhanLop.DataSource IsNot Nothing Then

                Dim dv As DataView = grvDanhSachChuaPhanLop.DataSource
                grvDanhSachChuaPhanLop.ViewCaption = "DANH SÁCH CHƯA PHÂN LỚP (SỐ LƯỢNG: " & dv.Count & ")"
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub grvDanhSachPhanLop_DataSourceChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grvDanhSachPhanLop.DataSourceChanged
        Try
            grvDanhSachPhanLop.BestFitColumns()

            If grvDanhSachPhanLop.DataSource IsNot Nothing Then

                Dim dv As DataView = grvDanhSachPhanLop.DataSource
                grvDanhSachPhanLop.ViewCaption = "DANH SÁCH SẼ PHÂN LỚP (SỐ LƯỢNG: " & dv.Count & ")"
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Handles both the system and the year combo. It filters the faculty list by system to refill
    ''' cmbKhoa, and applies the same filter to the class grid.
    ''' </summary>
    Private Sub cmbHe_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbHe.SelectedIndexChanged, cmbNam.SelectedIndexChanged

        Try
            If Loader = False Then Exit Sub
            Dim objClass As New ESS.BLL.BLL.Lop_BLL(mdlCommon.gobjNguoiDung.dsID_lop, -1, -1, 1)
            Dim dv As DataView = objClass.Khoa.DefaultView
            ' Starting from "1=1" lets each condition be appended with " and ..." without checking
            ' whether it is the first; for example, system 2 gives "1=1 and ID_he=2".
            Dim str As String = "1=1"
            ' A selected value of 0 or less means no system is chosen, so no condition is added.
            If cmbHe.SelectedValue > 0 Then str = str & " and ID_he=" & cmbHe.SelectedValue

            dv.RowFilter = str
            mdlCommon.FillCombo(cmbKhoa, dv)

            dvDSLop.RowFilter = str
            grcLop.DataSource = dvDSLop

            grvLop_DataSourceChanged(Nothing, Nothing)
        Catch ex As Exception
            mdlMsg.Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    ''' <summary>
    ''' Next level of the cascade: system plus faculty filter the intake list for cmbKhoaHoc and the
    ''' class grid, e.g. "1=1 and ID_he=2 and ID_khoa=5".
    ''' </summary>
    Private Sub cmbKhoa_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbKhoa.SelectedIndexChanged
        Try
            If Loader = False Then Exit Sub
            Dim objClass As New ESS.BLL.BLL.Lop_BLL(mdlCommon.gobjNguoiDung.dsID_lop, -1, -1, 1)

            Dim dv As DataView = objClass.Khoa_hoc.DefaultView
            Dim str As String = "1=1"

            If cmbHe.SelectedValue > 0 Then str = str & " and ID_he=" & cmbHe.SelectedValue

            If cmbKhoa.SelectedValue > 0 Then str = str & " and ID_khoa=" & cmbKhoa.SelectedValue

            dv.RowFilter = str
            mdlCommon.FillCombo(cmbKhoaHoc, dv)

            dvDSLop.RowFilter = str
            grcLop.DataSource = dvDSLop

            grvLop_DataSourceChanged(Nothing, Nothing)
        Catch ex As Exception
            mdlMsg.Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    ''' <summary>
    ''' Third level: adds the intake (Khoa_hoc) to the filter and refills the specialisation combo.
    ''' Unlike the other combo handlers, it has no Loader check.
    ''' </summary>
    Private Sub cmbKhoaHoc_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbKhoaHoc.SelectedIndexChanged
        Try
            Dim objClass As New ESS.BLL.BLL.Lop_BLL(mdlCommon.gobjNguoiDung.dsID_lop, -1, -1, 1)

            Dim dv As DataView = objClass.Chuyen_nganh_dao_tao.DefaultView
            Dim str As String = "1=1"

            If cmbHe.SelectedValue > 0 Then str = str & " and ID_he=" & cmbHe.SelectedValue

            If cmbKhoa.SelectedValue > 0 Then str = str & " and ID_khoa=" & cmbKhoa.SelectedValue

            If cmbKhoaHoc.SelectedValue > 0 Then str = str & " and Khoa_hoc=" & cmbKhoaHoc.SelectedValue


            dv.RowFilter = str
            mdlCommon.FillCombo(cmbCN, dv)

            dvDSLop.RowFilter = str
            grcLop.DataSource = dvDSLop

            grvLop_DataSourceChanged(Nothing, Nothing)
        Catch ex As Exception
            mdlMsg.Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try

    End Sub

    ''' <summary>
    ''' Last level: no combo is refilled; only the class grid is narrowed, with all four conditions
    ''' that have a positive selection.
    ''' </summary>
    Private Sub cmbCN_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCN.SelectedIndexChanged
        Try
            If Loader = False Then Exit Sub

            Dim str As String = "1=1"

            If cmbHe.SelectedValue > 0 Then str = str & " and ID_he=" & cmbHe.SelectedValue

            If cmbKhoa.SelectedValue > 0 Then str = str & " and ID_khoa=" & cmbKhoa.SelectedValue

            If cmbKhoaHoc.SelectedValue > 0 Then str = str & " and Khoa_hoc=" & cmbKhoaHoc.SelectedValue


            If cmbCN.SelectedValue > 0 Then str = str & " and ID_chuyen_nganh=" & cmbCN.SelectedValue

            dvDSLop.RowFilter = str

            grcLop.DataSource = dvDSLop

            grvLop_DataSourceChanged(Nothing, Nothing)
        Catch ex As Exception
            mdlMsg.Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub
    ''' <summary>
    ''' The year comes from the combo's text, so non-numeric text makes CInt throw and the error
    ''' message is shown. The Tags reset the double-click select-all toggles to "not all selected".
    ''' </summary>
    Private Sub btnTimKiem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTimKiem.Click
        'Tìm kiếm danh sách sinh viên theo năm nhập học + chưa phân lớp
        Try

            grcDanhSachChuaPhanLop.DataSource = (New PhanLop_BLL).DanhSachChuaPhanLop(CInt(Me.cmbNam.Text))
            grcDanhSachPhanLop.DataSource = Nothing
            grcDanhSachChuaPhanLop.Tag = False
            grcDanhSachPhanLop.Tag = False
        Catch ex As Exception
            mdlMsg.Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try

    End Sub
    ''' <summary>
    ''' Moves every checked row from the unassigned table to the to-be-assigned table, creating that
    ''' table with the same columns on first use.
    ''' </summary>
    Private Sub cmdAdd1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd1.Click
        'Cho sinh viên vào danh sách
        Try

            ' Moving grid focus before reading the table lets an in-progress tick of the Chon
            ' check box on the focused row reach the DataTable.
            grvDanhSachChuaPhanLop.MoveFirst()
            Dim dt1 As DataTable = grcDanhSachChuaPhanLop.DataSource    'Lưu danh sách chưa phân lớp
            Dim dt2 As DataTable = IIf(grcDanhSachPhanLop.DataSource Is Nothing, dt1.Clone, grcDanhSachPhanLop.DataSource) 'Tạo bảng mới nếu nguồn danh sách phân lớp bằng nothing

            'Chuyển các sinh viên được chọn sang bên kia
            For i As Integer = dt1.Rows.Count - 1 To 0 Step -1

                If dt1.Rows(i).Item("Chon") Then
                    ' ImportRow copies the row with its values, including Chon=True, so moved rows
                    ' stay ticked on the to-be-assigned side.
                    dt2.ImportRow(dt1.Rows(i))
                    dt1.Rows.RemoveAt(i)

                End If
            Next
            grcDanhSachPhanLop.DataSource = dt2
            grcDanhSachChuaPhanLop.DataSource = dt1
            grvDanhSachChuaPhanLop_DataSourceChanged(Nothing, Nothing)
            grvDanhSachPhanLop_DataSourceChanged(Nothing, Nothing)

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Reverse of cmdAdd1. Checked rows go back to the unassigned table, which must already be
    ''' bound; otherwise dt2 is Nothing and the error is swallowed.
    ''' </summary>
    Private Sub cmdRemove1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRemove1.Click
        'Trả Sinh viên vào danh sách chưa phân lớp
        Try
            grvDanhSachPhanLop.MoveFirst()
            Dim dt1 As DataTable = grcDanhSachPhanLop.DataSource         'Lưu bảng phân lớp
            Dim dt2 As DataTable = grcDanhSachChuaPhanLop.DataSource    'Lưu bảng ds chưa phân lớp

            'Chuyển các sinh viên được chọn sang bên kia
            For i As Integer = dt1.Rows.Count - 1 To 0 Step -1

                If dt1.Rows(i).Item("Chon") Then
                    ' Chon is cleared before the copy, so returned students arrive unticked and
                    ' are not moved again by the next add.
                    dt1.Rows(i)("Chon") = False
                    dt2.ImportRow(dt1.Rows(i))
                    dt1.Rows.RemoveAt(i)

                End If
            Next
            grcDanhSachChuaPhanLop.DataSource = dt2
            grcDanhSachPhanLop.DataSource = dt1
            grvDanhSachChuaPhanLop_DataSourceChanged(Nothing, Nothing)
            grvDanhSachPhanLop_DataSourceChanged(Nothing, Nothing)
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Deals the to-be-assigned students to the checked classes, writes one STU_DanhSach row per
    ''' student with a class, then empties the to-be-assigned list and reloads the class list.
    ''' </summary>
    Private Sub btnPhanLop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPhanLop.Click
        'Cập nhật danh sách vào table DanhSach_BLL + Refresh lưới
        Try
            grvLop.MoveFirst()
            If grcDanhSachPhanLop.DataSource Is Nothing Then Exit Sub

            'Chon lop can phan
            Dim objDV As DataView
            Dim objDT As DataTable
            ' grcLop may hold either the original DataTable or dvDSLop after a combo change, so
            ' both shapes are handled.
            If TypeName(grcLop.DataSource) = "DataTable" Then
                objDT = grcLop.DataSource
                objDV = objDT.DefaultView
            Else
                objDV = grcLop.DataSource
                objDT = objDV.ToTable
            End If
            Dim b As Byte = 0


            ' Counts checked classes; with none checked, the user is told to pick at least one and
            ' nothing is saved.
            b = objDT.Select("Chon='TRUE'").Length
            If b = 0 Then
                mdlMsg.Thongbao("Bạn phải chọn ít nhất một lớp trên danh sách để phân !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            End If
            objDV.RowFilter = "Chon='True'"

            'Tìm lớp để phân
            Dim strSort As String = ""
            ' Joins the Tags of the ticked sort boxes in ticking order with commas; for example,
            ' boxes tagged X then Y give "X,Y". With none ticked the string stays empty.
            For Each itx As CheckBox In listCheckBoxSort
                strSort = strSort & IIf((strSort.Trim = ""), itx.Tag, "," & itx.Tag)
            Next

            'Thêm bảng tạm để lưu sinh viên được phân lớp 
            Dim dt As New System.Data.DataTable
            dt = grcDanhSachPhanLop.DataSource
            If dt.Rows.Count < 0 Then
                Exit Sub
            End If

            'Cập nhật danh sách lớp cho lưới grcDanhSachPhanLop
            Dim objPL As New PhanLop_BLL
            Dim dv As New DataView
            ' The sorted view decides which student lands in which class, because the dealing
            ' below walks it in order.
            dv = objPL.DanhSachSV_SapXep(dt.DefaultView, strSort)


            Dim drSelect() As DataRow
            'Gán ID lớp và tên lớp vào giao diện, phần back end lưu thay đổi này vào cơ sở dữ liệu sau.
            drSelect = objDT.Select("Chon='TRUE'")
            ' Round-robin dealing in blocks of one student per checked class. With classes A, B, C
            ' and 7 students, i=0 gives students 0,1,2 A,B,C; i jumps to 2 and Next makes it 3, so
            ' 3,4,5 get A,B,C; at i=6 student 6 gets A and j=1 passes the end. With one class,
            ' every student gets it.
            For i As Integer = 0 To dv.Count - 1

                For j As Integer = 0 To drSelect.Count - 1
                    If drSelect(j).Item("Chon") = True Then
                        'Kiểm tra vượt quá giới hạn,nhằm tránh lỗi
                        If i + j > dv.Count - 1 Then Exit For

                        ' A null class ID becomes 0, and such students are skipped by the insert
                        ' loop below.
                        dv(i + j)("ID_LOP") = IIf(IsDBNull(drSelect(j).Item("ID_LOP")), 0, drSelect(j).Item("ID_LOP"))

                        dv(i + j)("Ten_lop") = IIf(IsDBNull(drSelect(j).Item("Ten_lop")), "", drSelect(j).Item("Ten_lop"))

                    End If
                Next
                If drSelect.Count > 1 Then i = i + drSelect.Count - 1
            Next
            grcDanhSachPhanLop.DataSource = dv.ToTable
            'Insert  'STU_DanhSach
            Dim objDS As New ESS.Entity.Entity.DanhSach
            Dim DanhSach_BLL As New ESS.BLL.BLL.DanhSach_BLL

            ' The same objDS object is refilled for each student. Only rows with a positive class
            ' ID are inserted, with Active set to 1.
            For i As Integer = dv.Count - 1 To 0 Step -1
                objDS.ID_sv = dv.Item(i)("ID_sv")
                objDS.ID_lop = IIf(IsDBNull(dv.Item(i)("ID_LOP")), 0, dv.Item(i)("ID_LOP"))
                objDS.Active = 1

                If objDS.ID_lop > 0 Then
                    DanhSach_BLL.Insert_DanhSach(objDS)
                End If

            Next
            'Xóa cập nhật danh sách vào lưới grcDanhSachPhanLop
            dv.Table.Clear()
            grcDanhSachPhanLop.DataSource = dv.Table
            mdlMsg.Thongbao("Đã cập nhật thành công danh sách sinh viên !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
            '-----------------------------------------------------------------
            'Cập nhật danh lớp 
            Dim objClass As New ESS.BLL.BLL.Lop_BLL(mdlCommon.gobjNguoiDung.dsID_lop, -1, -1, 1)

            grcLop.DataSource = objClass.Danh_sach_lop_dang_hoc()
            dvDSLop = objClass.Danh_sach_lop_dang_hoc.DefaultView
        Catch ex As Exception
            mdlMsg.Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub
    ''' <summary>
    ''' Clears the sort order. Loader is set False so that unchecking each box does not call
    ''' RemoveCheckBox, which would change listCheckBoxSort while this loop enumerates it.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        'Giải phóng vùng chứa 
        Loader = False
        For Each ck As CheckBox In Me.listCheckBoxSort
            ' Strips this box's own "(n)" marker, where n is its position plus one.
            ck.Text = ck.Text.Replace("(" & (listCheckBoxSort.IndexOf(ck) + 1).ToString & ")", "")
            ck.Checked = False

        Next
        listCheckBoxSort.Clear()
        Loader = True
    End Sub

    ''' <summary>
    ''' Appends the box and adds the "(n)" marker to any box in the list that lacks its own number,
    ''' so the new box gets n equal to the list's length.
    ''' </summary>
    Private Sub AddCheckBox(ByVal ckBox As CheckBox)
        If Loader = False Then Exit Sub

        'Gán ký hiệu thứ tự sắp xếp . Nếu "Họ tên" là STT 1 thì có kí hiệu là (1) 

        listCheckBoxSort.Add(ckBox)
        For Each ck As CheckBox In listCheckBoxSort
            If ck.Text.Contains("(" & (listCheckBoxSort.IndexOf(ck) + 1).ToString & ")") = False Then
                ck.Text = ck.Text & "(" & (listCheckBoxSort.IndexOf(ck) + 1).ToString & ")"
            End If
        Next


    End Sub

    ''' <summary>
    ''' Removes the box's marker and the box itself, then renumbers the later boxes. With [A(1),
    ''' B(2), C(3)] and B removed, C now has index 1, so "(3)" becomes "(2)"; A looks for "(2)",
    ''' finds none and keeps "(1)".
    ''' </summary>
    Private Sub RemoveCheckBox(ByVal ckBox As CheckBox)
        If Loader = False Then Exit Sub
        'Tìm checkbox = false và xóa
        ckBox.Text = ckBox.Text.Replace("(" & (listCheckBoxSort.IndexOf(ckBox) + 1).ToString & ")", "")
        listCheckBoxSort.Remove(ckBox)
        'Gán ký hiệu thứ tự sắp xếp . Nếu "Họ tên" là STT 1 thì có kí hiệu là (1) 
        For Each ck As CheckBox In listCheckBoxSort
            ck.Text = ck.Text.Replace("(" & (listCheckBoxSort.IndexOf(ck) + 2).ToString & ")", "(" & (listCheckBoxSort.IndexOf(ck) + 1).ToString & ")")


        Next
    End Sub

    ''' <summary>
    ''' Each sort box adds itself to the sort order when ticked and removes itself when unticked;
    ''' the five handlers differ only in the box.
    ''' </summary>
    Private Sub ckHo_ten_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckHo_ten.CheckedChanged
        Try
            If ckHo_ten.Checked Then AddCheckBox(ckHo_ten) Else RemoveCheckBox(ckHo_ten)
        Catch ex As Exception

        End Try

    End Sub
    Private Sub ckGioiTinh_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckGioiTinh.CheckedChanged
        Try
            If Me.ckGioiTinh.Checked Then AddCheckBox(ckGioiTinh) Else RemoveCheckBox(ckGioiTinh)
        Catch ex As Exception

        End Try

    End Sub
    Private Sub ckTong_diem_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckTong_diem.CheckedChanged
        Try
            If ckTong_diem.Checked Then AddCheckBox(ckTong_diem) Else RemoveCheckBox(ckTong_diem)

        Catch ex As Exception

        End Try

    End Sub
    Private Sub ckKhoiThi_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckKhoiThi.CheckedChanged
        Try
            If ckKhoiThi.Checked Then AddCheckBox(ckKhoiThi) Else RemoveCheckBox(ckKhoiThi)

        Catch ex As Exception

        End Try

    End Sub
    Private Sub ckNganhHoc_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckNganhHoc.CheckedChanged
        Try
            If ckNganhHoc.Checked Then AddCheckBox(ckNganhHoc) Else RemoveCheckBox(ckNganhHoc)
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Double-click toggles select-all. Tag True means all are selected, so every row is unticked.
    ''' Otherwise every row is unticked first, and then only the rows passing the grid's current
    ''' filter are ticked.
    ''' </summary>
    Private Sub grcDanhSachChuaPhanLop_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grcDanhSachChuaPhanLop.DoubleClick
        'Chi chọn dữ liệu nếu nó không bị filter 
        Try
            Dim b As Boolean = grcDanhSachChuaPhanLop.Tag
            If b = True Then
                Dim dv As DataView = grvDanhSachChuaPhanLop.DataSource
                For i As Integer = 0 To dv.Count - 1
                    dv.Item(i)("Chon") = False
                Next
                ' Rebinding to a new table copy makes the grid show the changed Chon values.
                grcDanhSachChuaPhanLop.DataSource = dv.ToTable
            Else
                Dim dv As DataView = grvDanhSachChuaPhanLop.DataSource
                For i As Integer = 0 To dv.Count - 1
                    dv.Item(i)("Chon") = False
                Next

                dv = mdlCommon.GetFilteredDataView(grcDanhSachChuaPhanLop)
                For i As Integer = 0 To dv.Count - 1
                    dv.Item(i)("Chon") = True
                Next
                grcDanhSachChuaPhanLop.DataSource = dv.ToTable
            End If

            ' The toggle flips only when no exception occurred; btnTimKiem resets it to False.
            grcDanhSachChuaPhanLop.Tag = Not b
        Catch ex As Exception
            mdlMsg.Thongbao(ex, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub
    ''' <summary>
    ''' Same select-all toggle for the to-be-assigned grid, driven by its own Tag.
    ''' </summary>
    Private Sub grcDanhSachPhanLop_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grcDanhSachPhanLop.DoubleClick
        'Chỉ chọn dữ liệu nếu nó không bị filter 
        Try
            Dim b As Boolean = grcDanhSachPhanLop.Tag
            If b = True Then
                Dim dv As DataView = grvDanhSachPhanLop.DataSource
                For i As Integer = 0 To dv.Count - 1
                    dv.Item(i)("Chon") = False
                Next
                grcDanhSachPhanLop.DataSource = dv.ToTable
            Else
                Dim dv As DataView = grvDanhSachPhanLop.DataSource
                For i As Integer = 0 To dv.Count - 1
                    dv.Item(i)("Chon") = False
                Next

                dv = mdlCommon.GetFilteredDataView(grcDanhSachPhanLop)
                For i As Integer = 0 To dv.Count - 1
                    dv.Item(i)("Chon") = True
                Next
                grcDanhSachPhanLop.DataSource = dv.ToTable
            End If

            grcDanhSachPhanLop.Tag = Not b
        Catch ex As Exception
            mdlMsg.Thongbao(ex, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub btnThoat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnThoat.Click
        Me.Close()
    End Sub


#End Region
End Class
