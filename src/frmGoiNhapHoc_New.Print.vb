' Prints enrolment papers and summary reports for the intake year chosen in cmbNam_nhap_hoc, and
' exports the student grid to Excel. Each handler reads the form's combos or the grid and loads
' rows through GoiNhapHoc_New_BLL or stored procedures. It shapes them into DataTables or
' DataViews and hands them to an XtraReport class for PrintXtraReport or PrintXtraReport_v2.
' codeDTTomTat and SetKhoa together build the headcount tables. codeDTTomTat adds four columns for
' each intake program, and SetKhoa fills one row by applying row filters one after another to a
' view it is given.
Imports ESS.MenuData
Imports ESS.MenuDataTableAdapters
Imports ESS.Library
Imports System.Data.SqlClient
Imports System.Data
Imports ESS.Machine.UDB

Partial Public Class frmGoiNhapHoc_New
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Prints the admission slip for a single student and stops with a message unless exactly one
    ''' grid row has Chon ticked. Only the first row returned by InPhieu_NhapTruong is read. For
    ''' example, Ten_he "A" and Chuyen_nganh "B" give the label "A : B".
    ''' </summary>
    Private Sub cmdPrint1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint1.Click
        Try
            ' A view of its own over the grid's rows, so the filter below does not change the grid.
            Dim dv As DataView = New DataView(CType(Me.grvDanhSachSinhVien.DataSource, DataView).Table)
            dv.RowFilter = "Chon = True"
            If dv.Count > 1 Then
                Thongbao("Chỉ được chọn từng sinh viên để in", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            ElseIf dv.Count = 0 Then
                Thongbao("Bạn chưa chọn sinh viên nào", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            End If
            Dim dt As DataTable

            GetReportHeader()
            Dim oBLL As New ESS.BLL.BLL.GoiNhapHoc_New_BLL
            ' The one ticked row is printed.
            Dim ID_sv As Integer = dv(0)("ID_sv")
            dt = oBLL.InPhieu_NhapTruong(ID_sv)
            Dim TenNganh As String = dt.Rows(0)("Ten_he").ToString & " : " & dt.Rows(0)("Chuyen_nganh").ToString
            Dim kieuThi As String = ""
            ' A null Doi_tuong_TS gives no note. Codes 3, 11 and 12 map to the THCS note and 6
            ' maps to the THPT note. Any other code leaves kieuThi empty.
            If IsDBNull(dt.Rows(0)("Doi_tuong_TS")) Then
                kieuThi = ""
            ElseIf dt.Rows(0)("Doi_tuong_TS") = 3 Then
                kieuThi = "(Trình độ văn hóa : THCS)"
            ElseIf dt.Rows(0)("Doi_tuong_TS") = 11 Then
                kieuThi = "(Trình độ văn hóa : THCS)"
            ElseIf dt.Rows(0)("Doi_tuong_TS") = 12 Then
                kieuThi = "(Trình độ văn hóa : THCS)"
            ElseIf dt.Rows(0)("Doi_tuong_TS") = 6 Then
                kieuThi = "(Trình độ văn hóa : THPT)"
            End If
            Dim rpt As rpt_PhieuNhapHoc_New = New rpt_PhieuNhapHoc_New(dt, TenNganh, kieuThi)
            PrintXtraReport_v2(rpt)
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the selected class's capacity and how many students it already holds for the chosen
    ''' year. If Load_SoSV_Lop returns a table with no rows, Rows(0) throws and the catch below
    ''' shows the error text.
    ''' </summary>
    Private Sub cboLop_hoc_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboLop_hoc.SelectedIndexChanged
        Try
            If cboLop_hoc.Text = "" Then Exit Sub

            Dim oBLL As New ESS.BLL.BLL.GoiNhapHoc_New_BLL

            Dim dt As DataTable = oBLL.Load_SoSV_Lop(CInt(cboLop_hoc.SelectedValue))

            If dt Is Nothing Then Exit Sub
            txtSV_toi_da.Text = dt.Rows(0)("So_sv")

            dt = oBLL.Load_SoSV_DaNhapLop(cboLop_hoc.Text, cmbNam_nhap_hoc.Text)
            ' Each returned row is one student already placed in the class, so the row count is
            ' the figure displayed. An empty result shows 0.
            If dt.Rows.Count > 0 Then
                txtSV_Nhap_lop.Text = dt.Rows.Count
            Else
                txtSV_Nhap_lop.Text = 0
            End If
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub grcDanhSachSinhVien_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grcDanhSachSinhVien.Click

    End Sub

    ''' <summary>
    ''' Reloads the grid only when loader is True and a year is chosen. Any error from LoadData is
    ''' caught and dropped without a message.
    ''' </summary>
    Private Sub cmbNam_nhap_hoc_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbNam_nhap_hoc.SelectedIndexChanged
        Try
            If Not loader Or cmbNam_nhap_hoc.Text.Trim = "" Then Exit Sub
            LoadData()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEdit.Click
    End Sub

    ''' <summary>
    ''' Builds a checklist report of submitted documents. It adds a column "T" plus ID_giay_to for
    ''' each document type of the year and writes "X" where a student has handed that document in.
    ''' For example, type 5 gives column "T5", and a student who submitted type 5 gets "X" in it.
    ''' </summary>
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        ' This handler has no Try block, so a non-numeric year throws out of it; a blank one does nothing.
        If cmbNam_nhap_hoc.Text.Trim = "" Then Exit Sub
        Dim Nam_nhap_hoc As Integer = Integer.Parse(Me.cmbNam_nhap_hoc.Text)

        Dim pas(1) As SqlParameter
        pas(0) = New SqlParameter("@Nam_nhap_hoc", Nam_nhap_hoc)
        pas(1) = New SqlParameter("@ID_he", cboTen_he.SelectedValue)
        Dim dt_HSSV As DataTable = SelectTableSP("STU_HoSoNop_LoadSV", pas)
        Dim dt_GiayTo As DataTable = SelectTable("SELECT * FROM STU_LoaiGiayTo WHERE Nam_nhap_hoc = " & Nam_nhap_hoc)

        For i As Integer = 0 To dt_GiayTo.Rows.Count - 1
            ' The Contains check stops DataColumnCollection.Add from throwing when a document type
            ' ID repeats or the column already exists in the procedure's result.
            If Not dt_HSSV.Columns.Contains("T" & dt_GiayTo.Rows(i)("ID_giay_to")) Then
                dt_HSSV.Columns.Add("T" & dt_GiayTo.Rows(i)("ID_giay_to"), GetType(String))
            End If
        Next

        ProgressBar1.Visible = True
        For sv As Integer = 0 To dt_HSSV.Rows.Count - 1
            ' Progress is scaled so the last row reaches 100. With 5 rows, row 2 gives 100*2/4 =
            ' 50. The guard skips the update for a single row, where the divisor would be zero.
            If dt_HSSV.Rows.Count > 1 Then ProgressBar1.Value = (100 * sv) / (dt_HSSV.Rows.Count - 1)
            Dim id_sv As Integer = dt_HSSV.Rows(sv)("ID_sv")
            ' Runs one query per student to fetch the document types that student has submitted.
            Dim dt_HSSV_Nop As DataTable = SelectTable("SELECT hsn.ID_giay_to,lgt.Ma_giay_to FROM STU_Hosonop hsn JOIN STU_LoaiGiayTo lgt ON lgt.ID_giay_to = hsn.ID_giay_to WHERE ID_sv = " & id_sv)
            Dim id_giay_to As Integer = 0
            For g As Integer = 0 To dt_HSSV_Nop.Rows.Count - 1
                id_giay_to = dt_HSSV_Nop.Rows(g)("ID_giay_to")
                ' A submitted document whose type is not in this year's list has no column and is
                ' skipped.
                If dt_HSSV.Columns.Contains("T" & id_giay_to) Then
                    dt_HSSV.Rows(sv)("T" & id_giay_to) = "X"
                End If
            Next
        Next
        ProgressBar1.Visible = False

        Dim kytu As String = "HỆ : " & cboTen_he.Text & " NĂM " & cmbNam_nhap_hoc.Text

        ' The report receives the marked student view, the document-type view that drives its
        ' columns, the student count and the heading "HỆ : <system> NĂM <year>".
        Dim rpt As rtpChiTiet_KhoanNop_NhapTruong_TongHop = New rtpChiTiet_KhoanNop_NhapTruong_TongHop(dt_HSSV.DefaultView, dt_GiayTo.DefaultView, "", dt_HSSV.Rows.Count, kytu, cboTen_he.SelectedValue)
        PrintXtraReport(rpt)
    End Sub

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Exports whatever the grid control currently shows. It warns instead when the grid has no
    ''' data source.
    ''' </summary>
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        Try
            If grvDanhSachSinhVien.DataSource Is Nothing Then
                Thongbao("Không có dữ liệu !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            End If

            ExportToExcel(grcDanhSachSinhVien)
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    ''' <summary>
    ''' Prints a count of students per district for the year. Any error is swallowed, so a failure
    ''' simply prints nothing.
    ''' </summary>
    Private Sub BarButtonItem5_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        Try
            Dim oBLL As New ESS.BLL.BLL.GoiNhapHoc_New_BLL
            Dim dv As DataView = oBLL.Load_DanhSach_TongHop(Me.cmbNam_nhap_hoc.Text).DefaultView
            Dim dt As New DataTable
            dt.Columns.Add("Ten_huyen", GetType(String))
            dt.Columns.Add("Ten_tinh", GetType(String))
            dt.Columns.Add("So_luong", GetType(String))

            ' The distinct ID_huyen_tt values give one pass per district. Each pass filters the
            ' view and records that district's names and the matching row count. For example,
            ' three students in one district give one row with So_luong "3".
            Dim dtTemp As DataTable = dv.ToTable(True, "ID_huyen_tt")
            Dim dr As DataRow
            Dim drNew As DataRow
            For Each dr In dtTemp.Rows
                dv.RowFilter = "ID_huyen_tt = '" & dr("ID_huyen_tt") & "'"
                If dv.Count > 0 Then
                    drNew = dt.NewRow
                    drNew("Ten_huyen") = dv.Item(0)("Ten_huyen").ToString
                    drNew("Ten_tinh") = dv.Item(0)("Ten_tinh").ToString
                    drNew("So_luong") = dv.Count
                    dt.Rows.Add(drNew)
                End If
                ' Resetting the filter to "1=1" shows every row again before the next district's
                ' filter is set.
                dv.RowFilter = "1=1"
            Next
            dv = dt.DefaultView
            ' Rows are sorted by province and then district, and the report receives the sorted
            ' copy made by ToTable.
            dv.Sort = "Ten_tinh, Ten_huyen"

            Dim rpt As STU_ThongKe_SL
            rpt = New STU_ThongKe_SL(dv.ToTable)
            PrintXtraReport_v2(rpt)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Prints only the rows that pass the grid's current filter. The title follows
    ''' cboHien_thi_theo: indexes 0 to 3 have their own titles, and any other index uses the general
    ''' title.
    ''' </summary>
    Private Sub BarButtonItem8_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem8.ItemClick
        Try
            Dim dt As DataTable
            Dim dv As DataView = GetFilteredDataView(Me.grcDanhSachSinhVien)
            dt = dv.ToTable

            Dim tieuDe As String = ""
            Select Case cboHien_thi_theo.SelectedIndex
                Case 0 : tieuDe = "DANH SÁCH SINH VIÊN NHẬP HỌC NĂM " & cmbNam_nhap_hoc.Text
                Case 1 : tieuDe = "DANH SÁCH SINH VIÊN ĐÃ NHẬP TRƯỜNG NĂM " & cmbNam_nhap_hoc.Text
                Case 2 : tieuDe = "DANH SÁCH SINH VIÊN NHẬP TRƯỜNG NHƯNG CHƯA PHÂN LỚP NĂM " & cmbNam_nhap_hoc.Text
                Case 3 : tieuDe = "DANH SÁCH SINH VIÊN CHƯA NHẬP TRƯỜNG NĂM " & cmbNam_nhap_hoc.Text
                Case Else : tieuDe = "DANH SÁCH SINH VIÊN NHẬP TRƯỜNG NĂM " & cmbNam_nhap_hoc.Text
            End Select
            Dim rpt As New rptDanhSachGoiNhapHoc(dt.DefaultView, tieuDe)
            rpt.Name = "rptDanhSachGoiNhapHoc"

            PrintXtraReport_v2(rpt)
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub BarButtonItem9_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem9.ItemClick
        Try
            ' The year text is passed as it stands in the parameter "nam".
            Dim pas As New SqlParameter("nam", Me.cmbNam_nhap_hoc.Text)
            Dim dt As DataTable = SelectTableSP("STU_Load_DanhSach_NhapHoc_THCS", pas)
            Dim rpt As rpt_DanhSachHeBoTucNghe = New rpt_DanhSachHeBoTucNghe(dt)
            PrintXtraReport(rpt)
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub BarButtonItem10_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem10.ItemClick
        Try

            Dim pas As New SqlParameter("nam", Me.cmbNam_nhap_hoc.Text)
            Dim dt As DataTable = SelectTableSP("STU_DanhSach_NhapHoc_New", pas)

            Dim TieuDe As String = "DANH SÁCH HỌC SINH, SINH VIÊN NHẬP HỌC - NĂM " & cmbNam_nhap_hoc.Text
            Dim rpt As rpt_DanhSach_NhapHoc_New = New rpt_DanhSach_NhapHoc_New(dt, TieuDe)
            PrintXtraReport(rpt)
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    ''' <summary>
    ''' Prints headcounts by faculty and by course year, with no error handling, so any failure
    ''' propagates. codeDTTomTat returns the per-faculty table first and the per-course table
    ''' second. The report also receives today's date as text and fixed label strings.
    ''' </summary>
    Private Sub BarButtonItem6_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick
        Dim TenTinh As String = ""
        Dim TenHuyen As String = ""
        Dim GioiTinh As String = ""
        Dim TenHe As String = ""

        Dim Date_Print As String = "NGÀY " & Now.Day.ToString & " THÁNG " & Now.Month.ToString & " NĂM " & Now.Year.ToString

        Dim dt As DataTable
        dt = SelectTableSP("STU_Load_DanhSach_TongHop", New SqlParameter("@Nam_nhap_hoc", Me.cmbNam_nhap_hoc.Text))
        Dim dv As New DataView
        Dim arr As New List(Of DataTable)
        arr = codeDTTomTat(dt.DefaultView, "Chuyen_nganh")

        Dim dtReport As DataTable = arr(0)
        Dim dtSource As DataTable = arr(1)

        dv = dtReport.DefaultView
        TenTinh = ""
        TenHuyen = ""
        GioiTinh = "KHÓA: "
        TenHe = "TÊN HỆ: "

        Dim rpt As New STU_ThongKe_SiSo_He_Khoa_Nghe(dv, dtSource.DefaultView, Date_Print, TenTinh, TenHuyen, GioiTinh, TenHe)
        PrintXtraReport_v2(rpt)
    End Sub

    ''' <summary>
    ''' Returns two tables with the same columns. Besides the five fixed columns, each program row
    ''' from Loc_he_tuyen_sinh adds four columns named ID_he_Trinh_do_suffix, with a null
    ''' Doi_tuong_TS taken as 0. For example, ID_he 2 with a null value adds "2_0_SoHSSV",
    ''' "2_0_Nam", "2_0_Nu" and "2_0_DT". The first table is also kept in dtOutPut.
    ''' </summary>
    Private Function codeDTTomTat(ByVal dv As DataView, Optional ByVal Chuyen_nganh_OR_Khoa_hoc As String = "Chuyen_nganh") As List(Of DataTable)
        Dim arr As New List(Of DataTable)
        dtOutPut = New DataTable
        dtOutPut.Columns.Add("Ten_khoa")
        dtOutPut.Columns.Add("HSSV_TS")
        dtOutPut.Columns.Add("HSSV_Nam")
        dtOutPut.Columns.Add("HSSV_Nu")
        dtOutPut.Columns.Add("HSSV_DT")

        Dim dtHe As DataTable = SelectTableSP("Loc_he_tuyen_sinh", New SqlParameter("@Nam_nhap_hoc", Me.cmbNam_nhap_hoc.Text))
        Dim dr_he As DataRow
        For Each dr_he In dtHe.Rows
            Dim ID_he As Integer = dr_he("ID_he")
            Dim Trinh_do As Integer
            If IsDBNull(dr_he("Doi_tuong_TS")) Then
                Trinh_do = 0
            Else
                Trinh_do = dr_he("Doi_tuong_TS")
            End If
            dtOutPut.Columns.Add(ID_he & "_" & Trinh_do & "_" & "SoHSSV")
            dtOutPut.Columns.Add(ID_he & "_" & Trinh_do & "_" & "Nam")
            dtOutPut.Columns.Add(ID_he & "_" & Trinh_do & "_" & "Nu")
            dtOutPut.Columns.Add(ID_he & "_" & Trinh_do & "_" & "DT")
        Next


        Dim dtSource As DataTable = dv.ToTable
        ' Sorting first makes the distinct faculty list below come out in name order.
        dv.Sort = "Ten_Khoa"
        Dim arrTenChuyenNganh As New List(Of String)
        Dim dtTenKhoa As DataTable = dv.ToTable(True, "Ten_khoa")
        Dim drKhoa As DataRow
        For Each drKhoa In dtTenKhoa.Rows
            Dim TenKhoa As String = drKhoa("Ten_Khoa")
            ' The faculty's rows are copied into a table of their own. SetKhoa can then overwrite
            ' that copy's RowFilter without disturbing dv.
            dv.RowFilter = "Ten_Khoa = '" & TenKhoa & "'"
            Dim dtTemp As New DataTable
            dtTemp = dv.ToTable
            Dim dvNganh As New DataView
            dvNganh = dtTemp.DefaultView
            Dim r As DataRow = dtOutPut.NewRow()
            SetKhoa(r, dvNganh, TenKhoa, dtHe)
            dtOutPut.Rows.Add(r)
            dv.RowFilter = "1=1"
        Next
        arr.Add(dtOutPut)

        '----------------------- Tong Hop --------------------------------
        Dim dtOutPut_KhoaHoc As DataTable = dtOutPut.Clone
        ' The query keeps only classes still in school whose Khoa_hoc equals the chosen year, so
        ' this yields at most one course row. A non-numeric year makes CInt throw.
        Dim dtKhoaHoc As DataTable = SelectTable("SELECT DISTINCT Khoa_hoc FROM STU_lop l WHERE l.Ra_truong = 0 And Khoa_hoc =" & CInt(Me.cmbNam_nhap_hoc.Text))
        Dim dr_khoa_hoc As DataRow

        For Each dr_khoa_hoc In dtKhoaHoc.Rows
            Dim Khoa_hoc As Integer = dr_khoa_hoc("Khoa_hoc")

            ' The faculty loop left dv's filter at "1=1", so this course row counts every student
            ' in dv. The row is labelled "Khóa <year>".
            Dim retDt As DataTable = dv.ToTable
            Dim retDv As DataView = retDt.DefaultView

            Dim r As DataRow = dtOutPut_KhoaHoc.NewRow()
            SetKhoa(r, retDv, "Khóa " & Khoa_hoc, dtHe)
            dtOutPut_KhoaHoc.Rows.Add(r)
            dv.RowFilter = "1=1"
        Next
        arr.Add(dtOutPut_KhoaHoc)
        Return arr
    End Function

    ''' <summary>
    ''' Fills one output row with counts taken from dvKhoa and changes its RowFilter many times, so
    ''' callers pass a view of their own. HSSV_TS is every row and HSSV_Nam counts ID_gioi_tinh 0.
    ''' HSSV_Nu is the total minus that count, so any other gender value counts here. With 10 rows
    ''' and 4 at 0, this gives Nam 4 and Nu 6. HSSV_DT counts rows whose ID_dan_toc is not 27.
    ''' </summary>
    Public Sub SetKhoa(ByVal dr As DataRow, ByVal dvKhoa As DataView, ByVal tenKhoa As String, ByVal dtHe As DataTable)
        dr("Ten_khoa") = tenKhoa
        Dim tongSoHSSV_NuNam As Integer = dvKhoa.Count
        dr("HSSV_TS") = tongSoHSSV_NuNam

        dvKhoa.RowFilter = "ID_gioi_tinh = " & 0
        dr("HSSV_Nam") = dvKhoa.Count

        dr("HSSV_Nu") = tongSoHSSV_NuNam - dvKhoa.Count

        dvKhoa.RowFilter = "ID_dan_toc <> " & 27
        dr("HSSV_DT") = dvKhoa.Count

        Dim ID_he As Integer
        Dim Trinh_do As Integer
        Dim dr_he As DataRow
        ' Loops over the same dtHe rows used to create the columns, so each column name built here
        ' exists. The Trinh_do column of the data is matched against Doi_tuong_TS, with null read
        ' as 0. A count is written only when it is above zero, and otherwise the cell stays
        ' DBNull.
        For Each dr_he In dtHe.Rows
            ID_he = dr_he("ID_he")
            If IsDBNull(dr_he("Doi_tuong_TS")) Then
                Trinh_do = 0
            Else
                Trinh_do = dr_he("Doi_tuong_TS")
            End If

            dvKhoa.RowFilter = "ID_he = " & ID_he & "AND Trinh_do = " & Trinh_do & " AND ID_gioi_tinh = 0"
            If dvKhoa.Count > 0 Then dr(ID_he & "_" & Trinh_do & "_" & "Nam") = dvKhoa.Count

            dvKhoa.RowFilter = "ID_he = " & ID_he & "AND Trinh_do = " & Trinh_do & " AND ID_gioi_tinh = 1"
            If dvKhoa.Count > 0 Then dr(ID_he & "_" & Trinh_do & "_" & "Nu") = dvKhoa.Count

            dvKhoa.RowFilter = "ID_he = " & ID_he & "AND Trinh_do = " & Trinh_do & " AND ID_dan_toc <> 27"
            If dvKhoa.Count > 0 Then dr(ID_he & "_" & Trinh_do & "_" & "DT") = dvKhoa.Count

            dvKhoa.RowFilter = "ID_he = " & ID_he & " AND Trinh_do = " & Trinh_do
            If dvKhoa.Count > 0 Then dr(ID_he & "_" & Trinh_do & "_" & "SoHSSV") = dvKhoa.Count
        Next

    End Sub

    ''' <summary>
    ''' Works like BarButtonItem6 but builds its two tables with codeDTTomTat_new. It prints them
    ''' with STU_ThongKe_SiSo_He_Nghe and likewise has no error handling.
    ''' </summary>
    Private Sub BarButtonItem7_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem7.ItemClick
        Dim TenTinh As String = ""
        Dim TenHuyen As String = ""
        Dim GioiTinh As String = ""
        Dim TenHe As String = ""

        Dim Date_Print As String = "NGÀY " & Now.Day.ToString & " THÁNG " & Now.Month.ToString & " NĂM " & Now.Year.ToString

        Dim dt As DataTable
        dt = SelectTableSP("STU_Load_DanhSach_TongHop", New SqlParameter("@Nam_nhap_hoc", Me.cmbNam_nhap_hoc.Text))
        Dim dv As New DataView
        Dim arr As New List(Of DataTable)

        arr = codeDTTomTat_new(dt.DefaultView, "Chuyen_nganh")

        Dim dtReport As DataTable = arr(0)
        Dim dtSource As DataTable = arr(1)

        dv = dtReport.DefaultView
        TenTinh = ""
        TenHuyen = ""
        GioiTinh = "KHÓA: "
        TenHe = "TÊN HỆ: "

        Dim rpt As New STU_ThongKe_SiSo_He_Nghe(dv, dtSource.DefaultView, Date_Print, TenTinh, TenHuyen, GioiTinh, TenHe)
        PrintXtraReport_v2(rpt)
    End Sub
End Class
