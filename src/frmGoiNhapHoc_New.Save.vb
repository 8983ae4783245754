' Runs the save side of the admission screen: choosing candidates in the student grid, ticking
' their submitted documents, placing them in a class, and recording or undoing their admission.
' When a row is selected, LoadGiayTo fills the document grid, and the row's gender,
' out-of-province flag, level and specialization are copied into the edit controls. cmdSave_Click
' later reads those same controls back into a GoiNhapHoc record. Several handlers return at once
' while the form's loader flag is False. After a change, the list is rebuilt by LoadData or
' cmbNam_nhap_hoc_SelectedIndexChanged, and cboHien_thi_theo chooses which subset of the reloaded
' table is shown.
Imports ESS.BLL
Imports ESS.BLL.BLL
Imports ESS.DAL
Imports ESS.DAL.DAL
Imports ESS.Entity
Imports ESS.Entity.Entity
Imports ESS.Machine
Imports ESS.Machine.Machine
Imports ESS.Library
Imports ESS.Catalogue
Imports ESS.Catalogue.Data
Imports Microsoft.Office.Interop
Imports DevExpress
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils
Imports System.Runtime.Remoting.Messaging
Imports DevExpress.XtraPrinting

Partial Public Class frmGoiNhapHoc_New
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Sets Chon on every row the grid shows. Both the view's own RowFilter and the grid's column
    ''' filter limit the rows.
    ''' </summary>
    Private Sub cbChon_tat_ca_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbChon_tat_ca.CheckedChanged
        Dim vData As DataView
        vData = grvDanhSachSinhVien.DataSource
        If vData Is Nothing Then Exit Sub
        ' GetDataRow takes a row handle, so indexes 0 to DataRowCount - 1 reach only the rows that
        ' pass the filters. Hidden rows keep their old Chon value.
        For i As Integer = 0 To grvDanhSachSinhVien.DataRowCount - 1
            grvDanhSachSinhVien.GetDataRow(i)("Chon") = cbChon_tat_ca.Checked
        Next
    End Sub

    ''' <summary>
    ''' Rebuilds the class list whenever the specialization or the course year changes. The level
    ''' box does not trigger this handler, although its value is used in the filter.
    ''' </summary>
    Private Sub cboNganh_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboNganh.SelectedIndexChanged, cboKhoa_hoc.SelectedIndexChanged
        If loader = False Then Exit Sub
        Dim sSQL, MaNganh, sLoc As String
        ' The WHERE 1=1 lets each optional filter below be added with a leading AND. With all
        ' three boxes empty, every class is listed.
        sSQL = "SELECT ID_lop,Ten_lop FROM STU_Lop a LEFT join stu_ChuyenNganh b on a.id_Chuyen_nganh = b.ID_Chuyen_nganh left join stu_nganh c on c.iD_nganh = b.id_nganh WHERE 1=1 "
        If cboKhoa_hoc.Text.Trim <> "" Then
            ' Single quotes in the course year are doubled so the text stays one SQL string
            ' literal.
            sLoc = " AND Khoa_hoc=N'" & Replace(cboKhoa_hoc.Text.Trim, "'", "''") & "'"
            sSQL += sLoc
        End If
        If cboTen_he.Text.Trim <> "" Then
            sLoc = " AND ID_he=" & cboTen_he.SelectedValue
            sSQL += sLoc
        End If
        MaNganh = cboNganh.SelectedValue
        If cboNganh.Text.Trim <> "" Then
            sLoc = " AND a.ID_chuyen_nganh = N'" & Replace(MaNganh, "'", "''") & "'"
            sSQL += sLoc
        End If
        FillCombo(cboLop_hoc, sSQL)

    End Sub

    Private Sub grvDanhSachSinhVien_ColumnFilterChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grvDanhSachSinhVien.ColumnFilterChanged
        ' DataRowCount counts rows after the column filter, so the caption shows how many
        ' candidates are currently visible, not how many were loaded.
        grvDanhSachSinhVien.ViewCaption = "DANH SÁCH SINH VIÊN NHẬP HỌC: " & grvDanhSachSinhVien.DataRowCount
    End Sub

    ''' <summary>
    ''' Returns the document checklist for the focused candidate for the admission year typed in
    ''' cmbNam_nhap_hoc. It is sorted by ID_giay_to so the rows keep a stable order. Any failure,
    ''' including a year that is not a number, is rethrown, and grvDanhSachSinhVien_SelectionChanged
    ''' reports it.
    ''' </summary>
    Private Function LoadGiayTo() As DataView
        Try
            Dim vID_sv As Integer = grvDanhSachSinhVien.GetFocusedDataRow.Item("ID_sv")
            Dim objGiayTo As New LoaiGiayTo_BLL(CInt(cmbNam_nhap_hoc.Text))
            Dim vData As DataView = objGiayTo.LoadGiayTo(vID_sv).DefaultView
            vData.Sort = "ID_giay_to"
            Return vData
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Private Sub grvDanhSachSinhVien_SelectionChanged(ByVal sender As Object, ByVal e As DevExpress.Data.SelectionChangedEventArgs) Handles grvDanhSachSinhVien.SelectionChanged
        Try
            If loader = False Then Return
            If grvDanhSachSinhVien.GetFocusedDataRow Is Nothing Then Return
            grcGiayTo.DataSource = LoadGiayTo()
            ' Shows who received the candidate. If no receiver is stored yet, the current user's
            ' name is used instead.
            txtNguoi_tiep_nhan.Text = grvDanhSachSinhVien.GetFocusedDataRow.Item("UserName_tiep_nhan").ToString
            If grvDanhSachSinhVien.GetFocusedDataRow.Item("UserName_tiep_nhan").ToString = "" Then
                txtNguoi_tiep_nhan.Text = gobjUser.UserName
            End If
            ' A candidate not yet registered gets today's date ticked as the admission date. A
            ' registered one keeps whatever date the picker already holds.
            If grvDanhSachSinhVien.GetFocusedDataRow.Item("Dang_ky_hoc") = False Then
                dtpNgay_nhap_hoc.Checked = True
                dtpNgay_nhap_hoc.Value = Now.Date
            End If

            ' ID_gioi_tinh 0 selects rbNam and any other value selects rbNu. cmdSave_Click maps
            ' them back: rbNam gives 0, otherwise 1.
            If grvDanhSachSinhVien.GetRowCellValue(grvDanhSachSinhVien.FocusedRowHandle, "ID_gioi_tinh") = 0 Then
                rbNam.Checked = True
                rbNu.Checked = False
            Else
                rbNam.Checked = False
                rbNu.Checked = True
            End If

            ' Any nonzero SV_ngoai_tinh ticks the out-of-province box.
            If grvDanhSachSinhVien.GetRowCellValue(grvDanhSachSinhVien.FocusedRowHandle, "SV_ngoai_tinh") = 0 Then
                cbSV_ngoai_tinh.Checked = False
            Else
                cbSV_ngoai_tinh.Checked = True
            End If
            ' The level and trade boxes start on the candidate's own, which the save writes back.
            cboTen_he.SelectedValue = grvDanhSachSinhVien.GetFocusedDataRow.Item("ID_he")
            cboNganh.SelectedValue = grvDanhSachSinhVien.GetFocusedDataRow.Item("ID_chuyen_nganh")

        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", System.Drawing.ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub cbChon_tat_ca_Giay_to_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbChon_tat_ca_Giay_to.CheckedChanged
        Dim vData As DataView
        vData = grvGiayTo.DataSource
        If vData Is Nothing Then Exit Sub
        ' Unlike the student grid's select-all, this walks every row of the DataView, so rows
        ' hidden only by a grid column filter are also ticked or cleared.
        For i As Integer = 0 To vData.Count - 1
            vData(i)("Chon1") = cbChon_tat_ca_Giay_to.Checked
        Next
    End Sub

    ''' <summary>
    ''' Checks the admission date, level and qualification boxes, marking each failing control with
    ''' an error icon. Focus goes to the first failure in that order. For example, if the date is
    ''' unticked and the level box is empty, both get icons and the date picker receives focus.
    ''' </summary>
    Private Function CheckInputData() As Boolean
        Dim con As Control = Nothing
        If Not ErrorProvider1 Is Nothing Then
            ErrorProvider1.Dispose()
        End If

        If dtpNgay_nhap_hoc.Checked = False Then
            SetErrPro(Me.dtpNgay_nhap_hoc, Me.ErrorProvider1, "Bạn hãy chọn ngày nhập học !", System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
            If con Is Nothing Then con = dtpNgay_nhap_hoc
        End If

        If cboTen_he.Text = "" Then
            SetErrPro(Me.cboTen_he, Me.ErrorProvider1, "Bạn phải chọn hệ nhập học !", System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
            If con Is Nothing Then con = cboTen_he
        End If

        If cboTrinh_do.Text = "" Then
            SetErrPro(Me.cboTrinh_do, Me.ErrorProvider1, "Bạn phải chọn trình độ của sinh viên nhập học !", System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
            If con Is Nothing Then con = cboTrinh_do
        End If

        If con Is Nothing = False Then
            Beep()
            Thongbao("Hãy nhập lại các thông tin trong hộp có dấu đỏ bên cạnh", MsgBoxStyle.Critical, "Thông báo", System.Drawing.ContentAlignment.MiddleCenter)
            con.Focus()
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Saves the focused candidate's admission. First it validates the inputs and, when cbDK_lop is
    ''' ticked, places the candidate in a class. Then it writes the GoiNhapHoc record and syncs the
    ''' ticked documents. Finally it reloads the list through LoadData.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        If grvDanhSachSinhVien.GetFocusedDataRow Is Nothing Then Exit Sub
        If Not CheckInputData() Then Exit Sub
        Dim vID_sv, i As Integer
        Dim objGoiNhapHoc As New ESS.Entity.Entity.GoiNhapHoc
        Dim obj As New GoiNhapHoc_New_BLL
        i = 0
        vID_sv = 0
        vID_sv = grvDanhSachSinhVien.GetRowCellValue(grvDanhSachSinhVien.FocusedRowHandle, "ID_sv")
        If cbDK_lop.Checked = True Then
            If cboLop_hoc.Text = "" Then
                Thongbao("Hãy chọn lớp học cho sinh viên nhập học", MsgBoxStyle.Information, "Thông báo", System.Drawing.ContentAlignment.MiddleCenter)
                Exit Sub
            ElseIf cboLop_hoc.Text <> "" Then
                Dim objNhapHoc As New GoiNhapHoc_New_BLL
                Dim objDanhSach As New DanhSach
                ' Dang_ky_hoc is read as an integer. A nonzero value means the candidate is
                ' already registered, so the class is moved with Update_DanhSach_NhapHoc instead
                ' of a new class row being inserted.
                Dim vDotNhapHoc As Integer = grvDanhSachSinhVien.GetRowCellValue(grvDanhSachSinhVien.FocusedRowHandle, "Dang_ky_hoc")
                If vDotNhapHoc <> 0 Then
                    If Thongbao("Sinh viên này đã đăng ký nhập học, bạn có cập nhật lại lớp cho sinh viên không ?", MsgBoxStyle.YesNo, "Thông báo", System.Drawing.ContentAlignment.MiddleCenter) = MsgBoxResult.No Then Exit Sub
                    If cboLop_hoc.Text.Trim <> "" Then
                        objNhapHoc.Update_DanhSach_NhapHoc(CStr(vID_sv), CInt(cboLop_hoc.SelectedValue))
                    End If
                Else
                    ' The capacity check compares the two count text boxes. For example, 40
                    ' enrolled against a maximum of 40 counts as full and stops the save. Both
                    ' boxes must hold whole numbers or CInt throws.
                    If CInt(txtSV_Nhap_lop.Text) >= CInt(txtSV_toi_da.Text) Then
                        Thongbao("Số lượng sinh viên cho lớp " & cboLop_hoc.Text & " đã đầy, bạn vui lòng chọn lớp khác !", MsgBoxStyle.Information, "Thông báo", System.Drawing.ContentAlignment.MiddleCenter)
                        Exit Sub
                    Else
                        objDanhSach.ID_sv = vID_sv
                        objDanhSach.ID_lop = CInt(cboLop_hoc.SelectedValue)
                        objDanhSach.Mat_khau = ""
                        objDanhSach.Active = True
                        objDanhSach.Da_tot_nghiep = False
                        objDanhSach.Ngoai_ngan_sach = False
                        If cboLop_hoc.Text.Trim <> "" Then
                            objNhapHoc.Insert_DanhSach(objDanhSach)
                        End If

                    End If


                End If
            End If
        End If

        objGoiNhapHoc.ID_sv = vID_sv

        ' Dang_ky_hoc and Lop follow cbDK_lop, so saving with the box unticked records the
        ' candidate as admitted but with no class.
        If cbDK_lop.Checked = True Then
            objGoiNhapHoc.Dang_ky_hoc = 1
        Else
            objGoiNhapHoc.Dang_ky_hoc = 0
        End If

        If cbSV_ngoai_tinh.Checked = True Then
            objGoiNhapHoc.SV_ngoai_tinh = True
        Else
            objGoiNhapHoc.SV_ngoai_tinh = False
        End If

        If rbNam.Checked = True Then
            objGoiNhapHoc.ID_gioi_tinh = 0
        Else
            objGoiNhapHoc.ID_gioi_tinh = 1
        End If

        ' SBD and Tong_diem go through ToString, so a DBNull becomes an empty string. Ngay_sinh is
        ' only assigned when it is not empty.
        objGoiNhapHoc.SBD = grvDanhSachSinhVien.GetRowCellValue(grvDanhSachSinhVien.FocusedRowHandle, "SBD").ToString
        objGoiNhapHoc.Ho_ten = grvDanhSachSinhVien.GetRowCellValue(grvDanhSachSinhVien.FocusedRowHandle, "Ho_ten")
        If grvDanhSachSinhVien.GetRowCellValue(grvDanhSachSinhVien.FocusedRowHandle, "Ngay_sinh").ToString <> "" Then
            objGoiNhapHoc.Ngay_sinh = grvDanhSachSinhVien.GetRowCellValue(grvDanhSachSinhVien.FocusedRowHandle, "Ngay_sinh")
        End If

        objGoiNhapHoc.Tong_diem = grvDanhSachSinhVien.GetRowCellValue(grvDanhSachSinhVien.FocusedRowHandle, "Tong_diem").ToString
        objGoiNhapHoc.Khoi_thi = grvDanhSachSinhVien.GetRowCellValue(grvDanhSachSinhVien.FocusedRowHandle, "Khoi_thi")
        objGoiNhapHoc.UserID_tiep_nhan = gobjUser.UserID
        objGoiNhapHoc.UserName_tiep_nhan = gobjUser.FullName
        objGoiNhapHoc.Nganh_tuyen_sinh = cboNganh.SelectedValue
        objGoiNhapHoc.Ngay_nhap_hoc = dtpNgay_nhap_hoc.Value

        If cbDK_lop.Checked = True Then
            objGoiNhapHoc.Lop = cboLop_hoc.Text
        Else
            objGoiNhapHoc.Lop = ""
        End If

        objGoiNhapHoc.Nam_nhap_hoc = cmbNam_nhap_hoc.Text
        objGoiNhapHoc.Da_nhap_truong = True
        objGoiNhapHoc.ID_he = CInt(cboTen_he.SelectedValue)

        ' Writes the admission record before the documents are synced, so the candidate is marked
        ' as entered even if a document write later fails.
        obj.Update_GoiNhapHoc(objGoiNhapHoc, vID_sv)
        grvDanhSachSinhVien.RefreshData()

        Dim objHoSoNop = New ESS.Entity.Entity.HoSoNop
        Dim vData As New DataView
        vData = grvGiayTo.DataSource
        ' Each document row is synced with the database. A ticked row is inserted when
        ' CheckExist_svHoSoNop finds no record, or updated when one exists. An unticked row has
        ' its record deleted, so unticking a document removes a saved submission.
        If vData.Count > 0 Then
            For i = 0 To vData.Count - 1
                If vData(i)("Chon1") Then
                    objHoSoNop.ID_sv = vID_sv
                    objHoSoNop.ID_giay_to = vData(i)("ID_giay_to")
                    objHoSoNop.Ban_chinh = vData(i)("Ban_chinh")
                    objHoSoNop.Ban_sao = vData(i)("Ban_sao").ToString
                    objHoSoNop.Ghi_chu_nop = vData(i)("Ghi_chu_nop").ToString
                    If obj.CheckExist_svHoSoNop(vID_sv, vData(i)("ID_giay_to")) = False Then
                        obj.Insert_HoSoNop(objHoSoNop)
                    Else
                        obj.Update_HoSoNop(objHoSoNop)
                    End If
                Else
                    obj.Delete_HoSoNop(vID_sv, vData(i)("ID_giay_to"))
                End If
            Next
        End If
        Thongbao("Bạn đã đăng ký học thành công !", MsgBoxStyle.Information, "Thông báo", System.Drawing.ContentAlignment.MiddleCenter)
        ' Printing reuses the print button handler with Nothing arguments, while the focused row
        ' is still the saved candidate and before LoadData rebuilds the list.
        If cbIn_phieu.Checked = True Then
            cmdPrint1_Click(Nothing, Nothing)
        End If
        LoadData()

    End Sub

    ''' <summary>
    ''' Reloads the whole candidate table for the chosen year and adds an unticked Chon column for
    ''' the select boxes. It then applies the filter for the chosen display mode.
    ''' </summary>
    Private Sub cboHien_thi_theo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboHien_thi_theo.SelectedIndexChanged
        Try
            Dim vData As DataTable
            vData = New GoiNhapHoc_New_BLL().Load_DanhSach_NhapHoc(CInt(cmbNam_nhap_hoc.Text))
            vData.Columns.Add("Chon", GetType(Boolean))
            For i As Integer = 0 To vData.Rows.Count - 1
                vData.Rows(i)("Chon") = False
            Next
            Dim mView As DataView = vData.DefaultView
            mView.Sort = "SBD"
            mView.RowFilter = "1=1"
            ' When the year has no candidates, the grid's data source is left unchanged, so the
            ' previous list stays on screen.
            If mView.Count > 0 Then
                ' 0 shows all, 1 those admitted, 2 those admitted without a class, and 3
                ' those not yet admitted.
                Select Case cboHien_thi_theo.SelectedIndex
                    Case 0
                        grcDanhSachSinhVien.DataSource = mView
                        grvDanhSachSinhVien.ViewCaption = "DANH SÁCH SINH VIÊN NHẬP HỌC: " & mView.Count.ToString
                    Case 1
                        mView.RowFilter = "Da_nhap_truong = True"
                        grcDanhSachSinhVien.DataSource = mView
                        grvDanhSachSinhVien.ViewCaption = "DANH SÁCH SINH VIÊN NHẬP HỌC: " & mView.Count.ToString
                    Case 2
                        mView.RowFilter = "Da_nhap_truong = True AND Da_phan_lop = False"
                        grcDanhSachSinhVien.DataSource = mView
                        grvDanhSachSinhVien.ViewCaption = "DANH SÁCH SINH VIÊN NHẬP HỌC: " & mView.Count.ToString
                    Case 3
                        mView.RowFilter = "Da_nhap_truong = False"
                        grcDanhSachSinhVien.DataSource = mView
                        grvDanhSachSinhVien.ViewCaption = "DANH SÁCH SINH VIÊN NHẬP HỌC: " & mView.Count.ToString
                End Select
            End If

        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", System.Drawing.ContentAlignment.MiddleCenter)
        End Try

    End Sub

    Private Sub cmdRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRefresh.Click
        ' Refresh reruns the year-change handler, reloading the list with the current year.
        cmbNam_nhap_hoc_SelectedIndexChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Undoes the focused candidate's registration. It clears the admission fields and removes
    ''' every submitted document with the one-argument Delete_HoSoNop. If a class is stored, it also
    ''' removes the class membership.
    ''' </summary>
    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        If grvDanhSachSinhVien.GetFocusedDataRow Is Nothing Then Exit Sub

        ' Da_nhap_truong compared with 0 means a candidate never admitted is refused before any
        ' confirmation is asked.
        If grvDanhSachSinhVien.GetRowCellValue(grvDanhSachSinhVien.FocusedRowHandle, "Da_nhap_truong") = 0 Then
            Thongbao("Sinh viên này chưa đăng ký gọi nhập học !", MsgBoxStyle.Information, "Thông báo", System.Drawing.ContentAlignment.MiddleCenter)
            Exit Sub
        End If
        If Thongbao("Bạn có muốn xóa đăng ký của sinh viên không ?", MsgBoxStyle.YesNo, "Thông báo", System.Drawing.ContentAlignment.MiddleCenter) = MsgBoxResult.No Then Exit Sub

        Dim vID_sv, vID_lop As Integer

        vID_sv = grvDanhSachSinhVien.GetRowCellValue(grvDanhSachSinhVien.FocusedRowHandle, "ID_sv")
        Dim objGoiNhapHoc As New ESS.Entity.Entity.GoiNhapHoc
        Dim obj As New GoiNhapHoc_New_BLL

        objGoiNhapHoc.ID_sv = vID_sv
        objGoiNhapHoc.Dang_ky_hoc = 0
        objGoiNhapHoc.Da_nhap_truong = False
        objGoiNhapHoc.UserID_tiep_nhan = 0
        objGoiNhapHoc.UserName_tiep_nhan = ""
        objGoiNhapHoc.Lop = ""

        obj.UpdateDangKyHoc(objGoiNhapHoc, vID_sv)
        obj.Delete_HoSoNop(vID_sv)

        ' ID_lop is read as text so that a DBNull, which gives an empty string, skips
        ' Delete_DanhSach.
        If grvDanhSachSinhVien.GetRowCellValue(grvDanhSachSinhVien.FocusedRowHandle, "ID_lop").ToString <> "" Then
            vID_lop = grvDanhSachSinhVien.GetRowCellValue(grvDanhSachSinhVien.FocusedRowHandle, "ID_lop")
            obj.Delete_DanhSach(vID_sv, vID_lop)
        End If

        Thongbao("Hủy đăng kỳ học thành công !", MsgBoxStyle.Information, "Thông báo", System.Drawing.ContentAlignment.MiddleCenter)
        cmbNam_nhap_hoc_SelectedIndexChanged(sender, e)

    End Sub

    ''' <summary>
    ''' Deletes every candidate whose Chon box is ticked, asking for confirmation once per row and
    ''' again for candidates already admitted. Admitted candidates also lose their submitted
    ''' documents.
    ''' </summary>
    Private Sub cmdDelete_SV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete_SV.Click
        Try
            If loader = False Then Return
            Dim vData As DataView
            vData = grvDanhSachSinhVien.DataSource
            Dim obj As New GoiNhapHoc_New_BLL
            Dim Da_Xoa As Boolean = False
            For i As Integer = 0 To vData.Count - 1
                If vData(i)("Chon") = True Then
                    ' Answering No to either prompt leaves the handler at once. Rows deleted
                    ' earlier in the loop stay deleted, and the list is not reloaded.
                    If Thongbao("Bạn có chắc chắn xóa sinh viên này không ?", MsgBoxStyle.YesNo, "Thông báo", System.Drawing.ContentAlignment.MiddleCenter) = MsgBoxResult.No Then Exit Sub
                    If vData(i)("Da_nhap_truong") Then
                        If Thongbao("Sinh viên này đã đăng ký nhập học, bạn chắc chắn xóa sinh viên này không ?", MsgBoxStyle.YesNo, "Thông báo", System.Drawing.ContentAlignment.MiddleCenter) = MsgBoxResult.No Then Exit Sub
                        obj.DeleteSinhVienDangKyHoc(CInt(vData(i)("ID_sv").ToString))
                        obj.Delete_HoSoNop(CInt(vData(i)("ID_sv").ToString))
                    Else
                        obj.DeleteSinhVienDangKyHoc(CInt(vData(i)("ID_sv").ToString))
                    End If
                    Da_Xoa = True
                End If
            Next

            ' Da_Xoa stays False only when no row was ticked. That case shows a prompt to pick a
            ' candidate instead of reloading the list.
            If Da_Xoa = False Then
                Thongbao("Bạn hãy chọn sinh viên nhập học để xóa", MsgBoxStyle.Information, "Thông báo", System.Drawing.ContentAlignment.MiddleCenter)
            Else
                Thongbao("Xóa sinh viên nhập học thành công", MsgBoxStyle.Information, "Thông báo", System.Drawing.ContentAlignment.MiddleCenter)
                cmbNam_nhap_hoc_SelectedIndexChanged(sender, e)
            End If
        Catch ex As Exception
            Thongbao("Lỗi xóa sinh viên nhập học, thông tin lỗi: " & ex.Message, MsgBoxStyle.Exclamation, "Thông báo", System.Drawing.ContentAlignment.MiddleCenter)
        End Try
    End Sub

End Class
