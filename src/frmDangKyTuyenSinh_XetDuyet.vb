Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraEditors.Repository
Imports ESS.BLL.BLL
Imports ESS.Machine
''' <summary>
''' The form works with two grids of admission records for the selected year and system (cboID_he).
''' grcDanhSach/grvDanhSach holds the rows from Load_HoSo_TuyenSinh and has a "Chon" checkbox
''' column; cmdSave sets Trung_tuyen=1 for its checked rows. GridControl1/GridView1 holds the rows
''' from Load_HoSo_XetDuyet and has a "Chon1" checkbox column; cmdDelete sets Trung_tuyen=0 for its
''' checked rows. Both handlers then reload both grids.
''' </summary>
Public Class frmDangKyTuyenSinh_XetDuyet

    Private TS_BLL As New TUYENSINH_BLL
    ''' <summary>
    ''' This flag guards the combo-change handlers so they do not reload the grids while the combos
    ''' are being filled. Load sets it False before filling and True after, and
    ''' cmbNam_SelectedIndexChanged also clears it while it refills cmbNgheTS.
    ''' </summary>
    Dim loader As Boolean = False
    Private Sub frmDangKyTuyenSinh_XetDuyet_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        loader = False
        Fill_combo()
        ' Only btnSua_ho_so is passed to the access check; every other argument is Nothing.
        SetQuyenTruyCap(Nothing, btnSua_ho_so, Nothing, Nothing)
        cmdIn.Enabled = True
        loader = True

    End Sub

    ''' <summary>
    ''' Loader is False while this runs, so the year and system combos raising SelectedIndexChanged
    ''' here do not load any records.
    ''' </summary>
    Private Sub Fill_combo()
        Add_Nam(cmbNam)
        Dim dm As New DanhMuc_BLL
        FillCombo(cboID_he, "SELECT ID_he, Ten_he FROM STU_He Order by Sap_xep")
        Dim DMNganhTS As DataView = dm.DanhMuc_Load("STU_Nganh", "Ma_nganh", "Ten_nganh").DefaultView
        FillCombo(cmbNganh, DMNganhTS)
    End Sub

    Private Sub frmDangKyTuyenSinh_XetDuyet_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

    End Sub

    Private Sub loadHosoTemp()
        ' No records load while the year combo is at index 0 or has no selection (-1). In that
        ' case the grid keeps whatever it showed before.
        If cmbNam.SelectedIndex > 0 Then
            Dim table As DataTable = TS_BLL.Load_HoSo_TuyenSinh(Convert.ToInt32(cmbNam.Text), cboID_he.SelectedValue)
            ' This unbound checkbox column is not part of the loaded data. Each row starts at
            ' False so the box shows unchecked and cmdSave's "Chon=True" filter matches only the
            ' rows the user ticks.
            table.Columns.Add("Chon", GetType(Boolean))
            For Each row As DataRow In table.Rows
                row("Chon") = False
            Next
            grcDanhSach.DataSource = table
            lbTong_SV.Text = table.Rows.Count
        Else
            Exit Sub
        End If

    End Sub
    ''' <summary>
    ''' This mirrors loadHosoTemp for the second grid, with its own checkbox column "Chon1" and
    ''' count label.
    ''' </summary>
    Private Sub loadHoso()
        If cmbNam.SelectedIndex > 0 Then
            Dim table As DataTable = TS_BLL.Load_HoSo_XetDuyet(Convert.ToInt32(cmbNam.Text), cboID_he.SelectedValue)
            table.Columns.Add("Chon1", Type.GetType("System.Boolean"))
            For Each row As DataRow In table.Rows
                row("Chon1") = False
            Next
            GridControl1.DataSource = table
            lbTong_SV1.Text = table.Rows.Count
        Else
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' One handler serves both the year and the system combo. Once the form has loaded, either
    ''' change reloads both grids; after that it always rebuilds the cmbNgheTS list for the current
    ''' system.
    ''' </summary>
    Private Sub cmbNam_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbNam.SelectedIndexChanged, cboID_he.SelectedIndexChanged
        If loader = True Then

            loadHosoTemp()
            loadHoso()
        End If
        Try
            ' Loader stays False while cmbNgheTS is refilled, so cmbNgheTS_SelectedIndexChanged
            ' does not filter the grids a second time. The Finally block always sets it back to
            ' True, including when this handler fires during Fill_combo on load.
            loader = False
            If cboID_he.SelectedValue > -1 Then
                Dim dt As DataTable
                dt = SelectTableSP("STU_ChuyenNganh_LoadByID_he", New SqlParameter("@ID_he", cboID_he.SelectedValue))
                Dim dr As DataRow = dt.NewRow()
                ' The -1 row is appended after the loaded rows and stands for "all". Elsewhere the
                ' code tests SelectedValue > -1 to decide whether to filter on Chuyen_nganh.
                dr("ID_chuyen_nganh") = -1
                dr("Chuyen_nganh") = "<Tất cả>"
                dt.Rows.Add(dr)
                FillCombo(cmbNgheTS, dt.DefaultView)
            End If


        Catch ex As Exception

        Finally
            loader = True
        End Try
    End Sub

    ''' <summary>
    ''' The view is narrowed to the ticked rows and each ID_sv gets its own UPDATE, with So_qd taken
    ''' from dbo.GetMaxSoQD for the typed year. Afterwards one log entry is written and both grids
    ''' are reloaded, which rebuilds them from fresh tables with every box unchecked. If a later row
    ''' throws, the rows already updated stay updated; the message is shown and the grids are
    ''' reloaded.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Try

            'Save Log
            Dim dv As DataView = grvDanhSach.DataSource
            Dim blTS As New TUYENSINH_BLL

            dv.RowFilter = "Chon=True"
            Dim message1 As String
            message1 = "Xét duyệt hồ sơ "
            ' The UPDATEs write to the database, not to this DataView, so the filtered row set and
            ' dv.Count do not change during the loop.
            For i As Integer = 0 To dv.Count - 1
                Dim id_sv As Integer = dv.Item(i)("ID_sv")
                ' GetMaxSoQD runs inside each row's UPDATE, so it is evaluated once per student
                ' rather than once for the whole batch.
                Dim sql As String = "UPDATE STU_HOSOSINHVIEN SET Trung_tuyen=1,So_qd = dbo.GetMaxSoQD(" & CInt(cmbNam.Text.Trim) & ") WHERE ID_sv=" & id_sv
                Execute(sql)
            Next
            SaveLog(LoaiSuKien.Them, message1)
            loadHoso()
            loadHosoTemp()
        Catch ex As Exception
            Thongbao("Đã dừng tiến trình", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
            loadHoso()
            loadHosoTemp()
        End Try
    End Sub

    ''' <summary>
    ''' This is the counterpart of cmdSave for the second grid: each row whose "Chon1" is ticked
    ''' gets Trung_tuyen=0. Here the grids are reloaded before the log entry is written.
    ''' </summary>
    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        Try
            Dim dv As DataView = GridView1.DataSource
            Dim blTS As New TUYENSINH_BLL
            dv.RowFilter = "Chon1=True"
            'Save log
            Dim message1 As String
            message1 = "Hủy xét duyệt hồ sơ "
            Dim num_row As Integer = dv.Count
            ' The status form is sized to the number of ticked rows and closed after the loop; the
            ' loop itself does not update it.
            Dim frm_status As New ESS.Library.frmTrangThai1
            'Cai dat thanh trang thai
            frm_status.Master_Max = num_row
            frm_status.Slave_Max = 1
            For i As Integer = 0 To dv.Count - 1
                Dim id_sv As Integer = dv.Item(i)("ID_sv")
                Dim sql As String = "UPDATE STU_HOSOSINHVIEN SET Trung_tuyen=0 WHERE ID_sv=" & id_sv
                Execute(sql)
            Next
            loadHoso()
            loadHosoTemp()
            SaveLog(LoaiSuKien.Xoa, message1)
            frm_status.Close()

        Catch ex As Exception
            Thongbao("Đã dừng tiến trình", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
            loadHoso()
            loadHosoTemp()
        End Try
    End Sub

    ''' <summary>
    ''' An empty box is valid and means "no score filter". Otherwise the text must be numeric and
    ''' lie between 0 and 30 inclusive, so "30" and "0" pass while "30.5" and "-1" fail. Both the
    ''' numeric check and the conversion use the current culture.
    ''' </summary>
    Private Function checkValidate() As Boolean
        Dim bReturn As Boolean = True
        If txtTongDiem.Text.Length > 0 Then
            If Not IsNumeric(txtTongDiem.Text.Trim) Then
                ErrorProvider1.SetError(txtTongDiem, "Bạn phải nhập điểm là số lớn hơn 0 và nhỏ hơn 30")
                txtTongDiem.Focus()
                bReturn = False
            ElseIf Convert.ToDouble(txtTongDiem.Text) < 0 Or Convert.ToDouble(txtTongDiem.Text) > 30 Then
                ErrorProvider1.SetError(txtTongDiem, "Bạn phải nhập điểm là số lớn hơn 0 và nhỏ hơn 30")
                txtTongDiem.Focus()
                bReturn = False
            End If
        End If
        Return bReturn
    End Function

    ''' <summary>
    ''' Filtering always starts from a freshly loaded table, not from the grid's current view, so
    ''' any earlier filter or ticked boxes are discarded.
    ''' </summary>
    Private Sub btLoc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btLoc.Click
        If Not checkValidate() Then
            Exit Sub
        End If
        Dim where As String = " AND 1=1"
        Dim table As DataTable = TS_BLL.Load_HoSo_TuyenSinh(Convert.ToInt32(cmbNam.Text), cboID_he.SelectedValue)
        table.Columns.Add("Chon", Type.GetType("System.Boolean"))
        For Each row As DataRow In table.Rows
            row("Chon") = False
        Next
        Dim dv As DataView = table.DefaultView
        If dv.Count = 0 Then Exit Sub

        ' The integer 0 is assigned to the Text property, which sets it to "0". Because the score
        ' condition is added only for values above 0, an empty box produces no score condition.
        If txtTongDiem.Text.Length <= 0 Then txtTongDiem.Text = 0

        Dim strWhere As String = "1=1"

        If Convert.ToDouble(txtTongDiem.Text.Trim) > 0 Then
            ' The invariant culture keeps "." as the decimal separator, which the DataView
            ' expression syntax requires. For example, 15.5 gives "Tong_diem >= 15.5".
            strWhere = "Tong_diem >= " & Convert.ToDouble(txtTongDiem.Text.Trim).ToString(Globalization.CultureInfo.InvariantCulture)
        End If
        If cmbNganh.Text <> "" Then
            ' ckNV2 chooses whether the major is matched against the first-choice column or the
            ' second-choice (NV2) column.
            If Not ckNV2.Checked Then
                strWhere += " AND Nganh_tuyen_sinh = '" & cmbNganh.SelectedValue & "'"
            Else
                strWhere += " AND Nganh_tuyen_sinh_NV2 = '" & cmbNganh.SelectedValue & "'"
            End If

        End If
        ' A typical final filter is "Tong_diem >= 15.5 AND Nganh_tuyen_sinh = 'X' AND 1=1"; the
        ' leading and trailing 1=1 let each part be appended without checking what came before.
        strWhere += where
        dv.RowFilter = strWhere
        grcDanhSach.DataSource = dv
        lbTong_SV.Text = dv.Count

    End Sub
    Private Sub cmdIn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdIn.Click
        Try
            ' Both branches load the same data, passing ckTrung_NV2 as the flag, and each prints a
            ' summary report followed by a detail report. The NV2 branch groups by
            ' Nganh_tuyen_sinh_NV2 and looks up each major's name; the other branch groups by
            ' Chuyen_nganh. Only the NV2 branch stops when no rows remain.
            If ckTrung_NV2.Checked Then
                Dim dv As DataView = TS_BLL.Load_HoSo_XetDuyet_NV1(Convert.ToInt32(cmbNam.Text), cboID_he.SelectedValue, ckTrung_NV2.Checked).DefaultView
                If cmbNgheTS.SelectedValue > -1 Then dv.RowFilter = "Chuyen_nganh = '" & cmbNgheTS.Text & "'"
                dv.Sort = "Ten_nganh2, ID_SV"
                If dv.Count = 0 Then Exit Sub
                Dim srcDetail As DataTable = dv.ToTable
                ' ToTable(True, column) returns the distinct values of the column, giving one row
                ' per group in the summary.
                Dim srcNhom As DataTable = dv.ToTable(True, "Nganh_tuyen_sinh_NV2")
                srcNhom.Columns.Add("Tong_so_sv", GetType(Integer))
                srcNhom.Columns.Add("Ten_nganh", GetType(String))
                For Each rownhom As DataRow In srcNhom.Rows
                    Dim dvclone As New DataView
                    ' ToTable copies only the rows that pass the Chuyen_nganh filter. For example,
                    ' 3 filtered rows with code 'A' and 2 with 'B' give group counts of 3 and 2.
                    dvclone = dv.ToTable.DefaultView
                    dvclone.RowFilter = "Nganh_tuyen_sinh_NV2='" & rownhom("Nganh_tuyen_sinh_NV2").ToString & "'"
                    rownhom("Tong_so_sv") = dvclone.Count
                    ' Single quotes in the code are doubled so the value can sit inside the SQL
                    ' string literal.
                    rownhom("Ten_nganh") = ExecuteScalar("select Ten_nganh from stu_nganh where Ma_nganh='" & rownhom("Nganh_tuyen_sinh_NV2").ToString.Replace("'", "''") & "'")
                Next
                Dim tieude, tung As String
                tieude = "THỐNG KÊ HỒ SƠ TRÚNG TUYỂN HỆ " & cboID_he.Text.ToString.ToUpper & " NĂM " & cmbNam.Text
                tung = ""
                If cmbNgheTS.SelectedValue > -1 Then
                    tung = "NGHỀ " & cmbNgheTS.Text.ToUpper
                End If
                Dim rptDiem As New rptThongKeSVTuyenSinh(srcDetail.DefaultView, srcNhom, tieude)
                rptDiem.Name = "rptThongKeSVTuyenSinh"
                PrintXtraReport_v2(rptDiem)

                tieude = "DANH SÁCH TRÚNG TUYỂN HỆ " & cboID_he.Text.ToString.ToUpper & " NĂM " & cmbNam.Text & "(NV2)"
                Dim rpt As New rptDanhSachDangKyXetDuyet_NV2(srcDetail.DefaultView, tieude, tung)
                rpt.Name = "rptDanhSachDangKyXetDuyet_NV2"
                PrintXtraReport_v2(rpt)
            Else
                Dim dv As DataView = TS_BLL.Load_HoSo_XetDuyet_NV1(Convert.ToInt32(cmbNam.Text), cboID_he.SelectedValue, ckTrung_NV2.Checked).DefaultView
                If cmbNgheTS.SelectedValue > -1 Then dv.RowFilter = "Chuyen_nganh = '" & cmbNgheTS.Text & "'"
                dv.Sort = "Ten_nganh, ID_SV"
                Dim srcDetail As DataTable = dv.ToTable
                Dim srcNhom As DataTable = dv.ToTable(True, "Chuyen_nganh")
                srcNhom.Columns.Add("Tong_so_sv", GetType(Integer))
                For Each rownhom As DataRow In srcNhom.Rows
                    Dim dvclone As New DataView
                    ' This copies the unfiltered table. The counts still equal the filtered ones
                    ' because the filter and the grouping use the same Chuyen_nganh column.
                    dvclone = dv.Table.Copy.DefaultView
                    dvclone.RowFilter = "Chuyen_nganh='" & rownhom("Chuyen_nganh").ToString & "'"
                    rownhom("Tong_so_sv") = dvclone.Count
                Next
                Dim tieude, tung As String
                tieude = "THỐNG KÊ HỒ SƠ TRÚNG TUYỂN HỆ " & cboID_he.Text.ToString.ToUpper & " NĂM " & cmbNam.Text
                Dim rptDiem As New rptThongKeSVTuyenSinh(srcDetail.DefaultView, srcNhom, tieude)
                rptDiem.Name = "rptThongKeSVTuyenSinh"
                PrintXtraReport_v2(rptDiem)
                tung = ""
                If cmbNgheTS.SelectedValue > -1 Then
                    tung = "NGHỀ " & cmbNgheTS.Text.ToUpper
                End If
                tieude = "DANH SÁCH TRÚNG TUYỂN TUYỂN HỆ " & cboID_he.Text.ToString.ToUpper & " NĂM " & cmbNam.Text
                Dim rd As New DevExpress.XtraReports.UI.XtraReport
                rd = New rptDanhSachTrungTuyen_NLDB_new(srcDetail.DefaultView, tieude, tung)
                rd.Name = "rptDanhSachDangKyXetDuyer"
                PrintXtraReport_v2(rd)
            End If
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try

    End Sub

    ''' <summary>
    ''' This replaces any filter on the second grid's view with a date range on Ngay_dang_ky, where
    ''' each bound applies only if its picker is checked. With neither checked, the filter "1=1 "
    ''' shows every row.
    ''' </summary>
    Private Sub btLoc_giai_doan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btLoc_giai_doan.Click
        Dim dv As DataView = GetFilteredDataView(GridControl1)
        If dv.Count <= 0 Then Exit Sub

        Dim strWhere As String = "1=1 "
        ' DataView date literals between # marks are read in month/day/year order. The start bound
        ' begins at 00:00:00 and the end bound runs to 23:59:59, so both days are included in
        ' full.
        If dtmTu_ngay_.Checked Then strWhere += " AND Ngay_dang_ky>=#" + String.Format("{0:MM/dd/yyyy}", dtmTu_ngay_.Value) + " 00:00:00#"
        If dtmDen_ngay_.Checked Then strWhere += " AND Ngay_dang_ky<=#" + String.Format("{0:MM/dd/yyyy}", dtmDen_ngay_.Value) + " 23:59:59#"

        dv.RowFilter = strWhere
        GridControl1.DataSource = dv
        lbTong_SV1.Text = dv.Count
    End Sub

    Private Sub btIn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    ''' <summary>
    ''' This reloads both grids and resets the score box to "0", which means no score filter.
    ''' </summary>
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        loadHoso()
        loadHosoTemp()
        txtTongDiem.Text = 0
    End Sub

    Private Sub chbSelectAll2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckChon1.CheckedChanged
        ' Nothing is changed when GridView1 has no selected row. Otherwise every row visible under
        ' the current filter gets the checkbox state, and hidden rows keep their value.
        If GridView1.GetSelectedRows.Length = 0 Then Exit Sub

        Dim dv As DataView = GetFilteredDataView(GridControl1)
        For Each drv As DataRowView In dv
            drv("Chon1") = ckChon1.Checked
        Next
    End Sub

    ''' <summary>
    ''' Each row in the second grid's source is given a file code generated from a two-digit prefix
    ''' chosen by the system value. A system value not listed leaves the prefix empty.
    ''' </summary>
    Private Sub btDanhSoHS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim dv As New DataView()
        Dim bl As New TUYENSINH_BLL
        ' The grid's source may be a bare DataTable (cmbNgheTS_SelectedIndexChanged binds one) or
        ' a DataView, so both cases are turned into a view.
        If GridView1.DataSource.GetType().Name = "DataTable" Then
            Dim dt As DataTable = GridView1.DataSource
            dv = dt.DefaultView
        Else
            dv = GridView1.DataSource
        End If
        Dim New_Ma_ho_so As String = ""
        Select Case cboID_he.SelectedValue
            Case 10
                New_Ma_ho_so = "01"
            Case 11
                New_Ma_ho_so = "02"
            Case 13
                New_Ma_ho_so = "03"
            Case 15
                New_Ma_ho_so = "04"
            Case 16
                New_Ma_ho_so = "05"
            Case 9
                New_Ma_ho_so = "06"
            Case 17
                New_Ma_ho_so = "07"
            Case 18
                New_Ma_ho_so = "08"
        End Select

        For Each r As DataRowView In dv
            ' Generate_MaHS is called for every row, but the WHERE clause changes only rows whose
            ' Ma_ho_so is still empty, so existing codes are kept.
            Dim sql1 As String = "update stu_hososinhvien set Ma_ho_so='" & bl.Generate_MaHS(New_Ma_ho_so) & "' where Ma_ho_so='' and id_sv=" & r("ID_Sv").ToString
            Execute(sql1)
        Next
        Thongbao("Đánh số hồ sơ thành công!", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        loadHoso()
    End Sub

    Private Sub grvDanhSach_CustomDrawRowIndicator(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowIndicatorCustomDrawEventArgs) Handles grvDanhSach.CustomDrawRowIndicator
        If e.Info.IsRowIndicator Then
            ' Row handles start at 0, so handle 0 is shown as "1".
            e.Info.DisplayText = (e.RowHandle + 1).ToString()
        End If
    End Sub

    Private Sub GridView1_CustomDrawRowIndicator(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowIndicatorCustomDrawEventArgs) Handles GridView1.CustomDrawRowIndicator
        If e.Info.IsRowIndicator Then
            e.Info.DisplayText = (e.RowHandle + 1).ToString()
        End If
    End Sub

    Private Sub btInTem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim dv As DataView = GetFilteredDataView(GridControl1)
        If dv.Count <= 0 Then
            Exit Sub
        End If

        Dim rpt As New rptSTUDENT_DSHS(dv)
        PrintXtraReport_v2(rpt)
    End Sub

    Private Sub grvDanhSach_RowCountChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grvDanhSach.RowCountChanged
        ' Rebinding and grid-side filtering both change the row count, so the label follows
        ' DataRowCount rather than the table size.
        lbTong_SV.Text = grvDanhSach.DataRowCount.ToString
    End Sub

    Private Sub GridView1_RowCountChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView1.RowCountChanged
        lbTong_SV1.Text = GridView1.DataRowCount.ToString
    End Sub

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        Me.Close()
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Only rows visible under the first grid's current filter are ticked or unticked; hidden
        ' rows keep their value.
        Dim dv As DataView = GetFilteredDataView(grcDanhSach)
        If dv.Count <= 0 Then Exit Sub

        For Each drv As DataRowView In dv
            drv("Chon") = CheckBox1.Checked
        Next
    End Sub

    Private Sub btnNV1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNV1.ItemClick
        Dim dv As DataView = GetFilteredDataView(GridControl1)
        ' This overwrites any filter already on the second grid's view and keeps only rows whose
        ' NV2 flag is False. It then groups them by first-choice major and prints a summary report
        ' followed by a detail list.
        dv.RowFilter = "NV2='False'"
        dv.Sort = "Ten_nganh, ID_SV"
        If dv.Count = 0 Then Exit Sub
        Dim srcNhom As DataTable = dv.ToTable(True, "Nganh_tuyen_sinh")
        srcNhom.Columns.Add("Tong_so_sv", GetType(Integer))
        srcNhom.Columns.Add("Ten_nganh", GetType(String))
        For Each rownhom As DataRow In srcNhom.Rows
            Dim dvclone As New DataView
            dvclone = dv.ToTable.DefaultView
            dvclone.RowFilter = "Nganh_tuyen_sinh='" & rownhom("Nganh_tuyen_sinh").ToString & "'"
            rownhom("Tong_so_sv") = dvclone.Count
            rownhom("Ten_nganh") = ExecuteScalar("select Ten_nganh from stu_nganh where Ma_nganh='" & rownhom("Nganh_tuyen_sinh").ToString.Replace("'", "''") & "'")
        Next
        Dim tieude As String = "TỔNG HỢP HỒ SƠ TRÚNG TUYỂN HỆ " & cboID_he.Text.ToString.ToUpper & " NĂM " & cmbNam.Text
        Dim rpt As New rptThongKeSVTuyenSinh(dv, srcNhom, tieude)
        PrintXtraReport_v2(rpt)
        tieude = "DANH SÁCH TRÚNG TUYỂN TUYỂN HỆ " & cboID_he.Text.ToString.ToUpper & " NĂM " & cmbNam.Text
        Dim rptDetail As New rptDanhSachDangKyXetDuyer(dv, tieude, "")
        PrintXtraReport_v2(rptDetail)
    End Sub


    Private Sub btnSua_ho_so_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSua_ho_so.Click
        Try
            Dim ID_SV As Integer = 0
            ' If no row is focused, the cell value converts to 0 and no edit form opens. The grids
            ' are not reloaded after the dialog closes, and any error is swallowed.
            ID_SV = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "ID_sv")
            If ID_SV > 0 Then
                Dim frm As New frmDangKyTuyenSinh
                frm.ShowDialog(ID_SV, False, True, cmbNam.Text)
                frm.Dispose()
            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub cmbNgheTS_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbNgheTS.SelectedIndexChanged
        Try
            ' The grids are rebound to ToTable copies, so afterwards their DataSource is a
            ' filtered DataTable rather than a view. The "<Tất cả>" entry (-1) leaves the rows
            ' unfiltered.
            If loader = True Then
                loadHosoTemp()

                Dim srcTemp As DataTable = grcDanhSach.DataSource
                Dim dv As DataView = srcTemp.DefaultView
                If cmbNgheTS.SelectedValue > -1 Then dv.RowFilter = "Chuyen_nganh = '" & cmbNgheTS.Text & "'"
                grcDanhSach.DataSource = dv.ToTable

                loadHoso()

                Dim src As DataTable = GridControl1.DataSource
                Dim dvd As DataView = src.DefaultView
                If cmbNgheTS.SelectedValue > -1 Then dvd.RowFilter = "Chuyen_nganh = '" & cmbNgheTS.Text & "'"
                GridControl1.DataSource = dvd.ToTable
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub SimpleButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        Try
            ' The report uses the first grid's current source, so any filter applied by btLoc or
            ' cmbNgheTS carries over to the printout.
            Dim dv As DataView = grvDanhSach.DataSource
            Dim cn As String = ""
            If cmbNgheTS.SelectedValue > -1 Then cn = "NGHỀ " & cmbNgheTS.Text.ToUpper
            Dim tieude As String = "DANH SÁCH ĐĂNG KÝ XÉT TUYỂN HỆ " & cboID_he.Text.ToString.ToUpper & " NĂM " & cmbNam.Text
            Dim rptLenLop As New rptDanhSachTrungTuyen_CaoDang(dv, tieude, cn)
            PrintXtraReport(rptLenLop)
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub
End Class
