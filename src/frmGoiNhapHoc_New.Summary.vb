' Builds the enrollment summary tables for the year in cmbNam_nhap_hoc: head counts per major
' (Chuyen_nganh), split by ID_he and level, by Co_so, and by gender and ethnicity. The button
' handler loads rows from STU_TongHop_TuyenSinh, passes them to CodeList, merges the two tables it
' returns on Ten_nghe, and hands the result to the report. codeDTTomTat_new builds a similar
' gender and ethnicity layout through SetKhoa_new. Both builders take their column set from
' Loc_he_tuyen_sinh and filter the passed view in place, leaving it sorted by Chuyen_nganh.
Imports ESS
Imports ESSData
Imports ESS.DAL
Imports ESS.ADO
Imports ESS.Machine
Imports System.Data
Imports ESS.Utility
Imports Excel = Microsoft.Office.Interop.Excel
Partial Public Class frmGoiNhapHoc_New
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Bảng Tổng Hợp Theo Nghề và Hệ đào tạo"
    ''' <summary>
    ''' Returns two tables with identical columns: one row per distinct Chuyen_nganh, then one row
    ''' per Khoa_hoc found in STU_lop. Columns added by name alone are string typed, so the counts
    ''' are stored as text.
    ''' </summary>
    Private Function codeDTTomTat_new(ByVal dv As DataView, Optional ByVal Chuyen_nganh_OR_Khoa_hoc As String = "Chuyen_nganh") As List(Of DataTable)
        Dim dtTomTat As DataTable
        Dim listDT As New List(Of DataTable)

        ' The dtOutPut_new field is replaced on each call.
        dtOutPut_new = New DataTable
        dtOutPut_new.Columns.Add("Ten_nghe")
        dtOutPut_new.Columns.Add("HSSV_TS")
        dtOutPut_new.Columns.Add("HSSV_Nam")
        dtOutPut_new.Columns.Add("HSSV_Nu")
        dtOutPut_new.Columns.Add("HSSV_DT")

        Dim dtHe As DataTable = UDB.SelectTableSP("Loc_he_tuyen_sinh", New SqlClient.SqlParameter("@Nam_nhap_hoc", cmbNam_nhap_hoc.Text))
        For Each dr As DataRow In dtHe.Rows
            Dim idHe As Integer = dr("ID_he")
            Dim trinhDoTS As Integer
            ' A null Doi_tuong_TS becomes level 0, so ID_he 3 with a null level yields columns
            ' 3_0_SoHSSV, 3_0_Nam, 3_0_Nu and 3_0_DT. SetKhoa_new rebuilds the same names the same
            ' way. Columns.Add throws on a repeated name, so each ID_he/level pair must be
            ' distinct.
            Dim IsNull_trinhdo As Boolean = IsDBNull(dr("Doi_tuong_TS"))
            If IsNull_trinhdo = True Then
                trinhDoTS = 0
            Else
                trinhDoTS = dr("Doi_tuong_TS")
            End If
            dtOutPut_new.Columns.Add(idHe & "_" & trinhDoTS & "_SoHSSV")
            dtOutPut_new.Columns.Add(idHe & "_" & trinhDoTS & "_Nam")
            dtOutPut_new.Columns.Add(idHe & "_" & trinhDoTS & "_Nu")
            dtOutPut_new.Columns.Add(idHe & "_" & trinhDoTS & "_DT")
        Next

        Dim dtinfo As DataTable = dv.ToTable
        dv.Sort = "Chuyen_nganh"
        Dim listName As New List(Of String)
        ' These are the distinct major names, in Chuyen_nganh order because the view was just
        ' sorted.
        dtTomTat = dv.ToTable(True, "Chuyen_nganh")
        For Each dr As DataRow In dtTomTat.Rows
            Dim tenNghe As String
            tenNghe = dr("Chuyen_nganh")
            ' Apostrophes are doubled so that a name containing one still forms a valid filter
            ' literal.
            dv.RowFilter = "Chuyen_nganh = '" & Replace(tenNghe, "'", "''") & "'"

            Dim xxx As New DataTable
            ' The filtered rows are copied to a separate table so that SetKhoa_new can overwrite
            ' its view's RowFilter repeatedly without disturbing dv.
            xxx = dv.ToTable()
            Dim dvnew As New DataView
            dvnew = xxx.DefaultView

            Dim drOutPut As DataRow = dtOutPut_new.NewRow
            SetKhoa_new(drOutPut, dvnew, tenNghe, dtHe)

            dtOutPut_new.Rows.Add(drOutPut)
            ' The filter 1=1 matches every row, which clears the per-name filter before the next
            ' name.
            dv.RowFilter = "1=1"
        Next
        listDT.Add(dtOutPut_new)

        ' Clone copies the columns only, with no rows.
        Dim dtOutPut As DataTable = dtOutPut_new.Clone()

        ' Val reads the leading number of the year text and CLng keeps the literal numeric. For
        ' example, "2023" gives Khoa_hoc = 2023, and text with no leading digits gives 0.
        Dim dtkhoa As DataTable = UDB.SelectTable("SELECT DISTINCT Khoa_hoc FROM STU_lop l WHERE l.Ra_truong = 0 And Khoa_hoc =" & CLng(Val(cmbNam_nhap_hoc.Text)))
        For Each dr As DataRow In dtkhoa.Rows
            Dim idKhoa As Integer = dr("Khoa_hoc")
            ' Each Khoa_hoc row is counted over the view's full content, because the name loop
            ' left its filter at 1=1.
            Dim dtinfo1 As DataTable = dv.ToTable()
            Dim dvnew As DataView = dtinfo1.DefaultView

            Dim drOutPut As DataRow = dtOutPut.NewRow
            SetKhoa_new(drOutPut, dvnew, "Khóa " & idKhoa, dtHe)

            dtOutPut.Rows.Add(drOutPut)
            dv.RowFilter = "1=1"
        Next
        listDT.Add(dtOutPut)

        Return listDT
    End Function
    ''' <summary>
    ''' Fills one output row from dvNghe. Each RowFilter assignment replaces the previous one and is
    ''' evaluated against the whole copied table, so the filters are not cumulative. The view is
    ''' left with the last filter applied.
    ''' </summary>
    Public Sub SetKhoa_new(ByVal dr As DataRow, ByVal dvNghe As DataView, ByVal tenNghe As String, ByVal dtHe As DataTable)
        dr("Ten_nghe") = tenNghe

        Dim tongTS As Integer = dvNghe.Count
        dr("HSSV_TS") = tongTS

        dvNghe.RowFilter = "ID_gioi_tinh = 0"
        dr("HSSV_Nam") = dvNghe.Count

        ' The female count is total minus the rows with ID_gioi_tinh = 0. For example, 10 rows
        ' with 6 at 0 give HSSV_Nam 6 and HSSV_Nu 4. Rows with any other gender value also land in
        ' HSSV_Nu.
        Dim nam As Integer = dvNghe.Count
        dr("HSSV_Nu") = tongTS - nam

        ' HSSV_DT counts the rows whose ID_dan_toc is anything other than 27.
        dvNghe.RowFilter = "ID_dan_toc <> 27"
        dr("HSSV_DT") = dvNghe.Count

        For Each dr1 As DataRow In dtHe.Rows
            Dim IdHe As Integer = dr1("ID_he")
            ' A null Doi_tuong_TS maps to 0 here, as in the column names, and is compared against
            ' each student's Trinh_do.
            Dim hssvHe As Integer = If(IsDBNull(dr1("Doi_tuong_TS")), 0, CInt(dr1("Doi_tuong_TS")))

            dvNghe.RowFilter = "ID_he = " & IdHe & "AND Trinh_do = " & hssvHe & " AND ID_gioi_tinh = 0"
            ' Cells are written only for nonzero counts, so a pair with no students stays DBNull
            ' rather than 0.
            If dvNghe.Count > 0 Then dr(IdHe & "_" & hssvHe & "_Nam") = dvNghe.Count

            dvNghe.RowFilter = "ID_he = " & IdHe & "AND Trinh_do = " & hssvHe & " AND ID_gioi_tinh = 1"
            If dvNghe.Count > 0 Then dr(IdHe & "_" & hssvHe & "_Nu") = dvNghe.Count

            dvNghe.RowFilter = "ID_he = " & IdHe & "AND Trinh_do = " & hssvHe & " AND ID_dan_toc <> 27"
            If dvNghe.Count > 0 Then dr(IdHe & "_" & hssvHe & "_DT") = dvNghe.Count

            dvNghe.RowFilter = "ID_he = " & IdHe & " AND Trinh_do = " & hssvHe
            If dvNghe.Count > 0 Then dr(IdHe & "_" & hssvHe & "_SoHSSV") = dvNghe.Count
        Next
    End Sub
#End Region


    Private Sub BarButtonItem11_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem11.ItemClick
        Dim report As rpt_TongHopTuyenSinh

        Dim reportheader As String = "TỔNG HỢP TUYỂN SINH NĂM HỌC " + cmbNam_nhap_hoc.Text
        Dim reportfooter As String = "( Gồm Trường + C.sở, theo Nghề và Hệ Đào tạo, tính đến ngày " + DateTime.Now.ToShortDateString + " )"

        Dim dt As DataTable = UDB.SelectTableSP("STU_TongHop_TuyenSinh", New SqlClient.SqlParameter("@Nam_nhap_hoc", cmbNam_nhap_hoc.Text))
        Dim listDT As New List(Of DataTable)

        listDT = CodeList(dt.DefaultView, "Chuyen_nganh")
        Dim table3 As DataTable = listDT(0)
        Dim table4 As DataTable = listDT(1)

        ' Ten_nghe is unique in both tables because CodeList builds its rows from a distinct name
        ' list, so it can serve as the key. Merge then matches rows by name and by default adds
        ' table4's _Nu and _Dantoc columns to table3, giving one row per major with every column.
        table3.PrimaryKey = New DataColumn() {table3.Columns("Ten_nghe")}
        table4.PrimaryKey = New DataColumn() {table4.Columns("Ten_nghe")}
        table3.Merge(table4)

        report = New rpt_TongHopTuyenSinh(table3, reportheader, reportfooter)
        mdlCommon.PrintXtraReport_v2(report)
    End Sub

#Region "Báo cáo tổng hợp nhập học"
    ''' <summary>
    ''' Returns two tables keyed by major name. dt_1 holds the total plus, per ID_he/level pair, the
    ''' counts for Co_so 0, Co_so 1 and all rows. dt_2 holds female and ethnic counts per ID_he
    ''' alone.
    ''' </summary>
    Private Function CodeList(ByVal dv As DataView, Optional ByVal Chuyen_nganh_OR_Khoa_hoc As String = "Chuyen_nganh") As List(Of DataTable)
        Dim listDT As New List(Of DataTable)

        dt_1 = New DataTable
        dt_1.Columns.Add("Ten_nghe")
        dt_1.Columns.Add("HSSV_TS")

        Dim dtenhe As DataTable = UDB.SelectTableSP("Loc_he_tuyen_sinh", New SqlClient.SqlParameter("@Nam_nhap_hoc", cmbNam_nhap_hoc.Text))
        For Each dr As DataRow In dtenhe.Rows
            Dim idHe As Integer = dr("ID_he")
            Dim trinhDoTS As Integer
            Dim IsNull_trinhdo As Boolean = IsDBNull(dr("Doi_tuong_TS"))
            If IsNull_trinhdo = True Then
                trinhDoTS = 0
            Else
                trinhDoTS = dr("Doi_tuong_TS")
            End If

            dt_1.Columns.Add(idHe & "_" & trinhDoTS & "_Truong")
            dt_1.Columns.Add(idHe & "_" & trinhDoTS & "_Coso")
            dt_1.Columns.Add(idHe & "_" & trinhDoTS & "_Tong")
        Next

        Dim dtinfo As DataTable = dv.ToTable
        dv.Sort = "Chuyen_nganh"
        Dim listName As New List(Of String)
        Dim dtTomTatKhoa As DataTable = dv.ToTable(True, "Chuyen_nganh")
        For Each dr As DataRow In dtTomTatKhoa.Rows
            Dim tenNghe As String
            tenNghe = dr("Chuyen_nganh")
            dv.RowFilter = "Chuyen_nganh = '" & Replace(tenNghe, "'", "''") & "'"

            Dim xxx As New DataTable
            xxx = dv.ToTable()
            Dim dvnew As New DataView
            dvnew = xxx.DefaultView

            Dim drOutPut As DataRow = dt_1.NewRow
            drOutPut("Ten_nghe") = tenNghe

            Dim tongTS As Integer = dvnew.Count
            drOutPut("HSSV_TS") = tongTS
            For Each dr1 As DataRow In dtenhe.Rows
                Dim IdHe, hssvHe As Integer
                IdHe = dr1("ID_he")
                If IsDBNull(dr1("Doi_tuong_TS")) Then
                    hssvHe = 0
                Else
                    hssvHe = dr1("Doi_tuong_TS")
                End If
                'Tong_truong
                dvnew.RowFilter = "ID_he = " & IdHe & "AND Trinh_do = " & hssvHe & " AND Co_so = 0"
                ' For example, 5 rows at Co_so 0 and 2 at Co_so 1 give Truong 5, Coso 2 and Tong
                ' 7. Tong ignores Co_so, so it equals Truong plus Coso only when Co_so holds just
                ' those two values.
                If dvnew.Count > 0 Then drOutPut(IdHe & "_" & hssvHe & "_Truong") = dvnew.Count

                'Tong_coso
                dvnew.RowFilter = "ID_he = " & IdHe & "AND Trinh_do = " & hssvHe & " AND Co_so = 1"
                If dvnew.Count > 0 Then drOutPut(IdHe & "_" & hssvHe & "_Coso") = dvnew.Count

                'Tong_ca_nam
                dvnew.RowFilter = "ID_he = " & IdHe & "AND Trinh_do = " & hssvHe
                If dvnew.Count > 0 Then drOutPut(IdHe & "_" & hssvHe & "_Tong") = dvnew.Count
            Next
            dt_1.Rows.Add(drOutPut)
            dv.RowFilter = "1=1"
        Next
        listDT.Add(dt_1)

        dt_2 = New DataTable
        dt_2.Columns.Add("Ten_nghe")
        ' dt_2's columns come from the distinct positive ID_he values in STU_HoSoSinhVien for the
        ' year, with no level part, for example 3_Nu and 3_Dantoc.
        Dim dteHE As DataTable = UDB.SelectTable("SELECT distinct ID_he FROM STU_HoSoSinhVien where ID_he > 0 AND Nam_nhap_hoc = " & CLng(Val(cmbNam_nhap_hoc.Text)))
        For Each dr As DataRow In dteHE.Rows
            Dim idHe As Integer = dr("ID_he")
            dt_2.Columns.Add(idHe & "_Nu")
            dt_2.Columns.Add(idHe & "_Dantoc")
        Next

        ' This reuses the same distinct name list, so dt_2 gets exactly the Ten_nghe values of
        ' dt_1 for the merge to match.
        For Each dr As DataRow In dtTomTatKhoa.Rows
            Dim tenNghe As String
            tenNghe = dr("Chuyen_nganh")
            dv.RowFilter = "Chuyen_nganh = '" & Replace(tenNghe, "'", "''") & "'"

            Dim xxx As New DataTable
            xxx = dv.ToTable()
            Dim dvnew As New DataView
            dvnew = xxx.DefaultView

            Dim drOutPut As DataRow = dt_2.NewRow
            drOutPut("Ten_nghe") = tenNghe

            For Each dr1 As DataRow In dtenhe.Rows
                Dim IdHe As Integer = dr1("ID_he")
                ' Here females are counted directly as ID_gioi_tinh = 1, unlike SetKhoa_new, which
                ' derives them by subtraction.
                dvnew.RowFilter = "ID_he = " & IdHe & " AND ID_gioi_tinh = 1"
                If dvnew.Count > 0 Then drOutPut(IdHe & "_Nu") = dvnew.Count

                dvnew.RowFilter = "ID_he = " & IdHe & " AND ID_dan_toc <> 27"
                If dvnew.Count > 0 Then drOutPut(IdHe & "_Dantoc") = dvnew.Count
            Next

            dt_2.Rows.Add(drOutPut)
            dv.RowFilter = "1=1"
        Next
        listDT.Add(dt_2)

        Return listDT
    End Function
#End Region

End Class
