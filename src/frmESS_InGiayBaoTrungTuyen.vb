Imports ESS.BLL.BLL
Imports ESS.Entity.Entity
Imports ESS.DAL
Imports ESS.Machine

Public Class frmESS_InGiayBaoTrungTuyen
    Dim cls As New DanhMuc_BLL
    Dim dv As New DataView
    Dim loader As Boolean = False
    Private obj As GoiNhapHoc_New_BLL

    Private clsLop As New Lop_BLL(gobjUser.dsID_lop, -1, -1, 1)
    ''' <summary>
    ''' The four fee tables are read once, when the form is created. They are re-read only after
    ''' their editing dialogs close.
    ''' </summary>
    Dim mdtHocPhi_KhuVuc As DataTable = UDB.SelectTable("Select * FROM STU_HocPhiNhapHoc_KhuVuc")
    Dim mdtHocPhi_DoiTuong As DataTable = UDB.SelectTable("Select * FROM STU_HocPhiNhapHoc_DoiTuong")
    Dim mdtHocPhi_ChuyenNganh As DataTable = UDB.SelectTable("Select * FROM STU_HocPhiNhapHoc_ChuyenNganh")
    Dim mdtHocPhi_TrinhDo As DataTable = UDB.SelectTable("Select * FROM STU_HocPhiNhapHoc_TrinhDoTN")


    Private Sub frmESS_InGiayBaoTrungTuyen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Add_Nam(cboNam_nhap_hoc)
        LoadCombox()
        LoadData()
        loader = True
    End Sub
    Private Sub LoadCombox()
        FillCombo(cboTen_he, UDB.SelectTable("Select ID_he , Ten_he FROM STU_He ORDER BY Sap_xep"))
    End Sub

    Private Sub LoadData()
        Try
            obj = New GoiNhapHoc_New_BLL
            Dim dt As DataTable = obj.Load_DanhSach_InGiayBao(cboNam_nhap_hoc.Text, CInt(cboTen_he.SelectedValue))
            ' Chon exists only in this in-memory table. Every row starts unticked, and the print
            ' filters select on it.
            dt.Columns.Add("Chon", GetType(Boolean))

            For n As Integer = 0 To dt.Rows.Count - 1
                dt.Rows(n)("Chon") = False
            Next

            dv = dt.DefaultView
            grcDanhSachSinhVien.DataSource = dv

            If dv.Count > 0 Then
                grvDanhSachSinhVien.RefreshRow(0)
            End If
            grvDanhSachSinhVien.ViewCaption = "DANH SÁCH SINH VIÊN NHẬP HỌC: " & (dv.Count).ToString

        Catch ex As Exception
            Thongbao(ex.Message, vbInformation, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub
    Private Sub cboNam_nhap_hoc_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboNam_nhap_hoc.SelectedIndexChanged, cboTen_he.SelectedIndexChanged
        LoadData()
    End Sub
    Private Sub cbChon_tat_ca_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbChon_tat_ca.CheckedChanged
        ' Ticks or unticks only the rows GetFilteredDataView returns, not necessarily every loaded
        ' row.
        Dim dv As DataView = GetFilteredDataView(grcDanhSachSinhVien)
        If Not dv Is Nothing Then
            For n As Integer = 0 To dv.Count - 1
                dv(n).Item("Chon") = cbChon_tat_ca.Checked
            Next
        End If
    End Sub
    Private Sub grvDanhSachSinhVien_ColumnFilterChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grvDanhSachSinhVien.ColumnFilterChanged
        ' DataRowCount counts rows after the column filter. The caption in LoadData counts all
        ' loaded rows.
        grvDanhSachSinhVien.ViewCaption = "DANH SÁCH SINH VIÊN NHẬP HỌC: " & grvDanhSachSinhVien.DataRowCount
    End Sub

    Private Sub cmdRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRefresh.Click
        LoadData()
    End Sub

    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        Dim frm As New frmDangKyTuyenSinh
        frm.ShowDialog()
        frm.Dispose()
        ' Reloads after the dialog closes so a new registration shows in the list.
        LoadData()
    End Sub

    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        If grvDanhSachSinhVien.GetFocusedDataRow Is Nothing Then
            Exit Sub
        End If
        ' Da_nhap_truong of 0 means no registration, so there is nothing to cancel.
        If grvDanhSachSinhVien.GetRowCellValue(grvDanhSachSinhVien.FocusedRowHandle, "Da_nhap_truong") = 0 Then
            Thongbao("Sinh viên này chưa đăng ký gọi nhập học !", vbInformation, "Thông báo", ContentAlignment.MiddleCenter)
            Exit Sub
        Else
            If Thongbao("Bạn có muốn xóa đăng ký của sinh viên không ?", vbYesNo, "Thông báo", ContentAlignment.MiddleCenter) = vbNo Then
                Exit Sub
            Else
                ' Clears the registration fields on the student record first, then deletes the
                ' submitted-documents record for the same ID_sv.
                Dim ID_sv As Integer = grvDanhSachSinhVien.GetRowCellValue(grvDanhSachSinhVien.FocusedRowHandle, "ID_sv")
                Dim obj_Ent As New GoiNhapHoc

                Dim obj As New GoiNhapHoc_New_BLL
                obj_Ent.ID_sv = ID_sv
                obj_Ent.Dang_ky_hoc = 0
                obj_Ent.Da_nhap_truong = False
                obj_Ent.UserID_tiep_nhan = 0
                obj_Ent.UserName_tiep_nhan = ""
                obj_Ent.Lop = ""
                obj_Ent.Nganh_tuyen_sinh = ""


                obj.UpdateDangKyHoc(obj_Ent, ID_sv)
                obj.Delete_HoSoNop(ID_sv)

                Thongbao("Hủy đăng kỳ học thành công !", vbInformation, "Thông báo", ContentAlignment.MiddleCenter)
                LoadData()
            End If
        End If
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        Me.Cursor = Cursors.WaitCursor
        Try
            If Not grvDanhSachSinhVien.DataSource Is Nothing Then
                Dim exp As New ExportCommon
                Dim FileName As String = ""
                exp.ExportFromDevGridViewToExcel(grvDanhSachSinhVien, Nothing, 1, 1, "Arial", 10)
            Else
                Thongbao("Chưa có dữ liệu !", vbInformation, "Thông báo", ContentAlignment.MiddleCenter)
            End If
        Catch ex As Exception
            Thongbao(ex.Message, vbInformation, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub cmdDelete_SV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete_SV.Click
        Try
            ' Nothing is deleted unless loader is True.
            If Not loader Then
                Exit Sub
            End If
            Dim dv As DataView = grvDanhSachSinhVien.DataSource
            Dim dks_DK As New GoiNhapHoc_New_BLL

            Dim isDeleted As Boolean = False

            ' Asks once for each ticked row. Answering No stops the loop, and rows already deleted
            ' stay deleted.
            For i As Integer = 0 To dv.Count - 1
                If dv(i).Item("Chon") = True Then
                    If Thongbao("Bạn có chắc chắn xóa sinh viên này không ?", vbYesNo, "Thông báo", ContentAlignment.MiddleCenter) = vbNo Then
                        Exit Sub
                    End If

                    dks_DK.DeleteSinhVienDangKyHoc(dv(i).Item("ID_sv").ToString)
                    isDeleted = True
                End If
            Next

            If Not isDeleted Then
                Thongbao("Bạn hãy chọn sinh viên nhập học để xóa", vbInformation, "Thông báo", ContentAlignment.MiddleCenter)
            Else
                Thongbao("Xóa sinh viên nhập học thành công", vbInformation, "Thông báo", ContentAlignment.MiddleCenter)
                ' Re-runs the Load handler, so the year and level combos are refilled before the
                ' list reloads.
                frmESS_InGiayBaoTrungTuyen_Load(Nothing, Nothing)
            End If
        Catch ex As Exception
            Thongbao("Lỗi xóa sinh viên nhập học, thông tin lỗi: " & ex.Message, MsgBoxStyle.Exclamation, "Thông báo", ContentAlignment.MiddleCenter)
            Exit Sub
        End Try
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        Dim obj As New GoiNhapHoc_New_BLL
        Dim Dt As DataTable = obj.Load_DanhSach_NhapHoc_NoiTinh(cboNam_nhap_hoc.Text)

        Dim tieuDe As String = "DANH SÁCH SINH VIÊN NHẬP HỌC NỘI TỈNH NĂM " & cboNam_nhap_hoc.Text
        Dim rpt As New rptDanhSachGoiNhapHoc(Dt.DefaultView, tieuDe)
        ' Only this list sets rpt.Name. The out-of-province list at 1281 leaves it unset.
        rpt.Name = "rptDanhSachGoiNhapHoc"
        PrintXtraReport_v2(rpt)
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        Dim obj As New GoiNhapHoc_New_BLL
        Dim Dt As DataTable = obj.Load_DanhSach_NhapHoc_NgoaiTinh(cboNam_nhap_hoc.Text)

        Dim tieuDe As String = "DANH SÁCH SINH VIÊN NHẬP HỌC NGOẠI TỈNH NĂM " & cboNam_nhap_hoc.Text
        Dim rpt As New rptDanhSachGoiNhapHoc(Dt.DefaultView, tieuDe)
        PrintXtraReport_v2(rpt)
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Checks every field before returning, marks each invalid one, and moves focus to the first
    ''' invalid control.
    ''' </summary>
    Private Function CheckInputData() As Boolean
        Dim ctlFocus As Control = Nothing

        If Not ErrorProvider1 Is Nothing Then
            ErrorProvider1.Dispose()
        End If

        If dtpNgay_nhap_hoc.Checked = False Then
            SetErrPro(dtpNgay_nhap_hoc, ErrorProvider1, "Bạn hãy chọn Ngày nhập học !", ErrorIconAlignment.MiddleLeft)
            If ctlFocus Is Nothing Then
                ctlFocus = dtpNgay_nhap_hoc
            End If
        End If

        If cboTen_he.Text = "" Then
            SetErrPro(cboTen_he, ErrorProvider1, "Bạn phải chọn Hệ tuyển sinh !", ErrorIconAlignment.MiddleLeft)
            If ctlFocus Is Nothing Then
                ctlFocus = cboTen_he
            End If
        End If

        If Not ctlFocus Is Nothing Then
            Beep()
            Thongbao("Hãy nhập lại các thông tin trong hộp có dấu đỏ bên cạnh", MsgBoxStyle.Critical, "Thông báo", ContentAlignment.MiddleCenter)
            ctlFocus.Focus()
            Return False
        End If
        Return True
    End Function

    Private Sub cmdPrint1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint1.Click
        Try
            If cboTen_he.Text = "" Then
                Thongbao("Vui lòng chọn 1 hệ", vbInformation, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            End If

            ' A level value of 9 prints with rptGoiNhapHoc_HY_TrungCap. Every other level prints
            ' with rptGoiNhapHoc_HY.
            If cboTen_he.SelectedValue = 9 Then
                If grvDanhSachSinhVien.DataSource Is Nothing Then
                    Exit Sub
                End If

                Dim dv As DataView = GetFilteredDataView(grcDanhSachSinhVien)
                ' The filter is set on the grid's own view, so it is reset to "1=1" after
                ' printing. That reset also drops any earlier row filter.
                dv.RowFilter = "Chon=True"
                Dim dt As DataTable = dv.ToTable
                AddTieuDe(dt, "Tieu_de_bao_cao")
                Dim rpt As New rptGoiNhapHoc_HY_TrungCap(dt)
                PrintXtraReport_v2(rpt)
                dv.RowFilter = "1=1"
            Else
                If grvDanhSachSinhVien.DataSource Is Nothing Then
                    Exit Sub
                End If

                Dim dv As DataView = GetFilteredDataView(grcDanhSachSinhVien)
                dv.RowFilter = "Chon=True"
                Dim dt As DataTable = dv.ToTable
                AddTieuDe(dt, "Tieu_de_bao_cao")
                Dim rpt As New rptGoiNhapHoc_HY(dt)
                PrintXtraReport_v2(rpt)
                dv.RowFilter = "1=1"
            End If
        Catch ex As Exception
            Thongbao(ex.Message, vbInformation, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub
    ''' <summary>
    ''' Returns "amount,percent" for one student. The base amount comes from the region table by
    ''' ID_he, ID_kv and year. The discount is the largest of the three percentages (target group,
    ''' major, prior education); they are never added together. Example: base 2000000 with 10, 30
    ''' and 20 gives 30, so the result is "1400000,30".
    ''' </summary>
    Private Function GetTienNhapHoc(ByVal dt As DataTable, ByVal ID_sv As Integer) As String
        Dim SoTien As Integer = 0
        Dim SoPhanTram As Integer = 0
        ' Without a matching row, or without a region rate (1368), the result is "0,0".
        Dim dr() As DataRow = dt.Select("ID_sv='" & ID_sv & "'")
        If dr.Length > 0 Then
            Dim ID_he As Integer = dr(0)("ID_he")
            Dim ID_dt As Integer = dr(0)("ID_doi_tuong_ts")
            Dim ID_Nganh As Integer = dr(0)("Nganh_tuyen_sinh")
            Dim ID_kv As Integer = dr(0)("ID_kv")
            Dim ID_tr As Integer = dr(0)("Doi_tuong_TS")
            ' The year comes from the combo, not from the student row. Non-numeric combo text
            ' throws here.
            Dim Nam As Integer = cboNam_nhap_hoc.Text
            'tien theo kv
            Dim drArr As DataRow() = mdtHocPhi_KhuVuc.Select("ID_he=" & ID_he & " AND ID_kv=" & ID_kv & " AND Nam_tuyen_sinh=" & Nam.ToString)
            If drArr.Length > 0 Then
                ' SoTien is Integer, so So_tien must fit in Int32.
                SoTien = drArr(0)("So_tien")

                Dim SoPhanTram_DT As Integer = 0
                Dim SoPhanTram_CN As Integer = 0
                Dim SoPhanTram_TrDo As Integer = 0
                ' An ID of zero or less skips its lookup and leaves that percentage at 0. Each
                ' lookup uses only the first matching row.
                If (ID_dt > 0) Then
                    Dim drArr_DT As DataRow() = mdtHocPhi_DoiTuong.Select("ID_he=" & ID_he & " AND ID_dt=" & ID_dt & " AND Nam_tuyen_sinh=" & Nam.ToString)
                    If drArr_DT.Length > 0 Then
                        SoPhanTram_DT = drArr_DT(0)("Phan_tram_mien_giam")
                    End If
                End If

                If ID_Nganh > 0 Then
                    Dim drArr_CN As DataRow() = mdtHocPhi_ChuyenNganh.Select("ID_he=" & ID_he & " AND ID_chuyen_nganh=" & ID_Nganh & " AND Nam_tuyen_sinh=" & Nam.ToString)
                    If drArr_CN.Length > 0 Then
                        SoPhanTram_CN = drArr_CN(0)("Phan_tram_mien_giam")
                    End If
                End If

                If ID_tr > 0 Then
                    Dim drArr_TrDo As DataRow() = mdtHocPhi_TrinhDo.Select("ID_he=" & ID_he & " AND ID_trinh_do=" & ID_tr & " AND Nam_tuyen_sinh=" & Nam.ToString)
                    If drArr_TrDo.Length > 0 Then
                        SoPhanTram_TrDo = drArr_TrDo(0)("Phan_tram_mien_giam")
                    End If
                End If
                SoPhanTram = SoPhanTram_DT
                If SoPhanTram_CN > SoPhanTram Then
                    SoPhanTram = SoPhanTram_CN
                End If
                If SoPhanTram_TrDo > SoPhanTram Then
                    SoPhanTram = SoPhanTram_TrDo
                End If
                If SoPhanTram > 0 Then
                    ' "/" yields Double, so the product cannot overflow Integer before CInt
                    ' rounds. Example: 1234567 at 15% gives 1049381.95, which rounds to 1049382.
                    SoTien = CInt(SoTien - (SoTien * SoPhanTram / 100))
                End If
            End If

        End If
        Return SoTien.ToString & "," & SoPhanTram.ToString
    End Function

    Private Sub cmdPrint2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint2.Click
        Try
            If grvDanhSachSinhVien.DataSource Is Nothing Then
                Exit Sub
            Else
                Dim dv As DataView = grvDanhSachSinhVien.DataSource
                ' This filter is not reset afterwards, so the grid keeps showing only ticked rows.
                dv.RowFilter = "Chon = 'True'"

                ' Printing needs at least one ticked row.
                If dv.Count > 0 Then
                    Dim rpt As New rptSTUDENT_DSHS(dv)
                    PrintXtraReport_v2(rpt)
                Else
                    Thongbao("Bạn chưa chọn sinh viên nào", vbInformation, "Thông báo", ContentAlignment.MiddleCenter)
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            Thongbao(ex.Message, vbInformation, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub grvDanhSachSinhVien_DataSourceChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grvDanhSachSinhVien.DataSourceChanged
        Try
            grvDanhSachSinhVien.OptionsView.ColumnAutoWidth = False
            grvDanhSachSinhVien.BestFitColumns()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub grvDanhSachSinhVien_CustomDrawRowIndicator(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowIndicatorCustomDrawEventArgs) Handles grvDanhSachSinhVien.CustomDrawRowIndicator
        If e.Info.IsRowIndicator Then
            ' Row handles start at 0, so handle 0 shows as "1".
            e.Info.DisplayText = (e.RowHandle + 1).ToString
        End If
    End Sub

    Private Sub btnThongKeSL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnThongKeSL.Click
        Try
            Dim objGoiNhapHoc As New GoiNhapHoc_New_BLL

            ' Builds one row per district in ID_huyen_tt with the number of students in it. For
            ' example, 3 rows for a district give So_luong "3".
            Dim dt_dv As DataView = (objGoiNhapHoc.Load_DanhSach_TongHop(cboNam_nhap_hoc.Text)).DefaultView
            Dim dv As DataView
            Dim dt As New DataTable
            dt.Columns.Add("Ten_huyen", GetType(String))
            dt.Columns.Add("Ten_tinh", GetType(String))
            dt.Columns.Add("So_luong", GetType(String))

            Dim dt_huyen As DataTable = dt_dv.ToTable(True, "ID_huyen_tt")

            For Each drHuyen As DataRow In dt_huyen.Rows
                ' The district ID is compared as quoted text.
                dt_dv.RowFilter = "ID_huyen_tt = '" & drHuyen("ID_huyen_tt") & "'"
                If dt_dv.Count > 0 Then
                    Dim sRow As DataRow = dt.NewRow

                    ' The district and province names come from the first row of that district.
                    sRow("Ten_huyen") = dt_dv(0)("Ten_huyen").ToString()
                    sRow("Ten_tinh") = dt_dv(0)("Ten_tinh").ToString()
                    sRow("So_luong") = dt_dv.Count

                    dt.Rows.Add(sRow)

                End If
                ' Clears the filter before the next district is filtered.
                dt_dv.RowFilter = "1=1"
            Next
            dv = dt.DefaultView
            ' Sorted by province, then district. So_luong is text, so it is not used for ordering.
            dv.Sort = "Ten_tinh, Ten_huyen"

            ' Any exception in this method is swallowed, and no report appears.
            Dim rpt As New STU_ThongKe_SL(dv.ToTable)
            PrintXtraReport_v2(rpt)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        Dim frmHocPhiTheoKV As New ESS.Catalogue.frmESS_DM_HocPhiNhapHoc_KhuVuc
        frmHocPhiTheoKV.ShowDialog()
        frmHocPhiTheoKV.Dispose()
        ' Re-read after the dialog so GetTienNhapHoc uses the edited rates.
        mdtHocPhi_KhuVuc = UDB.SelectTable("Select * FROM STU_HocPhiNhapHoc_KhuVuc")
    End Sub

    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton3.Click
        Dim frmHocPhiTheoDT As New ESS.Catalogue.frmESS_DM_HocPhiNhapHoc_DoiTuong
        frmHocPhiTheoDT.ShowDialog()
        frmHocPhiTheoDT.Dispose()
        mdtHocPhi_DoiTuong = UDB.SelectTable("Select * FROM STU_HocPhiNhapHoc_DoiTuong")
    End Sub

    Private Sub SimpleButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton4.Click
        Dim frmHocPhiTheoCN As New ESS.Catalogue.frmESS_DM_HocPhiNhapHoc_ChuyenNganh
        frmHocPhiTheoCN.ShowDialog()
        frmHocPhiTheoCN.Dispose()
        mdtHocPhi_ChuyenNganh = UDB.SelectTable("Select * FROM STU_HocPhiNhapHoc_ChuyenNganh")
    End Sub

    Private Sub SimpleButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton5.Click
        Dim frmHocPhiTheoTrDo As New ESS.Catalogue.frmESS_DM_HocPhiNhapHoc_TrinhDoTN
        frmHocPhiTheoTrDo.ShowDialog()
        frmHocPhiTheoTrDo.Dispose()
        mdtHocPhi_TrinhDo = UDB.SelectTable("Select * FROM STU_HocPhiNhapHoc_TrinhDoTN")
    End Sub

    Private Sub BarButtonItem4_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick

        ' All three notice buttons print the same report and differ only in the title text and
        ' duration string.
        Dim tieuDe As String = "Cao đẳng: .................."
        Dim dt_Nam As String = "24 tháng"

        Dim rpt As New rpt_GiayBaoNhapHoc_SELBETOR(tieuDe, dt_Nam)
        PrintXtraReport_v2(rpt)
    End Sub
    Private Sub BarButtonItem5_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        Dim tieuDe As String = "Trung cấp: .................. (Tốt nghiệp THCS)"
        Dim dt_Nam As String = "36 tháng"

        Dim rpt As New rpt_GiayBaoNhapHoc_SELBETOR(tieuDe, dt_Nam)
        PrintXtraReport_v2(rpt)
    End Sub
    Private Sub BarButtonItem6_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick
        Dim tieuDe As String = "Trung cấp: .................. (Tốt nghiệp THPT)"
        Dim dt_Nam As String = "18 tháng"

        Dim rpt As New rpt_GiayBaoNhapHoc_SELBETOR(tieuDe, dt_Nam)
        PrintXtraReport_v2(rpt)
    End Sub
End Class
