' Builds semester conduct-score summaries for the classes, semester, school year and program type
' picked on the form. Selecting nodes in the class tree stores a class ID list in a field. The
' summary button passes that list to the business layer, drops students who have stopped studying,
' and binds the result to the grid. The print, statistics and export buttons then work from that
' grid. A separate button queries classes directly, counts each class's scores per grade band
' through xepLoaiRL, and previews a per-faculty report.
Imports C1.Win.C1FlexGrid
Imports System.Data.SqlClient
Imports System.Data
Imports System.Windows.Forms
Imports ESS.Library
Imports ESS.BLL
Imports ESS.Machine
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports

Public Class frmESS_DiemRenLuyenKy
    ''' <summary>
    ''' Stays empty until a tree node is selected, and is passed unchanged to DiemRenLuyen_BLL by
    ''' the summary button.
    ''' </summary>
    Dim ID_lops As String = "" ' Bien chua ID lop nhu "9,23,8,5,0"

#Region " Form Events "
    ' Load form
    Private Sub frmESS_DiemRenLuyenKy_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Don vi lop
        Add_Hocky(cmbHoc_ky)
        Add_Namhoc(cmbNam_hoc)
        Call trvLop.Load_TreeView()
        ' Combo he
        FillCombo(cbxHe, UDB.SelectTable("SELECT ID_he, Ten_he FROM STU_he ORDER BY Sap_xep"))
    End Sub

    ' Paint form
    Private Sub frmESS_DiemRenLuyenKy_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        ' Background
        Dim brBackgroud As Brush
        Dim gradientRectangle As New Rectangle(0, 0, Me.Width, Me.Height)
        ' Angle 90 makes the gradient run top to bottom. A new brush is created on every paint, so
        ' it is disposed here each time.
        brBackgroud = New Drawing2D.LinearGradientBrush(gradientRectangle, gBgColor1, gBgColor2, 90)
        e.Graphics.FillRectangle(brBackgroud, 0, 0, Me.Width, Me.Height)
        brBackgroud.Dispose()
    End Sub

    ' Lay ID_lop 
    Private Sub trvLop_Select() Handles trvLop.TreeNodeSelected_
        ' A selection that yields no list keeps the previously stored IDs rather than clearing
        ' them.
        If Not trvLop.ID_lop_list Is Nothing Then
            ID_lops = trvLop.ID_lop_list
        End If
    End Sub

    ' In tổng hợp lớp
    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click

        Try
            ' Nothing is bound until a summary has been run, so the click does nothing before
            ' then.
            If grvDanhSach.DataSource Is Nothing Then
                Exit Sub
            End If

            ' A data source of another type throws here; the Catch below shows the message.
            Dim dv As DataView = CType(grvDanhSach.DataSource, DataView)

            ' The cursor is set before the empty check. Exit Sub inside Try still runs Finally, so
            ' the cursor is restored either way.
            Me.Cursor = Cursors.WaitCursor
            If dv.Count = 0 Then
                Thongbao("Bạn chưa nhập điểm rèn luyện", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            End If
            mdlCommon.GetReportHeader()
            ' The report receives the current grid rows plus the displayed semester and year text.
            Dim rTKHP As New STU_DiemRenLuyenKy(dv, cmbHoc_ky.Text, cmbNam_hoc.Text)
            rTKHP.ShowPreview()
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same guards as printing, but passes the per-student view to the per-faculty
    ''' statistics report with an empty title and prints it through PrintXtraReport_v2.
    ''' </summary>
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click

        Try
            If grvDanhSach.DataSource Is Nothing Then
                Exit Sub
            End If

            Dim dv As DataView = CType(grvDanhSach.DataSource, DataView)

            Me.Cursor = Cursors.WaitCursor
            If dv.Count = 0 Then
                Thongbao("Bạn chưa nhập điểm rèn luyện", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            End If

            Dim rTKHP As New STU_ThongKeDanhGiaRenLuyenTheoKhoa(dv, "")
            PrintXtraReport_v2(rTKHP)
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ' Xuat excel
    Private Sub cmdExport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdExport.Click

        Try
            ' Checks selected rows in the grid view, not whether data is bound. With no selection
            ' the user gets a message and nothing is exported.
            If grvDanhSach.GetSelectedRows().Length = 0 Then
                Thongbao("Không có dữ liệu !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            End If

            ' Xuất danh sách ra file excel
            Call ExportToExcel(grcDanhSach)

        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    ' Nhan nut tong hop
    Private Sub cmdTongHop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTongHop.Click

        Try
            Dim rTMH As BLL.DiemRenLuyen_BLL
            rTMH = New BLL.DiemRenLuyen_BLL(Me.ID_lops)

            Dim dv As New DataView
            ' The semester comes from the combo's SelectedValue, while the year comes from its
            ' Text.
            dv = rTMH.TongHop_DiemRenLuyenKy(CInt(cmbHoc_ky.SelectedValue), cmbNam_hoc.Text).DefaultView
            dv.AllowDelete = False
            dv.AllowEdit = False
            dv.AllowEdit = False

            'Nếu sinh viên thôi học thì không hiển thị lên đây

            Dim dtFrom_dv As DataTable = dv.ToTable()
            ' Clone copies only the schema, so rows can be added selectively with ImportRow.
            Dim dtTo_dv As DataTable = dtFrom_dv.Clone()
            For a As Integer = 0 To dtFrom_dv.Rows.Count - 1
                ' Runs one stored-procedure call per student, and a row is kept only when the
                ' procedure returns no rows. For example, with 40 students of whom 2 have records,
                ' the grid shows 38.
                Dim ID_sv As Integer = CInt(dtFrom_dv.Rows(a).Item("ID_sv"))

                'Lọc ra phần dữ liệu cần Xóa
                Dim dtXoa As DataTable = UDB.SelectTableSP("MARK_CheckNgungHocByID_Sv", New SqlParameter("ID_sv", ID_sv))
                If dtXoa.Rows.Count = 0 Then
                    dtTo_dv.ImportRow(dtFrom_dv.Rows(a))
                End If

            Next

            grcDanhSach.DataSource = dtTo_dv.DefaultView
            ' The count reflects the filtered table, not the business-layer result.
            lblSo_sv.Text = CStr(dtTo_dv.Rows.Count)
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    ' Dong form
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
#End Region

    ''' <summary>
    ''' Builds one row per class with its student count and a count per conduct band, then previews
    ''' the per-faculty statistics report titled with the semester and year.
    ''' </summary>
    Private Sub btnTongHopTT_Click(sender As Object, e As EventArgs) Handles btnTongHopTT.Click

        Try
            Dim sSql As String = ""
            ' An empty program combo means all classes. Otherwise classes are limited to the
            ' selected program ID, which is concatenated into the SQL as an integer.
            If cbxHe.Text <> "" Then
                sSql = "SELECT  k.Ten_khoa,l.* FROM STU_Lop l , STU_Khoa k WHERE(l.ID_khoa = k.ID_khoa) AND l.ID_he = " & CInt(cbxHe.SelectedValue) & " ORDER BY k.ID_khoa "
            Else
                sSql = "SELECT  k.Ten_khoa,l.* FROM STU_Lop l , STU_Khoa k WHERE(l.ID_khoa = k.ID_khoa) ORDER BY k.ID_khoa"
            End If
            Dim dtLop As DataTable = UDB.SelectTable(sSql)
            ' The table is freshly created, so every column is added. These columns are the fields
            ' the report reads, and Ma_lop is filled from the class's Ten_lop.
            Dim dt As New DataTable

            If Not dt.Columns.Contains("Ma_lop") Then
                dt.Columns.Add("Ma_lop", GetType(String))
            End If
            If Not dt.Columns.Contains("Ten_khoa") Then
                dt.Columns.Add("Ten_khoa", GetType(String))
            End If
            If Not dt.Columns.Contains("So_luong") Then
                dt.Columns.Add("So_luong", GetType(Integer))
            End If
            If Not dt.Columns.Contains("SX") Then
                dt.Columns.Add("SX", GetType(Integer))
            End If
            If Not dt.Columns.Contains("Tot") Then
                dt.Columns.Add("Tot", GetType(Integer))
            End If
            If Not dt.Columns.Contains("Kha") Then
                dt.Columns.Add("Kha", GetType(Integer))
            End If
            If Not dt.Columns.Contains("TBK") Then
                dt.Columns.Add("TBK", GetType(Integer))
            End If
            If Not dt.Columns.Contains("TB") Then
                dt.Columns.Add("TB", GetType(Integer))
            End If
            If Not dt.Columns.Contains("Yeu") Then
                dt.Columns.Add("Yeu", GetType(Integer))
            End If
            If Not dt.Columns.Contains("Kem") Then
                dt.Columns.Add("Kem", GetType(Integer))
            End If

            For i As Integer = 0 To dtLop.Rows.Count - 1
                Dim iIdLop As Integer = CInt(dtLop.Rows(i)("ID_lop"))

                ' A VB upper bound of 2 gives three elements, indexes 0 to 2.
                Dim arrParam_(2) As SqlParameter
                arrParam_(0) = New SqlParameter("@ID_lop", iIdLop)
                arrParam_(1) = New SqlParameter("@Nam_hoc", cmbNam_hoc.Text.Trim())
                ' A semester text that is not numeric throws, and the Catch aborts the whole
                ' report.
                arrParam_(2) = New SqlParameter("@Hoc_ky", CInt(cmbHoc_ky.Text.Trim()))
                Dim CheckTonTai As DataTable = UDB.SelectTableSP("STU_Load_DiemRenLuyen_By_ID_Lop", arrParam_)
                Dim dr As DataRow = dt.NewRow()
                dr("Ma_lop") = dtLop.Rows(i)("Ten_lop")
                dr("Ten_khoa") = dtLop.Rows(i)("Ten_khoa").ToString().ToUpper()
                ' Counts every returned row, including scores that fall in no band, so So_luong
                ' can exceed the sum of the bands.
                dr("So_luong") = CheckTonTai.Rows.Count
                Dim SX As Integer = 0
                Dim Kha As Integer = 0
                Dim Tot As Integer = 0
                Dim TBK As Integer = 0
                Dim TB As Integer = 0
                Dim Yeu As Integer = 0
                Dim Kem As Integer = 0
                For j As Integer = 0 To CheckTonTai.Rows.Count - 1
                    ' A null Diem makes CInt throw, which stops the report for all classes.
                    Dim Diem As Integer = CInt(CheckTonTai.Rows(j)("Diem"))
                    Dim xepLoai As String = xepLoaiRL(Diem)
                    Select Case xepLoai
                        Case "sx"
                            SX += 1
                        Case "tot"
                            Tot += 1
                        Case "kha"
                            Kha += 1
                        Case "TBK"
                            TBK += 1
                        Case "TB"
                            TB += 1
                        Case "Yeu"
                            Yeu += 1
                        Case "Kem"
                            Kem += 1
                    End Select
                Next

                ' DataRow column lookup ignores case, so "Sx", "tot" and "kha" reach the SX, Tot
                ' and Kha columns.
                dr("Sx") = SX
                dr("tot") = Tot
                dr("kha") = Kha
                dr("TBK") = TBK
                dr("TB") = TB
                dr("Yeu") = Yeu
                dr("Kem") = Kem
                dt.Rows.Add(dr)
            Next

            Dim dt1 As DataTable = dt
            Dim SchoolYear As String = "Học kỳ " & cmbHoc_ky.Text & " Năm học " & cmbNam_hoc.Text
            ' This is the same report type the statistics button uses, but here it gets per-class
            ' counts and a filled title.
            Dim r As New STU_ThongKeDanhGiaRenLuyenTheoKhoa(dt1.DefaultView, SchoolYear)
            r.ShowPreview()
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    ''' <summary>
    ''' Maps a score to a band key: 90 and above sx, 80–89 tot, 70–79 kha, 60–69 TBK, 50–59 TB,
    ''' 30–49 Yeu, and 0–29 Kem; negative scores give "". For example, 75 gives "kha". The keys must
    ''' match the Select Case labels exactly, including case.
    ''' </summary>
    Private Function xepLoaiRL(ByVal diem As Integer) As String
        If diem > 89 Then Return "sx"
        If diem > 79 Then Return "tot"
        If diem > 69 Then Return "kha"
        If diem > 59 Then Return "TBK"
        If diem > 49 Then Return "TB"
        If diem > 29 Then Return "Yeu"
        If diem >= 0 Then Return "Kem"
        Return ""
    End Function

    Private Sub cbxHe_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cbxHe.KeyPress
        Try
            ' Pressing space sets SelectedValue to -1 to clear the program choice. Any error from
            ' this is silently ignored.
            If e.KeyChar = " " Then
                cbxHe.SelectedValue = -1
                cbxHe.SelectedValue = -1
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
