' Builds and prints student head-count reports for the date picked in dtpNgay. On load, four
' filter combos are filled from lookup tables, each with an added "<Tất cả>" entry whose value is
' -1. The list button loads students through the STU_ThongKeDSSV procedure and narrows them by the
' radios and combos. The last non-empty combo in the form's control order then picks the grouping:
' per-class rows from codeDTOutPut or per-major rows from codeDTNghe, passed to
' STU_ThongKe_SiSo_New. The summary button ignores the combos, counts by faculty and by intake
' through codeDTTomTat and SetKhoa, and passes both tables to STU_ThongKe_SiSo_New_TomTat.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraEditors.Repository
Imports System.Drawing.Drawing2D
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraReports.UI
Imports ESS.Machine

Public Class frmESS_ThongKeSiSo_New
    ''' <summary>
    ''' Each table builder replaces this field with a new table, so it holds only the most recently
    ''' built one; the buttons work from the returned tables.
    ''' </summary>
    Dim dtOutPut As DataTable = New DataTable
    Private Sub frmESS_ThongKeSiSo_New_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        fillCombo()
    End Sub
    ''' <summary>
    ''' Fills the four filter combos; each list gets a "&lt;Tất cả&gt;" row with value -1, which the
    ''' list button reads as "group by this but do not filter".
    ''' </summary>
    Sub fillCombo()
        Dim dt As DataTable = New DataTable
        ' Intakes come from the classes table; the text copy of Khoa_hoc serves as the display
        ' column, and the "<Tất cả>" row lands after the unordered values.
        dt = UDB.SelectTable("SELECT DISTINCT Khoa_hoc , CAST(Khoa_hoc AS Nvarchar) As Khoa_hoc_text FROM STU_Lop")
        Dim dr As DataRow = dt.NewRow
        dr(0) = -1
        dr(1) = "<Tất cả>"
        dt.Rows.Add(dr)
        FillCombo_ZALNEREL(cbxKhoa_hoc, dt.DefaultView)

        dt = UDB.SelectTable("SELECT ID_khoa , Ten_khoa FROM STU_Khoa ORDER BY Ten_khoa")
        FillCombo_ZALNEREL(cbxKhoa, dt.DefaultView)
        dr = dt.NewRow
        dr(0) = -1
        dr(1) = "<Tất cả>"
        dt.Rows.Add(dr)

        dt = UDB.SelectTable("SELECT ID_he, Ten_he FROM STU_he ORDER BY Ten_he")
        FillCombo_ZALNEREL(cbxHe, dt.DefaultView)
        dr = dt.NewRow
        dr(0) = -1
        dr(1) = "<Tất cả>"
        dt.Rows.Add(dr)

        dt = UDB.SelectTable("SELECT DISTINCT l.ID_chuyen_nganh  , cn.Chuyen_nganh,cn.Ma_chuyen_nganh FROM STU_Lop l JOIN STU_ChuyenNganh cn ON l.ID_chuyen_nganh = cn.ID_chuyen_nganh ORDER BY cn.Chuyen_nganh ")
        For i As Integer = 0 To dt.Rows.Count - 1
            ' Display text becomes name plus code, e.g. a major with code ABC shows as "Name (ABC)
            ' ", so same-named majors stay apart in the list.
            dt.Rows(i)("Chuyen_nganh") += " (" & dt.Rows(i)("Ma_chuyen_nganh") & ") "
        Next
        dr = dt.NewRow
        dr(0) = -1
        dr(1) = "<Tất cả>"
        dt.Rows.Add(dr)
        FillCombo_ZALNEREL(cbxNghe, dt.DefaultView)

        ' Starting with no selection leaves every combo's Text empty, which checkValidate treats
        ' as "not chosen", so the user must pick a grouping first.
        cbxHe.SelectedIndex = -1
        cbxKhoa.SelectedIndex = -1
        cbxKhoa_hoc.SelectedIndex = -1
        cbxNghe.SelectedIndex = -1
    End Sub
    ''' <summary>
    ''' Returns the name of the combo that decides the grouping, or "" after showing a message; the
    ''' caller treats "" as "do nothing".
    ''' </summary>
    Function checkValidate() As String
        checkValidate = ""
        If dtpNgay.Checked = False Then
            Thongbao("Bạn phải chọn thời gian tổng hợp đến", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
            Return ""
        End If
        Dim ck As Boolean = False
        Dim cbx As ComboBox
        ' Only the form's direct child controls are scanned; when several combos have text, the
        ' name kept is the last one met in Me.Controls order.
        For Each ctl As Control In Me.Controls
            If ctl.GetType.Name = "ComboBox" Then
                cbx = ctl
                If cbx.Text <> "" Then ck = True : checkValidate = ctl.Name
            End If
        Next
        If ck = False Then
            Thongbao("Bạn phải chọn 1 trong các hình thức tổng hợp", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
            Return ""
        End If
    End Function
    ''' <summary>
    ''' Builds the detailed list: loads all students up to the chosen date, filters them in memory,
    ''' reshapes them by the grouping combo and prints.
    ''' </summary>
    Private Sub btnInDanhSach_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInDanhSach.Click
        Dim checkInput As String = checkValidate()

        If checkInput <> "" Then
            Dim ngayTongKetDen As DateTime = dtpNgay.Value.Date
            Dim tenBaoCao As String = "THÁNG " & ngayTongKetDen.Month.ToString & " NĂM " & ngayTongKetDen.Year.ToString
            Dim groupby1, groupby2 As String
            groupby1 = "" : groupby2 = ""
            Dim subnote, headerNote1 As String
            subnote = "" : headerNote1 = ""

            Dim dt As DataTable = UDB.SelectTableSP("STU_ThongKeDSSV", _
                                                    New SqlParameter("@Ngay_tong_hop", ngayTongKetDen))
            Dim dv As DataView = dt.DefaultView
            ' Starting from "1=1" lets every condition be appended as " AND ..."; with neither
            ' radio checked, no Ra_truong condition is added, so both values pass.
            Dim rowfilter As String = "1=1"
            If rdDangHoc.Checked = True Then rowfilter &= " AND Ra_truong = 0"
            If rdRaTruong.Checked = True Then rowfilter &= " AND Ra_truong = 1"
            Dim DTH As String = ""
            If cbxHe.Text <> "" Then
                ' The caption joins each non-empty selection, e.g. He "A" and Khoa "B" give " Hệ
                ' A; Khoa B"; "<Tất cả>" is shown in the caption but adds no filter.
                If subnote = "" Then subnote &= " Hệ " & cbxHe.Text
                If cbxHe.Text <> "<Tất cả>" Then rowfilter += " AND ID_he=" & cbxHe.SelectedValue
            End If
            If cbxKhoa.Text <> "" Then
                If subnote = "" Then subnote &= " Khoa " & cbxKhoa.Text Else subnote &= "; Khoa " & cbxKhoa.Text
                If cbxKhoa.Text <> "<Tất cả>" Then rowfilter += " AND ID_khoa=" & cbxKhoa.SelectedValue
            End If
            If cbxKhoa_hoc.Text <> "" Then
                If subnote = "" Then subnote &= " Khóa học " & cbxKhoa_hoc.Text Else subnote &= "; Khóa học " & cbxKhoa_hoc.Text
                If cbxKhoa_hoc.Text <> "<Tất cả>" Then rowfilter += " AND Khoa_hoc=" & cbxKhoa_hoc.SelectedValue
            End If
            If cbxNghe.Text <> "" Then
                If subnote = "" Then subnote &= " Nghề " & cbxNghe.Text Else subnote &= "; Nghề " & cbxNghe.Text
                If cbxNghe.Text <> "<Tất cả>" Then rowfilter += " AND ID_chuyen_nganh=" & cbxNghe.SelectedValue
            End If
            dv.RowFilter = rowfilter
            ' Copies the filtered rows into a new table so the builders below see only the
            ' matching students, whatever they later do to their own views.
            dt = dv.ToTable
            Dim dvOutput As New DataView
            ' checkInput is the combo name from checkValidate; each branch sets the report
            ' grouping fields, sort order and header labels.
            Select Case checkInput
                Case "cbxHe"
                    Dim dt1 As DataTable = codeDTOutPut(dt.DefaultView)
                    dvOutput = dt1.DefaultView
                    ' The filter is applied again on the display name, since the per-class table
                    ' keeps names but not IDs.
                    If cbxHe.Text <> "<Tất cả>" Then dvOutput.RowFilter = "Ten_he = '" & cbxHe.Text & "'"
                    groupby1 = "Ten_he"
                    groupby2 = "Khoa_hoc"
                    ' Every column in the built table is text, so these sorts are textual, e.g.
                    ' Khoa_hoc "10" sorts before "9".
                    dvOutput.Sort = "Ten_he, Khoa_hoc, Ten_lop"
                    headerNote1 = "HỆ ĐÀO TẠO: "
                    DTH = "KHÓA: "
                Case "cbxKhoa"
                    Dim dt1 As DataTable = codeDTOutPut(dt.DefaultView)
                    dvOutput = dt1.DefaultView
                    If cbxKhoa.Text <> "<Tất cả>" Then dvOutput.RowFilter = "Ten_khoa = '" & cbxKhoa.Text & "'"
                    groupby1 = "Ten_khoa"
                    groupby2 = "Ten_he"
                    dvOutput.Sort = "Ten_khoa , Ten_he , Ten_lop"
                    headerNote1 = "KHOA: "
                    DTH = "TÊN HỆ: "
                Case "cbxKhoa_hoc"
                    Dim dt1 As DataTable = codeDTOutPut(dt.DefaultView)
                    dvOutput = dt1.DefaultView
                    If cbxKhoa_hoc.Text <> "<Tất cả>" Then dvOutput.RowFilter = "Khoa_hoc = " & cbxKhoa_hoc.Text
                    groupby1 = "Khoa_hoc"
                    groupby2 = "Ten_he"
                    dvOutput.Sort = "Khoa_hoc , Ten_he , Ten_lop"
                    headerNote1 = "KHÓA: "
                    DTH = "TÊN HỆ: "
                ' Grouping by major gives one row per Chuyen_nganh, and the report's group bands
                ' are hidden below because both group fields are empty.
                Case "cbxNghe"
                    Dim dt1 As DataTable = codeDTNghe(dt.DefaultView, "Chuyen_nganh")
                    dvOutput = dt1.DefaultView
                    groupby1 = ""
                    groupby2 = ""
                    dvOutput.Sort = "Ten_lop"
            End Select
            Dim rpt As New STU_ThongKe_SiSo_New(dvOutput, tenBaoCao, groupby1, groupby2, headerNote1, DTH, subnote)
            If checkInput = "cbxNghe" Then rpt.setGroupVisable(False)
            rpt.Name = "STU_ThongKe_SiSo_New"
            PrintXtraReport_v2(rpt)
        End If
    End Sub
    ''' <summary>
    ''' Returns two summary tables in fixed order: index 0 has one row per faculty, index 1 one row
    ''' per intake; btnTomTat depends on this order.
    ''' </summary>
    Private Function codeDTTomTat(ByVal dv As DataView, Optional ByVal Chuyen_nganh_OR_Khoa_hoc As String = "Chuyen_nganh") As List(Of DataTable)
        Dim ListDT As New List(Of DataTable)
        dtOutPut = New DataTable
        dtOutPut.Columns.Add("Ten_lop")
        dtOutPut.Columns.Add("Lop_tong")
        dtOutPut.Columns.Add("Lop_CD")
        dtOutPut.Columns.Add("Lop_TC")
        dtOutPut.Columns.Add("HSSV_TS")
        dtOutPut.Columns.Add("HSS_Nam")
        dtOutPut.Columns.Add("HSSV_Nu")

        ' Per-He columns come from the levels of the rows counted, so they follow the radio chosen.
        ' SetKhoa loops over this same table, so it never writes a column that was not added. For
        ' example, ID_he 9 adds 9_SoLop, 9_SoHSSV, 9_Nam and 9_Nu.
        Dim dtHe As DataTable = dv.ToTable(True, "ID_he")
        For Each dr As DataRow In dtHe.Rows
            Dim idhe As Integer = dr("ID_he")
            dtOutPut.Columns.Add(idhe & "_SoLop")
            dtOutPut.Columns.Add(idhe & "_SoHSSV")
            dtOutPut.Columns.Add(idhe & "_Nam")
            dtOutPut.Columns.Add(idhe & "_Nu")
        Next

        Dim table As DataTable = dv.ToTable
        ' With the view sorted on faculty name, the distinct list below comes out in name order,
        ' so faculty rows are added alphabetically.
        dv.Sort = "Ten_Khoa"
        Dim listTemp As New List(Of String)


        Dim dt As DataTable = dv.ToTable(True, "Ten_khoa")
        For Each drTKhoa As DataRow In dt.Rows
            Dim Ten_Khoa As String = drTKhoa("Ten_Khoa")
            dv.RowFilter = "Ten_Khoa = '" & Ten_Khoa & "'"
            Dim dtK As New DataTable
            dtK = dv.ToTable
            Dim dvK As New DataView
            dvK = dtK.DefaultView
            Dim dtr As DataRow = dtOutPut.NewRow

            SetKhoa(dtr, dvK, Ten_Khoa, dtHe)
            dtOutPut.Rows.Add(dtr)
            ' Clearing the filter after each faculty lets the next pass, and the intake pass after
            ' the loop, see every row again.
            dv.RowFilter = "1=1"
        Next

        ListDT.Add(dtOutPut)

        ' Clone copies the columns, including the per-He ones, without rows, so SetKhoa can fill
        ' intake rows the same way.
        Dim dtOutPutKhoa_hoc As DataTable = dtOutPut.Clone
        ' Intakes also come from the rows counted, one summary row each.
        Dim dtKhoa_hoc As DataTable = dv.ToTable(True, "Khoa_hoc")
        For Each drKH As DataRow In dtKhoa_hoc.Rows
            Dim Khoa_hoc As Integer = drKH("Khoa_hoc")
            dv.RowFilter = "Khoa_hoc = " & Khoa_hoc
            Dim dtK As DataTable = dv.ToTable
            Dim dvK As DataView = dtK.DefaultView
            Dim dtr As DataRow = dtOutPutKhoa_hoc.NewRow

            SetKhoa(dtr, dvK, "Khóa " & Khoa_hoc, dtHe)
            dtOutPutKhoa_hoc.Rows.Add(dtr)
            dv.RowFilter = "1=1"
        Next
        ListDT.Add(dtOutPutKhoa_hoc)
        Return ListDT
    End Function
    ''' <summary>
    ''' Fills one summary row from the students in dvKhoa, labelled tenKhoa; it changes dvKhoa's
    ''' filter and sort, so each caller passes a fresh view.
    ''' </summary>
    Sub SetKhoa(ByVal dr As DataRow, ByVal dvKhoa As DataView, ByVal tenKhoa As String, ByVal dtHe As DataTable)
        dr("Ten_lop") = tenKhoa
        Dim StrName As String = ""
        Dim index As Integer = 0
        Dim soLopSoHSSV As Integer = dvKhoa.Count
        Dim lopCD As Integer = 0
        Dim lopTC As Integer = 0
        dr("HSSV_TS") = soLopSoHSSV
        ' Males are rows with ID_gioi_tinh 0; HSSV_Nu is the total minus males, so every other
        ' gender value counts there.
        dvKhoa.RowFilter = "ID_gioi_tinh = 0"
        dr("HSS_Nam") = dvKhoa.Count
        dr("HSSV_Nu") = soLopSoHSSV - dvKhoa.Count
        dvKhoa.RowFilter = ""
        dvKhoa.Sort = "Ten_lop"
        ' With rows sorted by class, each change of Ten_lop counts one class and is tested on its
        ' first row: class A with ID_he 9 (2 rows) and B with ID_he 12 (3 rows) give Lop_tong 2,
        ' Lop_TC 1, Lop_CD 1, HSSV_TS 5.
        For i As Integer = 0 To dvKhoa.Count - 1
            If dvKhoa(i)("Ten_lop") <> StrName Then
                StrName = dvKhoa(i)("Ten_lop")
                index += 1
                If (dvKhoa(i)("ID_he") >= 10 And dvKhoa(i)("ID_he") <= 16) Then
                    lopCD += 1
                End If
                If dvKhoa(i)("ID_he") = 9 Then lopTC += 1
            End If
        Next
        dr("Lop_tong") = index
        dr("Lop_CD") = lopCD
        dr("Lop_TC") = lopTC

        ' For each level in dtHe, a cell is written only when its count is above zero, so zero
        ' counts stay DBNull; the per-level Nam and Nu use genders 0 and 1 exactly.
        For Each dr1 As DataRow In dtHe.Rows
            Dim idhe As Integer = dr1("ID_he")
            dvKhoa.RowFilter = "ID_he = " & idhe & " AND ID_gioi_tinh = 0"
            If dvKhoa.Count > 0 Then dr(idhe & "_Nam") = dvKhoa.Count

            dvKhoa.RowFilter = "ID_he = " & idhe & " AND ID_gioi_tinh = 1"
            If dvKhoa.Count > 0 Then dr(idhe & "_Nu") = dvKhoa.Count

            dvKhoa.RowFilter = "ID_he=" & idhe
            ' The class count for a level is the number of distinct Ten_lop values among that
            ' level's rows.
            If dvKhoa.ToTable(True, "Ten_lop").Rows.Count > 0 Then dr(idhe & "_SoLop") = dvKhoa.ToTable(True, "Ten_lop").Rows.Count

            dvKhoa.RowFilter = "ID_he = " & idhe
            If dvKhoa.Count > 0 Then dr(idhe & "_SoHSSV") = dvKhoa.Count
        Next
    End Sub
    ''' <summary>
    ''' Builds one output row per distinct value of the named column (Chuyen_nganh by default), with
    ''' head counts, gender split, counts for selected ID_dan_toc codes, and religion counts.
    ''' </summary>
    Private Function codeDTNghe(ByVal dv As DataView, Optional ByVal Chuyen_nganh_OR_Khoa_hoc As String = "Chuyen_nganh") As DataTable
        dtOutPut = New DataTable
        dtOutPut.Columns.Add("Khoa_hoc")
        dtOutPut.Columns.Add("Ten_he")
        dtOutPut.Columns.Add("Ten_khoa")
        dtOutPut.Columns.Add("Ten_lop")
        dtOutPut.Columns.Add("Chuyen_nganh")
        dtOutPut.Columns.Add("Si_so")
        dtOutPut.Columns.Add("Nam")
        dtOutPut.Columns.Add("Nu")
        dtOutPut.Columns.Add("Cham")
        dtOutPut.Columns.Add("Hoa")
        dtOutPut.Columns.Add("Kho_me")
        dtOutPut.Columns.Add("Khac")
        dtOutPut.Columns.Add("Dang_vien")
        dtOutPut.Columns.Add("Doan_vien")
        dtOutPut.Columns.Add("Phat")
        dtOutPut.Columns.Add("Thien_chua")
        dtOutPut.Columns.Add("Tinh_lanh")
        dtOutPut.Columns.Add("Cao_dai")
        dtOutPut.Columns.Add("Hoa_hao")
        dtOutPut.Columns.Add("Khac_TG")
        Dim table As DataTable = dv.ToTable
        dv.Sort = Chuyen_nganh_OR_Khoa_hoc
        Dim listChuyenNganh As New List(Of String)

        ' The loop runs once per source row over the sorted view; a value already in the list is
        ' skipped, so each group is built once, when its first row is met.
        For i As Integer = 0 To table.Rows.Count - 1
            Dim str As String = dv(i)(Chuyen_nganh_OR_Khoa_hoc)
            If listChuyenNganh.Contains(str) = False Then
                listChuyenNganh.Add(str)
                dv.RowFilter = Chuyen_nganh_OR_Khoa_hoc & " = '" & str & "'"
                Dim dt As New DataTable
                dt = dv.ToTable
                Dim dvdt As New DataView
                dvdt = dt.DefaultView
                Dim dr As DataRow = dtOutPut.NewRow
                dr("Ten_lop") = str
                ' Descriptive fields come from the group's first row only, so a group spanning
                ' several intakes, levels or faculties shows the first one's values.
                dr("Khoa_hoc") = dvdt(0)("Khoa_hoc")
                dr("Ten_he") = dvdt(0)("Ten_he")
                dr("Ten_khoa") = dvdt(0)("Ten_khoa")
                dr("Chuyen_nganh") = dvdt(0)("Chuyen_nganh")
                dr("Si_so") = dvdt.Count

                dvdt.RowFilter = "ID_gioi_tinh = 0"
                dr("Nam") = dvdt.Count
                ' Females are the group size minus gender 0 rows, as in SetKhoa.
                dr("Nu") = dt.Rows.Count - dvdt.Count

                dr("Doan_vien") = ""
                dr("Dang_vien") = ""

                ' Each of these counts rows with exactly the given ID_dan_toc code; codes not
                ' listed are not counted in any of these four columns.
                dvdt.RowFilter = "ID_dan_toc = 48"
                dr("Cham") = dvdt.Count

                dvdt.RowFilter = "ID_dan_toc = 79"
                dr("Hoa") = dvdt.Count

                dvdt.RowFilter = "ID_dan_toc = 29"
                dr("Kho_me") = dvdt.Count

                dvdt.RowFilter = "ID_dan_toc =27"
                dr("Khac") = dvdt.Count


                ' T starts at the group size and loses each religion match, leaving Khac_TG as the
                ' rest: 30 students with 10 and 5 in the first two patterns and none elsewhere
                ' give Khac_TG 15. A value matching two patterns is taken off once per match.
                Dim T As Integer = dt.Rows.Count
                dvdt.RowFilter = "Ton_giao LIKE '%Phật%'"
                dr("Phat") = dvdt.Count
                T -= dvdt.Count

                dvdt.RowFilter = "Ton_giao LIKE '%Thiên%'"
                dr("Thien_chua") = dvdt.Count
                T -= dvdt.Count

                dvdt.RowFilter = "Ton_giao LIKE '%Tin%'"
                dr("Tinh_lanh") = dvdt.Count
                T -= dvdt.Count

                dvdt.RowFilter = "Ton_giao LIKE '%Cao%'"
                dr("Cao_dai") = dvdt.Count
                T -= dvdt.Count

                dvdt.RowFilter = "Ton_giao LIKE '%Hòa%'"
                dr("Hoa_hao") = dvdt.Count
                T -= dvdt.Count

                dr("Khac_TG") = T

                dtOutPut.Rows.Add(dr)

                ' Clearing the filter restores the full sorted view, so dv(i) in the next pass
                ' indexes all rows again.
                dv.RowFilter = "1=1"
            End If
        Next
        Return dtOutPut
    End Function
    ''' <summary>
    ''' Builds the same columns and counts as codeDTNghe, but with one row per class (Ten_lop), for
    ''' grouping by level, faculty or intake.
    ''' </summary>
    Private Function codeDTOutPut(ByVal dv As DataView) As DataTable
        dtOutPut = New DataTable
        ' Columns added by name only are String columns, so counts are stored as text and sorts on
        ' them follow text order.
        dtOutPut.Columns.Add("Khoa_hoc")
        dtOutPut.Columns.Add("Ten_he")
        dtOutPut.Columns.Add("Ten_khoa")
        dtOutPut.Columns.Add("Ten_lop")
        dtOutPut.Columns.Add("Chuyen_nganh")
        dtOutPut.Columns.Add("Si_so")
        dtOutPut.Columns.Add("Nam")
        dtOutPut.Columns.Add("Nu")
        dtOutPut.Columns.Add("Cham")
        dtOutPut.Columns.Add("Hoa")
        dtOutPut.Columns.Add("Kho_me")
        dtOutPut.Columns.Add("Khac")
        dtOutPut.Columns.Add("Dang_vien")
        dtOutPut.Columns.Add("Doan_vien")
        dtOutPut.Columns.Add("Phat")
        dtOutPut.Columns.Add("Thien_chua")
        dtOutPut.Columns.Add("Tinh_lanh")
        dtOutPut.Columns.Add("Cao_dai")
        dtOutPut.Columns.Add("Hoa_hao")
        dtOutPut.Columns.Add("Khac_TG")
        Dim table As DataTable = dv.ToTable
        dv.Sort = "Ten_lop"
        Dim listChuyenNganh As New List(Of String)

        For i As Integer = 0 To table.Rows.Count - 1
            Dim str As String = dv(i)("Ten_lop")
            If listChuyenNganh.Contains(str) = False Then
                listChuyenNganh.Add(str)
                dv.RowFilter = "Ten_lop = '" & str & "'"
                Dim dt As New DataTable
                dt = dv.ToTable
                Dim dvdt As New DataView
                dvdt = dt.DefaultView
                Dim dr As DataRow = dtOutPut.NewRow
                dr("Ten_lop") = str
                dr("Khoa_hoc") = dvdt(0)("Khoa_hoc")
                dr("Ten_he") = dvdt(0)("Ten_he")
                dr("Ten_khoa") = dvdt(0)("Ten_khoa")
                dr("Chuyen_nganh") = dvdt(0)("Chuyen_nganh")
                dr("Si_so") = dvdt.Count

                dvdt.RowFilter = "ID_gioi_tinh = 0"
                dr("Nam") = dvdt.Count
                dr("Nu") = dt.Rows.Count - dvdt.Count

                dr("Doan_vien") = ""
                dr("Dang_vien") = ""

                dvdt.RowFilter = "ID_dan_toc = 48"
                dr("Cham") = dvdt.Count

                dvdt.RowFilter = "ID_dan_toc = 79"
                dr("Hoa") = dvdt.Count

                dvdt.RowFilter = "ID_dan_toc = 29"
                dr("Kho_me") = dvdt.Count

                dvdt.RowFilter = "ID_dan_toc =27"
                dr("Khac") = dvdt.Count


                Dim T As Integer = dt.Rows.Count
                dvdt.RowFilter = "Ton_giao LIKE '%Phật%'"
                dr("Phat") = dvdt.Count
                T -= dvdt.Count

                dvdt.RowFilter = "Ton_giao LIKE '%Thiên%'"
                dr("Thien_chua") = dvdt.Count
                T -= dvdt.Count

                dvdt.RowFilter = "Ton_giao LIKE '%Tin%'"
                dr("Tinh_lanh") = dvdt.Count
                T -= dvdt.Count

                dvdt.RowFilter = "Ton_giao LIKE '%Cao%'"
                dr("Cao_dai") = dvdt.Count
                T -= dvdt.Count

                dvdt.RowFilter = "Ton_giao LIKE '%Hòa%'"
                dr("Hoa_hao") = dvdt.Count
                T -= dvdt.Count

                dr("Khac_TG") = T

                dtOutPut.Rows.Add(dr)

                dv.RowFilter = "1=1"
            End If
        Next
        Return dtOutPut
    End Function
    Function getOutputKhoa_hoc(ByVal _dt As DataTable) As DataTable
        ' Works on a copy, so the added Tong_so column and the view changes leave the caller's
        ' table as it was.
        Dim dt As DataTable = _dt.Copy()
        dt.Columns.Add("Tong_so", GetType(Integer))
        Dim dv As DataView = dt.DefaultView
        dv.Sort = "Khoa_hoc , Ten_he , Ten_lop"
        Dim lstName As New List(Of String)
        For i As Integer = 0 To dv.Count - 1
            If lstName.Contains(dv(i)("Ten_lop")) = False Then
                lstName.Add(dv(i)("Ten_lop"))
                dv.RowFilter = "Ten_lop = " & dv(i)("Ten_lop")
            End If
        Next

        Return dt
    End Function
    ''' <summary>
    ''' Delete in any of the four combos clears all of them, so the list button then stops at
    ''' checkValidate until a grouping is picked again.
    ''' </summary>
    Private Sub cbxKhoa_hoc_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cbxKhoa_hoc.KeyDown, cbxKhoa.KeyDown, cbxHe.KeyDown, cbxNghe.KeyDown
        Try
            If e.KeyCode = Keys.Delete Then
                cbxNghe.SelectedIndex = -1
                cbxKhoa_hoc.SelectedIndex = -1
                cbxKhoa.SelectedIndex = -1
                cbxHe.SelectedIndex = -1
            End If
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Builds the summary report from the date and radios only; the combos and the date picker's
    ''' checkbox are not consulted here.
    ''' </summary>
    Private Sub btnTomTat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTomTat.Click

        Dim ngayTongKetDen As DateTime = dtpNgay.Value.Date
        Dim tenBaoCao As String = "THÁNG " & ngayTongKetDen.Month.ToString & " NĂM " & ngayTongKetDen.Year.ToString
        Dim groupby1, groupby2 As String : groupby1 = "" : groupby2 = ""
        Dim subnote, headerNote1 As String : subnote = "" : headerNote1 = ""

        Dim dt As DataTable = UDB.SelectTableSP("STU_ThongKeDSSV", _
                                                New SqlParameter("@Ngay_tong_hop", ngayTongKetDen))
        ' Each radio narrows the rows to Ra_truong 0 or 1 before counting; with neither checked,
        ' all students are counted.
        If rdDangHoc.Checked = True Then
            Dim dv As DataView = dt.DefaultView
            dv.RowFilter = "Ra_truong = 0"
            dt = dv.ToTable
        End If
        If rdRaTruong.Checked = True Then
            Dim dv As DataView = dt.DefaultView
            dv.RowFilter = "Ra_truong = 1"
            dt = dv.ToTable
        End If
        Dim dvoutput As New DataView
        Dim listDt As New List(Of DataTable)
        Dim tb, tbkhoa_hoc As DataTable
        ' The first table (faculty rows, labelled in Ten_lop) becomes the main view sorted by
        ' label; the second (intake rows) is passed to the report as a separate view.
        listDt = codeDTTomTat(dt.DefaultView, "Chuyen_nganh")
        tb = listDt(0)
        tbkhoa_hoc = listDt(1)
        dvoutput = tb.DefaultView
        groupby1 = ""
        groupby2 = ""
        dvoutput.Sort = "Ten_lop"
        Dim rpt As New STU_ThongKe_SiSo_New_TomTat(dvoutput, tbkhoa_hoc.DefaultView, tenBaoCao, groupby1, groupby2, headerNote1, subnote)
        PrintXtraReport_v2(rpt)
    End Sub
    Private Sub cbxKhoa_hoc_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxKhoa_hoc.SelectedIndexChanged

    End Sub

    Private Sub btnThoat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnThoat.Click
        Me.Close()
    End Sub
End Class
