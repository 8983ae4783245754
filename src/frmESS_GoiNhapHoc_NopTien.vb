' Manages enrollment-fee collection for the students listed under one admission year. The year
' combo drives LoadData, which fills the student grid, and moving focus in that grid loads the
' focused student's fee items into the second grid. Saving turns the ticked fee rows into one
' receipt with detail lines, replacing any receipt the student already had, and can print the
' admission slips straight away. Deleting undoes one student's registration and removes the
' receipt, while bulk deletion acts on every student ticked in the ChonSV column. The loader flag
' stays False until form load finishes, so the handlers it guards do nothing while controls are
' being filled.
Imports System.Data.DataView
Imports System.Data.DataTable
Imports C1.Win.C1FlexGrid
Imports System.Data.OleDb
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraReports.UI

Public Class frmESS_GoiNhapHoc_NopTien
    ''' <summary>
    ''' Current student list, sorted by SBD and bound to grcDanhSach; LoadData rebuilds it each
    ''' time.
    ''' </summary>
    Dim dv As New DataView
    Dim cls As New ESS.BLL.BLL.DanhMuc_BLL
    Dim loader As Boolean = False

    ''' <summary>
    ''' LoadData replaces this instance each time it runs. cmdDelete_SV_Click uses it, while save,
    ''' delete and print create their own local BLL objects.
    ''' </summary>
    Dim obj As ESS.BLL.BLL.GoiNhapHoc_BLL
    Dim mNguoi_nhap_hoc As String = gobjUser.FullName

#Region "Form load, Cursor, return, escape"
    Private Sub frmESS_GoiNhapHoc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dtpNgay_nhap_hoc.Checked = True
        ' The default admission date comes from the server clock, not the local one.
        dtpNgay_nhap_hoc.Value = cls.GetDateServer
        Add_Nam(cmbNam_nhap_hoc)
        ' LoadData is called directly because loader is still False, so the year combo's change
        ' handler would skip it.
        LoadData()
        dtpNgay_nhap_hoc.Checked = True
        SetQuyenTruyCap(cmdSave, Nothing, Nothing, cmdDelete)


        ' Set last, so that grid binding and combo filling during load do not trigger fee reloads
        ' or list reloads.
        loader = True
    End Sub
    ''' <summary>
    ''' Exits on a blank year and leaves the previous list in place. For example, 125 rows give a
    ''' caption ending in ": 125" and set lblSo_sv to "125".
    ''' </summary>
    Private Sub LoadData()
        If cmbNam_nhap_hoc.Text = "" Then Exit Sub
        'lay la sinh vien dang nhap hoc theo nam_hoc
        obj = New ESS.BLL.BLL.GoiNhapHoc_BLL

        dv = obj.Load_HoSoSinhVien(CInt(cmbNam_nhap_hoc.Text)).DefaultView
        dv.Sort = "SBD"


        grcDanhSach.DataSource = dv
        If dv.Count > 0 Then grvDanhSach.RefreshRow(0)
        grvDanhSach.ViewCaption = "DANH SÁCH SINH VIÊN ĐÃ NHẬP HỌC: " & dv.Count.ToString
        lblSo_sv.Text = CStr(dv.Count)
    End Sub
    Private Sub frmESS_GoiNhapHoc_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        Dim mBrush As Brush
        ' A 90-degree angle draws the gradient from top to bottom, running from gBgColor1 to
        ' gBgColor2 across the whole form size. The brush is disposed after every paint.
        mBrush = New System.Drawing.Drawing2D.LinearGradientBrush(New Rectangle(0, 0, Me.Width, Me.Height), gBgColor1, gBgColor2, 90.0!)
        e.Graphics.FillRectangle(mBrush, 0, 0, Me.Width, Me.Height)
        mBrush.Dispose()
    End Sub

    Private Sub frmESS_GoiNhapHoc_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Delete Then
            HandleCombo_Delkey(Me)
        End If
    End Sub
#End Region
#Region "Cac ham xu ly nguyen tu"

    ''' <summary>
    ''' Needs a focused student whose Da_nhap_truong is true and a checked admission date. It writes
    ''' a new receipt built from the ticked fee rows, after deleting the student's previous receipt.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        If grvDanhSach.GetFocusedDataRow Is Nothing Then Exit Sub
        ' The flag is read as text, so CBool receives "True" or "False".
        If CBool(grvDanhSach.GetFocusedDataRow("Da_nhap_truong").ToString) = False Then
            ThongBao("Sinh viên chưa nộp hồ sơ đăng ký nhập trường", vbInformation + vbOKOnly, "Thông báo", System.Drawing.ContentAlignment.MiddleCenter)
            Exit Sub
        End If
        If Not CheckInputData() Then Exit Sub
        Dim ID_sv As Integer = 0
        ID_sv = grvDanhSach.GetFocusedDataRow("ID_sv")
        Dim Nam_hoc As String = ""
        If dtpNgay_nhap_hoc.Checked Then
            ' The + binds tighter than &, so a date in 2014 gives "2014-2015" rather than joining
            ' "1" onto the text.
            Nam_hoc = Year(dtpNgay_nhap_hoc.Value) & "-" & Year(dtpNgay_nhap_hoc.Value) + 1
        Else
            Nam_hoc = Year(Now) & "-" & Year(Now) + 1
        End If

        Dim obj As New ESS.BLL.BLL.GoiNhapHoc_BLL(Nam_hoc, ID_sv, CInt(cmbNam_nhap_hoc.Text))


        'Lay thong tin bien lai thu neu co
        Dim mID_bien_lai As Integer = 0
        ' Looks up the student's existing receipt so it can be removed before the new one is
        ' written.
        mID_bien_lai = obj.GetID_bien_lai(ID_sv)
        Dim temp As New ESS.Entity.Entity.BienLaiThu
        temp.ID_sv = ID_sv
        ' Every admission receipt is fixed to semester 1, collection round 1, attempt 1.
        temp.Hoc_ky = 1
        temp.Nam_hoc = Nam_hoc
        temp.Dot_thu = 1
        temp.Lan_thu = 1
        temp.Ngay_thu = dtpNgay_nhap_hoc.Value
        temp.Noi_dung = "Thu khi nhập học"

        Dim dv As New DataView
        dv = CType(grvKhoanNop.DataSource, DataView)
        Dim mTongTien As Double
        ' Only rows with Chon ticked count. For example, ticked amounts of 500000 and 1200000 give
        ' a total of 1700000.
        For i As Integer = 0 To dv.Count - 1
            If CBool(dv.Item(i).Item("Chon")) = True Then
                mTongTien = mTongTien + dv.Item(i).Item("So_tien")
            End If
        Next
        ' CInt rounds the Double total to a whole number.
        temp.So_tien = CInt(mTongTien)
        temp.Nguoi_thu = gobjUser.UserName
        temp.Ngoai_te = "VNĐ"
        temp.Thu_chi = True

        Dim obj_BienLai As New ESS.BLL.BLL.BienLaiThu_BLL

        ' The old header and its details are deleted first, so saving twice replaces the receipt
        ' instead of adding a second one.
        obj_BienLai.Delete_BienLaiThu(mID_bien_lai)
        obj_BienLai.Delete_BienLaiThuChiTiet_IDBienLai(mID_bien_lai)
        ' The new receipt id is returned here and links every detail row inserted below.
        Dim id_bien_lai As Integer = obj_BienLai.Insert_BienLaiThu(temp)

        Dim mdv As New DataView
        mdv = CType(grvKhoanNop.DataSource, DataView)
        ' Walks the same ticked rows as the total, adding one detail line per fee item.
        For i As Integer = 0 To mdv.Count - 1
            If CBool(mdv.Item(i).Item("Chon")) = True Then
                Dim temp_BienLaiChiTiet As New ESS.Entity.Entity.BienLaiThuChiTiet
                temp_BienLaiChiTiet.ID_bien_lai = id_bien_lai
                temp_BienLaiChiTiet.ID_thu_chi = CInt(mdv(i)("ID_thu_chi"))
                temp_BienLaiChiTiet.So_tien = CInt(mdv(i)("So_tien"))
                obj_BienLai.Insert_BienLaiThuChiTiet(temp_BienLaiChiTiet)
            End If
        Next

        ThongBao("Bạn đã đăng ký thành công !", vbInformation + vbOKOnly, "Thông báo", System.Drawing.ContentAlignment.MiddleCenter)
        ' Neu yeu cau in phieu thi in phieu
        If chkIn_phieu.Checked = True Then cmdPrint1_Click(Nothing, Nothing)

        ' Reloads the list for the selected year so the grid shows the saved state.
        cmbNam_nhap_hoc_SelectedIndexChanged(sender, e)
    End Sub

    ''' <summary>
    ''' After confirmation, clears the student's registration and deletes the receipt and its
    ''' details. Students who already have a class are refused.
    ''' </summary>
    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        If grvDanhSach.GetFocusedDataRow Is Nothing Then Exit Sub
        If ThongBao("Bạn có muốn xóa đăng ký của sinh viên không ?", Microsoft.VisualBasic.MsgBoxStyle.YesNo, "Thông báo", System.Drawing.ContentAlignment.MiddleCenter) = MsgBoxResult.No Then Exit Sub

        ' An ID_lop above zero means the student is already placed in a class.
        If grvDanhSach.GetFocusedDataRow("ID_lop") > 0 Then
            Call ThongBao("Sinh viên này đã phân lớp rồi bạn không thể xóa thông tin gọi nhập học !", vbInformation + vbOKOnly, "Thông báo", System.Drawing.ContentAlignment.MiddleCenter)
            Exit Sub
        End If
        Dim ID_sv As Integer = grvDanhSach.GetFocusedDataRow("ID_sv")
        Dim obj As New ESS.BLL.BLL.GoiNhapHoc_BLL(0, 0)
        Dim obj_HoSoNop As New ESS.BLL.BLL.HoSoNop_BLL

        Dim temp As New ESS.Entity.Entity.GoiNhapHoc
        temp.ID_sv = ID_sv
        temp.Dang_ky_hoc = 0
        temp.UserID_tiep_nhan = 0
        temp.UserName_tiep_nhan = ""
        ' The database is updated first, then the focused row is edited to match, so the grid
        ' shows the change without reloading.
        obj.UpdateDangKyHoc(temp)
        grvDanhSach.GetFocusedDataRow("Dang_ky_hoc") = 0
        grvDanhSach.GetFocusedDataRow("Nam_hoc") = ""
        grvDanhSach.GetFocusedDataRow("UserName_tiep_nhan") = ""
        grvDanhSach.RefreshData()

        'Xoa thong tin nop tien
        Dim obj_BienLai As New ESS.BLL.BLL.BienLaiThu_BLL
        Dim mID_bien_lai As Integer = 0
        ' The receipt is found by student, then its details are deleted before its header.
        mID_bien_lai = obj.GetID_bien_lai(ID_sv)
        Dim obj_Biên_Lai As New ESS.BLL.BLL.BienLaiThu_BLL(mID_bien_lai)
        Dim db As DataTable = obj_Biên_Lai.Load_BienLaiThu(mID_bien_lai)
        obj_BienLai.Delete_BienLaiThuChiTiet_IDBienLai(mID_bien_lai)
        obj_BienLai.Delete_BienLaiThu(mID_bien_lai)
        Dim Nam_hoc As String = ""
        If dtpNgay_nhap_hoc.Checked Then
            Nam_hoc = Year(dtpNgay_nhap_hoc.Value) & "-" & Year(dtpNgay_nhap_hoc.Value) + 1
        Else
            Nam_hoc = Year(Now) & "-" & Year(Now) + 1
        End If
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Copies the checkbox state into Chon on every fee row, so unchecking clears them all. Errors
    ''' are shown rather than raised.
    ''' </summary>
    Private Sub chkAll2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkAll2.CheckedChanged
        Try
            Dim dv As New DataView
            dv = CType(grvKhoanNop.DataSource, DataView)
            If dv.Count <= 0 Then Exit Sub
            For i As Integer = 0 To dv.Count - 1
                dv.Item(i).Item("Chon") = chkAll2.Checked
            Next
            grcKhoanNop.DataSource = dv
        Catch ex As Exception
            ThongBao(ex.Message, vbInformation + vbOKOnly, "Thông báo", System.Drawing.ContentAlignment.MiddleCenter)
        End Try

    End Sub

#End Region
    ''' <summary>
    ''' Syncs the date picker with the focused student's Ngay_nhap_hoc and returns that student's
    ''' fee items sorted by ID_thu_chi. Errors go back to the caller.
    ''' </summary>
    Private Function LoadKhoanNop() As DataView
        Try
            Dim ID_sv As Integer = grvDanhSach.GetFocusedDataRow("ID_sv")

            ' A blank date leaves the picker unchecked, so Nam_hoc uses the current year instead;
            ' in 2015 that gives "2015-2016".
            If grvDanhSach.GetFocusedDataRow("Ngay_nhap_hoc").ToString <> "" Then
                dtpNgay_nhap_hoc.Checked = True
                dtpNgay_nhap_hoc.Value = grvDanhSach.GetFocusedDataRow("Ngay_nhap_hoc")
            Else
                dtpNgay_nhap_hoc.Checked = False
            End If
            Dim Nam_hoc As String = ""
            If dtpNgay_nhap_hoc.Checked Then
                Nam_hoc = Year(dtpNgay_nhap_hoc.Value) & "-" & Year(dtpNgay_nhap_hoc.Value) + 1
            Else
                Nam_hoc = Year(Now) & "-" & Year(Now) + 1
            End If
            Dim obj As New ESS.BLL.BLL.GoiNhapHoc_BLL(Nam_hoc, ID_sv, CInt(cmbNam_nhap_hoc.Text))
            Dim dv As DataView = obj.KhoanNop(ID_sv).DefaultView
            dv.Sort = "ID_thu_chi"
            Return dv
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' The only rule is that the admission date must be checked. On failure it marks the picker,
    ''' beeps, shows a message and moves focus there.
    ''' </summary>
    Private Function CheckInputData() As Boolean
        Dim objInvalidItem As Control = Nothing
        ' Disposing the provider clears error marks left by an earlier attempt.
        If ErrorProvider1 IsNot Nothing Then ErrorProvider1.Dispose()

        If dtpNgay_nhap_hoc.Checked = False Then
            SetErrPro(dtpNgay_nhap_hoc, ErrorProvider1, "Bạn hãy chọn ngày nhập học !", ErrorIconAlignment.MiddleLeft)
            ' Keeps the first invalid control so focus goes there.
            If objInvalidItem Is Nothing Then objInvalidItem = dtpNgay_nhap_hoc
        End If
        If objInvalidItem IsNot Nothing Then
            Beep()
            ThongBao("Hãy nhập lại các thông tin trong hộp có dấu đỏ bên cạnh", MsgBoxStyle.Critical, "Thông báo", System.Drawing.ContentAlignment.MiddleCenter)
            objInvalidItem.Focus()
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Copies the radio state into ChonSV on every student row; these marks are what
    ''' cmdDelete_SV_Click acts on.
    ''' </summary>
    Private Sub optAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optAll.CheckedChanged
        Dim dv As DataView = grvDanhSach.DataSource
        If dv IsNot Nothing Then
            For i As Integer = 0 To dv.Count - 1
                dv(i)("ChonSV") = optAll.Checked
            Next
        End If


    End Sub


    ''' <summary>
    ''' Prints the admission slip for the focused student. It uses the ticked fee rows and the
    ''' document types for the selected year, and refuses students without Da_nhap_truong or years
    ''' with no documents.
    ''' </summary>
    Private Sub cmdPrint1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint1.Click
        Try
            Dim obj As New ESS.BLL.BLL.GoiNhapHoc_New_BLL()
            Dim ID_sv As Integer
            ID_sv = grvDanhSach.GetRowCellValue(CInt(grvDanhSach.FocusedRowHandle), "ID_sv")

            Dim dv As DataView = obj.InPhieu_NhapTruong(CStr(ID_sv)).DefaultView
            ' The flag's text is converted implicitly to Boolean, as in the save handler.
            Dim b As Boolean = grvDanhSach.GetFocusedDataRow("Da_nhap_truong").ToString
            If b = False Then
                ThongBao("Sinh viên chưa nộp hồ sơ đăng ký nhập trường", vbInformation + vbOKOnly, "Thông báo", System.Drawing.ContentAlignment.MiddleCenter)
                Exit Sub
            End If
            'Them thong tin in giay bao nhap hoc 2014
            Dim db2 As New DataTable
            db2.Columns.Add("Ten_thu_chi")
            db2.Columns.Add("So_tien", GetType(String))
            db2.Columns.Add("Khoan_thu_khac_nhap_hoc", GetType(Boolean))
            Dim row2 As DataRow
            Dim dta2 As DataView = CType(grvKhoanNop.DataSource, DataView)
            For i As Integer = 0 To dta2.Count - 1
                If CBool(dta2(i)("Chon")) = True Then
                    row2 = db2.NewRow
                    row2("Ten_thu_chi") = dta2(i)("Ten_thu_chi")
                    ' Amounts are grouped for display; 1700000 becomes "1,700,000", and 0 becomes
                    ' an empty string because # digits are optional.
                    row2("So_tien") = Format(CInt(dta2(i)("So_tien")), "###,###")
                    row2("Khoan_thu_khac_nhap_hoc") = dta2(i)("Khoan_thu_khac_nhap_hoc")
                    db2.Rows.Add(row2)
                End If
            Next


            Dim db3 As New DataTable
            db3.Columns.Add("Ten_giay_to")
            ' The document list depends only on the admission year, not on the student.
            Dim dta3 As DataView = obj.Load_CacLoai_GiayTo(CInt(cmbNam_nhap_hoc.Text)).DefaultView
            Dim row3 As DataRow
            If dta3.Count > 0 Then
                For i As Integer = 0 To dta3.Count - 1
                    row3 = db3.NewRow
                    row3("Ten_giay_to") = dta3(i)("Ten_giay_to")
                    db3.Rows.Add(row3)
                Next
            Else
                ThongBao("Sinh viên chưa nộp giấy tờ nào - không thể in phiếu", vbInformation + vbOKOnly, "Thông báo", System.Drawing.ContentAlignment.MiddleCenter)
                Exit Sub
            End If
            'End giay bao nhap hoc 2014

            If chkIn_phieu.Checked = True Then
                ' When chkIn_phieu is ticked, each report is sent to the printer twice. Otherwise
                ' each one goes through PrintXtraReport once.
                Dim rptMoi As New rpt_GiayGoiNhapHoc_TaiChinh(dv, db2, db3)
                Hide_PrintXtraReport(rptMoi)
                rptMoi.Print()
                rptMoi.Print()

                'In phieu cac khoan thu khac
                Dim rptMoi2 As New rpt_GiayGoiNhapHoc_TaiChinh_KhoanKhac_2014(dv, db2, db3)
                Hide_PrintXtraReport(rptMoi2)
                rptMoi2.Print()
                rptMoi2.Print()

                Me.Cursor = Cursors.Default
            Else
                Dim rptMoi As New rpt_GiayGoiNhapHoc_TaiChinh(dv, db2, db3)
                PrintXtraReport(rptMoi)

                Dim rptMoi2 As New rpt_GiayGoiNhapHoc_TaiChinh_KhoanKhac_2014(dv, db2, db3)
                PrintXtraReport(rptMoi2)
            End If
            Me.Cursor = Cursors.Default

            ' Reloads the student list after printing.
            cmdRefresh_Click(Nothing, Nothing)
        Catch ex As Exception
            ThongBao(ex.Message, vbInformation + vbOKOnly, "Thông báo", System.Drawing.ContentAlignment.MiddleCenter)
        End Try
    End Sub


    ''' <summary>
    ''' Builds a table from the whole student list and opens it as the RpDanhSachNhapHoc report. The
    ''' cursor is restored on both success and error.
    ''' </summary>
    Private Sub cmdPrint2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint2.Click
        Try

            Dim dv As New DataView
            dv = CType(grvDanhSach.DataSource, DataView)
            If dv.Count = 0 Then Exit Sub
            Me.Cursor = Cursors.WaitCursor
            ' dv is the grid's own view, so this sort also reorders the on-screen list.
            dv.Sort = "SBD"
            Dim db As New DataTable
            db.Columns.Add("SBD")
            db.Columns.Add("Ho_ten")
            db.Columns.Add("Ngay_sinh", GetType(DateTime))
            db.Columns.Add("Tong_diem")
            db.Columns.Add("Ngay_nhap_hoc", GetType(DateTime))
            db.Columns.Add("Dang_ky_hoc")
            db.Columns.Add("UserName_tiep_nhan")

            Dim row As DataRow

            For i As Integer = 0 To dv.Count - 1
                row = db.NewRow
                ' The registration flag becomes a "V" mark in the report, or blank.
                If dv.Item(i).Item("Dang_ky_hoc") = True Then
                    row("Dang_ky_hoc") = "V"
                Else
                    row("Dang_ky_hoc") = ""
                End If

                row("SBD") = dv(i)("SBD")
                row("Ho_ten") = dv(i)("Ho_ten")
                row("Ngay_sinh") = dv(i)("Ngay_sinh")
                row("Tong_diem") = dv(i)("Tong_diem")
                row("Ngay_nhap_hoc") = dv(i)("Ngay_nhap_hoc")
                row("UserName_tiep_nhan") = dv(i)("UserName_tiep_nhan")
                db.Rows.Add(row)

            Next
            Dim f As New frmESS_ReportView
            f.ShowDialog("RpDanhSachNhapHoc", db, "", "", "", "")
            f.Dispose()

            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            ThongBao(ex.Message, vbInformation + vbOKOnly, "Thông báo", System.Drawing.ContentAlignment.MiddleCenter)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the registration and submitted documents of every student ticked in ChonSV, then
    ''' reloads the list. If an error stops the loop, deletions already done stay in place.
    ''' </summary>
    Private Sub cmdDelete_SV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete_SV.Click
        Try
            If loader = False Then Exit Sub
            Dim dv As DataView = grvDanhSach.DataSource
            Dim obj_HoSoNop As New ESS.BLL.BLL.HoSoNop_BLL
            Dim blcheck As Boolean = False
            For i As Integer = 0 To dv.Count - 1
                ' DataTable column lookup falls back to a case-insensitive match, so "ChonSv"
                ' reads the ChonSV column set by optAll.
                If CBool(dv(i)("ChonSv")) = True Then
                    obj.DeleteSinhVienDangKyHoc(CInt(dv(i)("ID_sv").ToString))
                    obj_HoSoNop.Delete_HoSoNop(CInt(dv(i)("ID_sv").ToString))
                    blcheck = True
                End If
            Next

            If blcheck = False Then
                ThongBao("Bạn hãy chọn sinh viên nhập học để xóa", vbInformation + vbOKOnly, "Thông báo", System.Drawing.ContentAlignment.MiddleCenter)
            Else
                ThongBao("Xóa sinh viên nhập học thành công", vbInformation + vbOKOnly, "Thông báo", System.Drawing.ContentAlignment.MiddleCenter)
                LoadData()
            End If


        Catch ex As Exception
            ThongBao("Lỗi xóa sinh viên nhập học, thông tin lỗi: " & ex.Message, MsgBoxStyle.Exclamation, "Thông báo", System.Drawing.ContentAlignment.MiddleCenter)
        End Try
    End Sub

    ''' <summary>
    ''' Focus changes reload the fee grid. An error here, including one rethrown from LoadKhoanNop,
    ''' is shown and empties the fee grid, so no fees of the previous student stay to be saved.
    ''' </summary>
    Private Sub grvDanhSach_SelectionChanged(ByVal sender As Object, ByVal e As DevExpress.Data.SelectionChangedEventArgs) Handles grvDanhSach.SelectionChanged
        Try
            If loader = False Then Exit Sub

            If grvDanhSach.GetFocusedDataRow Is Nothing Then Exit Sub
            grcKhoanNop.DataSource = LoadKhoanNop()
            ' Students not yet registered default to today's date, overriding what LoadKhoanNop
            ' set.
            If grvDanhSach.GetFocusedDataRow("Dang_ky_hoc") = False Then
                dtpNgay_nhap_hoc.Checked = True
                dtpNgay_nhap_hoc.Value = Now.Date
            End If

        Catch ex As Exception
            grcKhoanNop.DataSource = Nothing
            ThongBao(ex.Message, vbInformation + vbOKOnly, "Thông báo", System.Drawing.ContentAlignment.MiddleCenter)
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the list through the year handler, so it does nothing while loader is False or the
    ''' year is blank.
    ''' </summary>
    Private Sub cmdRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRefresh.Click
        cmbNam_nhap_hoc_SelectedIndexChanged(sender, e)
    End Sub


    ''' <summary>
    ''' Opens the fee-type form modally and disposes it after it closes.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Dim frm As New frmESS_LoaiThuChi
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    ''' <summary>
    ''' Any error while loading is swallowed silently, and the grid keeps its previous contents.
    ''' </summary>
    Private Sub cmbNam_nhap_hoc_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbNam_nhap_hoc.SelectedIndexChanged
        Try
            If loader = False Or cmbNam_nhap_hoc.Text.Trim = "" Then Exit Sub
            LoadData()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Opens the admission-fee summary form modally and disposes it after it closes.
    ''' </summary>
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        Dim frm As New frmESS_TongHopCacKhoanNop_NhapHoc
        frm.ShowDialog()
        frm.Dispose()
    End Sub
End Class
