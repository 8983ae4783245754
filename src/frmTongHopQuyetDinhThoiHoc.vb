' Lets the user pick one of five summary modes in cbxHinhThuc, shows the matching filter panel,
' then calls a stored procedure for the chosen faculty, cohort, decision number or date range and
' shows the rows in the grid, narrowed by the year and term combos. The Load handler hides the
' panels, fills the mode list and populates the combos. The mode handler then enables either the
' list and print buttons (modes 0 to 3) or the statistics button (mode 4). btnInDS prints whatever
' the grid currently holds, so btnTongHop has to run first. btnThongKeDL builds a per-faculty
' count table over the date range and prints it with a grand total.
Imports ESS.Machine
Imports System.Data.SqlClient
Public Class frmTongHopQuyetDinhThoiHoc
    Private Sub frmTongHopQuyetDinhThoiHoc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The filter panels start hidden, and one is shown only when cbxHinhThuc gets a selection.
        SetVisablePanels(False)
        AddComboItem()
        Fill_Combo()
    End Sub

    ''' <summary>
    ''' The order of the items matters: indexes 0 to 4 are what the Select Case blocks in the mode
    ''' handler, btnTongHop_Click and btnInDS_Click switch on, so inserting or reordering items
    ''' shifts every mode.
    ''' </summary>
    Sub AddComboItem()
        cbxHinhThuc.Items.Add("Thống kê theo khoa")
        cbxHinhThuc.Items.Add("Thống kê theo khóa")
        cbxHinhThuc.Items.Add("Thống kê theo số quyết định")
        cbxHinhThuc.Items.Add("Thống kê theo thời gian")
        cbxHinhThuc.Items.Add("Thống kê dữ liệu")
    End Sub

    Sub SetVisablePanels(ByVal bool As Boolean)
        pnKhoa.Visible = bool
        pnKhoaDT.Visible = bool
        pnSQD.Visible = bool
        pnThoiGian.Visible = bool
    End Sub

    ''' <summary>
    ''' bool1 drives listing and printing and bool2 drives the per-faculty statistics button; the
    ''' mode handler sets them to opposite values.
    ''' </summary>
    Sub SetEnableButtons(ByVal bool1 As Boolean, ByVal bool2 As Boolean)
        btnTongHop.Enabled = bool1
        btnInDS.Enabled = bool1
        btnThongKeDL.Enabled = bool2
    End Sub

    ''' <summary>
    ''' The handler is also wired to the year and term combos, so changing either one re-applies the
    ''' current mode's panel and buttons but does not reload the grid.
    ''' </summary>
    Private Sub cbxHinhThuc_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxHinhThuc.SelectedIndexChanged, cbxNamHoc.SelectedIndexChanged, cbxHocKy.SelectedIndexChanged
        Try
            SetVisablePanels(False)
            SetEnableButtons(True, False)

            Select Case cbxHinhThuc.SelectedIndex
                Case 0
                    pnKhoa.Visible = True
                Case 1
                    pnKhoaDT.Visible = True
                    ' Each other panel is moved onto pnKhoa's position, so whichever panel is
                    ' visible appears in the same spot.
                    pnKhoaDT.Location = New Point(pnKhoa.Location.X, pnKhoa.Location.Y)
                Case 2
                    pnSQD.Visible = True
                    pnSQD.Location = New Point(pnKhoa.Location.X, pnKhoa.Location.Y)
                Case 3
                    pnThoiGian.Visible = True
                    pnThoiGian.Location = New Point(pnKhoa.Location.X, pnKhoa.Location.Y)
                ' Mode 4 reuses the date-range panel because the statistics query takes the same
                ' from and to dates, and it turns listing off in favour of btnThongKeDL.
                Case 4
                    SetEnableButtons(False, True)
                    pnThoiGian.Visible = True
                    pnThoiGian.Location = New Point(pnKhoa.Location.X, pnKhoa.Location.Y)
            End Select
        Catch ex As Exception

        End Try
    End Sub

    Sub Fill_Combo()
        ' Index -1 leaves the year and term blank, which btnTongHop_Click treats as no filter.
        Add_Hocky(cbxHocKy) : cbxHocKy.SelectedIndex = -1
        Add_Namhoc(cbxNamHoc) : cbxNamHoc.SelectedIndex = -1

        Dim dtKhoa As DataTable = UDB.SelectTable("SELECT ID_khoa , Ten_khoa FROM STU_Khoa ORDER BY Ten_khoa")
        FillCombo(cbxKhoa, dtKhoa)

        ' The cohort value is both the value column and the display column, so cbxKhoaDT.Text is
        ' the cohort number that btnTongHop_Click converts to Int16.
        FillCombo(cbxKhoaDT, UDB.SelectTable("SELECT DISTINCT Khoa_Hoc AS ID_Khoa_Hoc , Khoa_Hoc FROM STU_Lop"))

        ' dtKhoa is reused for the distinct decision numbers, which become the autocomplete list
        ' of txtSQD.
        dtKhoa = UDB.SelectTable("SELECT DISTINCT So_qd FROM MARK_QuyetDinhThoiHoc")
        For i As Integer = 0 To dtKhoa.Rows.Count - 1
            Dim str As String = dtKhoa.Rows(i).Item("So_qd").ToString()
            txtSQD.AutoCompleteCustomSource.Add(str)
        Next
    End Sub

    Private Sub btnTongHop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTongHop.Click
        Dim dtLoad As New DataTable
        Dim dv As New DataView

        ' Only indexes 0 to 3 run a query; any other index leaves dtLoad as the new empty table,
        ' so the grid shows 0 rows.
        Select Case cbxHinhThuc.SelectedIndex
            Case 0
                dtLoad = UDB.SelectTableSP("STU_Load_DSSV_ThoiHoc_By_ID_Khoa", _
                                           New SqlClient.SqlParameter("@ID_khoa", cbxKhoa.SelectedValue))
            Case 1
                ' cbxKhoaDT must hold a number in Int16 range, otherwise Convert.ToInt16 throws,
                ' and this handler has no Try block.
                dtLoad = UDB.SelectTableSP("STU_Load_DSSV_ThoiHoc_By_Khoa_Hoc", _
                                           New SqlClient.SqlParameter("@Khoa_hoc", Convert.ToInt16(cbxKhoaDT.Text)))
            Case 2
                dtLoad = UDB.SelectTableSP("STU_Load_DSSV_ThoiHoc_By_SoQD", _
                                           New SqlClient.SqlParameter("@SoQD", txtSQD.Text.Trim))
            Case 3
                Dim t1, t2 As DateTime
                ' The picker values, including their time of day, are passed as the range bounds.
                t1 = DateTime.Parse(dtpTuNgay.Value.ToString)
                t2 = DateTime.Parse(dtpDenNgay.Value.ToString)
                Dim parameters(1) As SqlParameter
                parameters(0) = New SqlClient.SqlParameter("@tuNgay", t1)
                parameters(1) = New SqlClient.SqlParameter("@denNgay", t2)
                dtLoad = UDB.SelectTableSP("STU_Load_DSSV_ThoiHoc_By_Time", parameters)
        End Select

        dv = dtLoad.DefaultView
        ' The filter is applied only when rows came back. A blank year gives LIKE '%%', which
        ' matches every non-null Nam_hoc, and the term clause is added only when a term is chosen;
        ' for example, year Y and term 2 give " Nam_hoc LIKE '%Y%' AND Hoc_ky = 2".
        If dtLoad.Rows.Count > 0 Then
            If cbxHocKy.Text <> "" Then
                dv.RowFilter = " Nam_hoc LIKE '%" & cbxNamHoc.Text.Trim & "%' AND Hoc_ky = " & Convert.ToInt16(cbxHocKy.Text)
            Else
                dv.RowFilter = " Nam_hoc LIKE '%" & cbxNamHoc.Text.Trim & "%'"
            End If

        End If

        grcDanhSach.DataSource = dv
        ' The total uses dv.Count, so it counts the rows left after the filter, not everything the
        ' procedure returned.
        grvDanhSach.ViewCaption = "Danh sách sinh viên đình chỉ học tập(Tổng số: " & dv.Count & ")"
    End Sub

    Private Sub btnThoat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnThoat.Click
        Me.Close()
    End Sub

    Private Sub cbxNamHoc_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cbxNamHoc.KeyPress
        Try
            If e.KeyChar = " " Then
                cbxNamHoc.SelectedIndex = -1
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cbxHocKy_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cbxHocKy.KeyPress
        Try
            If e.KeyChar = " " Then
                cbxHocKy.SelectedIndex = -1
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnInDS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInDS.Click
        Try
            Dim Khoa As String = ""
            Dim dv As DataView
            Dim str_But_toan As String = ""
            Dim NamHoc As String
            Dim HocKy As String
            ' NamHoc and HocKy stay Nothing when blank, and & treats Nothing as empty, so the
            ' subtitle holds only the parts that were chosen, joined with no separator.
            If Not cbxNamHoc.Text = "" Then
                NamHoc = "NĂM HỌC: " & cbxNamHoc.Text
            End If
            If Not cbxHocKy.Text = "" Then
                HocKy = "HỌC KỲ: " & cbxHocKy.Text
            End If

            ' The report reads the grid's filtered view, so it reflects the last btnTongHop result
            ' plus any filtering done in the grid, sorted by class name.
            dv = GetFilteredDataView(grcDanhSach)
            dv.Sort = "Ten_lop" & " ASC"

            Select Case cbxHinhThuc.SelectedIndex
                Case 0
                    str_But_toan = "THỐNG KÊ THEO KHOA"
                    Khoa = cbxKhoa.Text.ToUpper
                Case 1
                    str_But_toan = "THỐNG KÊ THEO KHÓA"
                    Khoa = "KHÓA: " & cbxKhoaDT.Text
                Case 2
                    str_But_toan = "THỐNG KÊ THEO SỐ QUYẾT ĐỊNH"
                    Khoa = "SỐ QUYẾT ĐỊNH: " & txtSQD.Text.Trim
                Case 3
                    Dim str_NgayBatDau, str_NgayKetThuc As String
                    str_But_toan = "THỐNG KÊ THEO THỜI GIAN"
                    ' Day and month are zero-padded to two digits; for example, day 5 of month 3
                    ' becomes "05/03/" followed by the four-digit year.
                    Dim BD_T = dtpTuNgay.Value.Day < 10
                    Dim BD_N = dtpTuNgay.Value.Month < 10
                    Dim KT_T = dtpDenNgay.Value.Day < 10
                    Dim KT_N = dtpDenNgay.Value.Month < 10
                    str_NgayBatDau = IIf(BD_T, "0" & dtpTuNgay.Value.Day.ToString, dtpTuNgay.Value.Day.ToString) & "/" & IIf(BD_N, "0" & dtpTuNgay.Value.Month.ToString, dtpTuNgay.Value.Month.ToString) & "/" & dtpTuNgay.Value.Year.ToString
                    str_NgayKetThuc = IIf(KT_T, "0" & dtpDenNgay.Value.Day.ToString, dtpDenNgay.Value.Day.ToString) & "/" & IIf(KT_N, "0" & dtpDenNgay.Value.Month.ToString, dtpDenNgay.Value.Month.ToString) & "/" & dtpDenNgay.Value.Year.ToString

                    Khoa = "TỪ NGÀY: " & str_NgayBatDau & " ĐẾN NGÀY: " & str_NgayKetThuc
            End Select

            ' Any failure while building or printing the report is shown in a message box instead
            ' of being thrown.
            Dim rpt As New rpt_DanhSachNgungHocTheoKhoa(dv, str_But_toan, NamHoc & HocKy, Khoa, "")
            rpt.Name = "rpt_DanhSachNgungHocTheoKhoa"
            mdlCommon.PrintXtraReport_v2(rpt)
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' For each faculty this calls the count procedure with the faculty id and the date range, then
    ''' tallies the returned rows by Loai_qd into four added integer columns.
    ''' </summary>
    Private Sub btnThongKeDL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnThongKeDL.Click
        Dim Ngay As String
        Dim i As Integer = 0

        Dim dt As DataTable = UDB.SelectTable("SELECT ID_khoa , Ten_khoa FROM STU_Khoa")

        Dim dc_Tong_Khoa As New DataColumn("Tong_khoa", GetType(Integer))
        Dim dc_Bao_luu As New DataColumn("Bao_luu", GetType(Integer))
        Dim dc_Xoa_ten As New DataColumn("Xoa_ten", GetType(Integer))
        Dim dc_Xet_hoc_tiep As New DataColumn("Xet_hoc_tiep", GetType(Integer))

        dt.Columns.Add(dc_Tong_Khoa)
        dt.Columns.Add(dc_Bao_luu)
        dt.Columns.Add(dc_Xoa_ten)
        dt.Columns.Add(dc_Xet_hoc_tiep)


        For I_khoa As Integer = 0 To dt.Rows.Count - 1
            ' The leading space and the upper case are written into the table itself, so the
            ' report shows the names this way.
            dt.Rows(I_khoa).Item("Ten_khoa") = " " & dt.Rows(I_khoa).Item("Ten_khoa").ToString.ToUpper
            Dim ID_khoa As Integer = CType(dt.Rows(I_khoa).Item("ID_khoa"), Integer)
            Dim parameters(2) As SqlParameter
            parameters(0) = New SqlParameter("@ID_khoa", ID_khoa)
            Dim tungay, dengay As DateTime
            tungay = DateTime.Parse(dtpTuNgay.Value.ToString)
            dengay = DateTime.Parse(dtpDenNgay.Value.ToString)
            parameters(1) = New SqlParameter("@tuNgay", tungay)
            parameters(2) = New SqlParameter("@denNgay", dengay)
            Dim dtLoad As DataTable = UDB.SelectTableSP("STU_COUNT_DSSV_ThoiHoc_By_ID_Khoa", parameters)
            Dim dv As New DataView
            dv = dtLoad.DefaultView
            ' Each RowFilter replaces the previous one on the same view, so dv.Count gives the
            ' rows for that code alone; rows with any other Loai_qd are not counted.
            dv.RowFilter = "Loai_qd = 1"
            Dim bao_luu As Integer = dv.Count
            dv.RowFilter = "Loai_qd = 2"
            Dim xoa_ten As Integer = dv.Count
            dv.RowFilter = "Loai_qd = 4"
            Dim xet_hoc_tiep As Integer = dv.Count
            ' The row total covers only codes 1 and 2. Code 4 is reported in its own column and
            ' left out of both the total and i; for example, counts 3, 2 and 1 give Tong_khoa 5.
            Dim tong_khoa As Integer = bao_luu + xoa_ten
            ' i is the running grand total across all faculties and is passed to the report.
            i = i + tong_khoa
            dt.Rows(I_khoa).Item("Tong_khoa") = tong_khoa
            dt.Rows(I_khoa).Item("Bao_luu") = bao_luu
            dt.Rows(I_khoa).Item("Xoa_ten") = xoa_ten
            dt.Rows(I_khoa).Item("Xet_hoc_tiep") = xet_hoc_tiep

        Next

        ' The same zero-padded day/month/year formatting as in btnInDS_Click builds the date-range
        ' caption.
        Dim BD_T = dtpTuNgay.Value.Day < 10
        Dim BD_N = dtpTuNgay.Value.Month < 10
        Dim KT_T = dtpDenNgay.Value.Day < 10
        Dim KT_N = dtpDenNgay.Value.Month < 10

        Dim str_NgayBatDau = IIf(BD_T, "0" & dtpTuNgay.Value.Day.ToString, dtpTuNgay.Value.Day.ToString) & "/" & IIf(BD_N, "0" & dtpTuNgay.Value.Month.ToString, dtpTuNgay.Value.Month.ToString) & "/" & dtpTuNgay.Value.Year.ToString
        Dim str_NgayKetThuc = IIf(KT_T, "0" & dtpDenNgay.Value.Day.ToString, dtpDenNgay.Value.Day.ToString) & "/" & IIf(KT_N, "0" & dtpDenNgay.Value.Month.ToString, dtpDenNgay.Value.Month.ToString) & "/" & dtpDenNgay.Value.Year.ToString

        Ngay = "TỪ NGÀY: " & str_NgayBatDau & " ĐẾN NGÀY: " & str_NgayKetThuc
        Dim rpt As New rpt_DanhSachNgungHocThongKe(dt.DefaultView, Ngay, i)
        mdlCommon.PrintXtraReport_v2(rpt)
    End Sub

End Class
