' Manages per-year teacher quota rows in STU_ChiTieu_TS. The grid lists the rows for the year
' chosen in cmbNam, and the detail controls (cmbNam1, cmbGiao_vien, txtChi_tieu) are bound to the
' grid's DataView, so they follow the focused row. Add and Edit unlock those controls and reveal
' btnLuu1 or btnLuu2. Each save validates the input, writes SQL through UDB, then reruns
' Load_Form, which restores the button layout and reloads the grid. Cancel and Delete go back
' through Load_Form in the same way, and the remaining buttons export the grid or print reports
' for the cmbNam year.
Imports ESS.Machine

Public Class frm_QL_ChiTieu_TS
    ''' <summary>
    ''' The combos are filled before LoadData because LoadData reads cmbNam.Text. Cancel, Delete and
    ''' both saves call this handler to reset the form, so Fill_combo runs again on each reset.
    ''' </summary>
    Private Sub Load_Form(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Fill_combo()
        SetQuyenTruyCap(Nothing, cmdAdd, cmdEdit, cmdDelete)
        Button()
        LoadData()
    End Sub
    ''' <summary>
    ''' cmbNam filters the grid, while cmbNam1 holds the year of the record being edited. The
    ''' teacher combo is bound by its Text, so a saved record stores the teacher's name (Ho_ten_gv),
    ''' not ID_cb.
    ''' </summary>
    Private Sub Fill_combo()
        Add_Nam(cmbNam)
        Add_Nam(cmbNam1)
        FillCombo(cmbGiao_vien, "SELECT ID_cb, Ho_ten FROM PLAN_GiaoVien")
    End Sub
    ''' <summary>
    ''' Sets the browse layout: the four command buttons are shown and the save and cancel buttons
    ''' are hidden.
    ''' </summary>
    Private Sub Button()
        cmdAdd.Visible = True
        cmdClose.Visible = True
        cmdEdit.Visible = True
        cmdDelete.Visible = True
        btnLuu1.Visible = False
        btnLuu2.Visible = False
        btnHuy.Visible = False
    End Sub
    Private Sub LoadData()
        Try
            Dim dt As DataTable
            ' CInt throws on an empty or non-numeric year. The Catch then empties the grid and
            ' shows the error.
            dt = UDB.SelectTable("SELECT ID_ct,Ho_ten_gv,So_ct_gv,Nam_ct FROM STU_ChiTieu_TS Where Nam_ct =" & CInt(cmbNam.Text))
            grcDanhSach.DataSource = dt.DefaultView
        Catch ex As Exception
            ' On failure the previous year's rows are cleared, so the grid never shows data from a
            ' year other than the one selected.
            If TypeOf grcDanhSach.DataSource Is DataView Then CType(grcDanhSach.DataSource, DataView).Table.Clear()
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
        ' Bindings are removed before they are re-added, because WinForms throws when two bindings
        ' target the same "Text" property of one control.
        cmbNam1.DataBindings.Clear()
        cmbGiao_vien.DataBindings.Clear()
        txtChi_tieu.DataBindings.Clear()

        cmbNam1.DataBindings.Add("Text", grcDanhSach.DataSource, "Nam_ct")
        cmbGiao_vien.DataBindings.Add("Text", grcDanhSach.DataSource, "Ho_ten_gv")
        txtChi_tieu.DataBindings.Add("Text", grcDanhSach.DataSource, "So_ct_gv")

        ' The detail controls stay locked while browsing, so moving through the grid cannot edit
        ' the bound row.
        cmbGiao_vien.Enabled = False
        cmbNam1.Enabled = False
        txtChi_tieu.Enabled = False
    End Sub

    ''' <summary>
    ''' Each change of the filter year reloads the grid and rebinds the detail controls to the new
    ''' view.
    ''' </summary>
    Private Sub cmbNam_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbNam.SelectedIndexChanged
        Call LoadData()
    End Sub
    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        ' Add mode leaves only btnLuu1 and Cancel as actions. Edit and Delete are hidden, so only
        ' the insert path can run.
        cmbNam1.Enabled = True
        cmbGiao_vien.Enabled = True
        txtChi_tieu.Enabled = True
        txtChi_tieu.Text = ""
        cmbNam1.Text = ""
        cmbGiao_vien.Text = ""
        btnLuu1.Visible = True
        btnHuy.Visible = True
        cmdEdit.Visible = False
        cmdDelete.Visible = False
    End Sub

    ''' <summary>
    ''' Edit mode keeps the focused row's bound values as the starting point, and btnLuu2 writes
    ''' them back by that row's ID_ct.
    ''' </summary>
    Private Sub cmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEdit.Click
        txtChi_tieu.Enabled = True
        cmbNam1.Enabled = True
        cmbGiao_vien.Enabled = True
        btnLuu2.Visible = True
        btnHuy.Visible = True
        cmdAdd.Visible = False
        cmdDelete.Visible = False
    End Sub

    ''' <summary>
    ''' Cancel reloads from the database through Load_Form, which discards unsaved typing and
    ''' returns the form to browse mode.
    ''' </summary>
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHuy.Click
        Call Load_Form(sender, e)
    End Sub

    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        ' GetRowCellValue gives Nothing when no row is focused, for example on an empty grid, and
        ' the handler then exits without running SQL.
        Dim cellID = grvDanhSach.GetRowCellValue(grvDanhSach.FocusedRowHandle, "ID_ct")
        If cellID Is Nothing Then Exit Sub
        Dim ID = cellID.ToString
        Dim strSQL As String = "Delete from STU_ChiTieu_TS where ID_ct = " & ID
        UDB.Execute(strSQL)
        txtChi_tieu.Text = ""
        cmbGiao_vien.Text = ""
        cmbNam1.Text = ""
        Call Load_Form(sender, e)
    End Sub
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
    Private Sub btnLuu1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLuu1.Click
        Dim dt As DataTable
        ' The duplicate lookup runs before the empty-field checks. Val gives 0 for a blank or
        ' non-numeric year, so this query cannot fail on bad input. Val("2023abc") yields 2023.
        Dim strQuery_Name As String = "Select * from STU_ChiTieu_TS where Ho_ten_gv = N'" & Replace(cmbGiao_vien.Text, "'", "''") & "' AND Nam_ct = " & Val(cmbNam1.Text)
        dt = UDB.SelectTable(strQuery_Name)

        If txtChi_tieu.Text = "" Then
            ErrorProvider1.SetError(Me.txtChi_tieu, "Chỉ tiêu không được bỏ trống!")
            Exit Sub
        End If
        If cmbGiao_vien.Text = "" Then
            ErrorProvider1.SetError(Me.cmbGiao_vien, "Phải chọn 1 giáo viên!")
            Exit Sub
        End If
        If cmbNam1.Text = "" Then
            ErrorProvider1.SetError(Me.cmbNam1, "Phải chọn năm lưu chỉ tiêu!")
            Exit Sub
        End If
        ' Each teacher may have only one quota row per year.
        If dt.Rows.Count > 0 Then
            ErrorProvider1.SetError(Me.cmbGiao_vien, "Năm nay giáo viên này đã có chỉ tiêu, hãy chọn giáo viên khác!")
            Exit Sub
        End If

        ' IsNumeric accepts decimals, and CInt then rounds to even: "12.5" is stored as 12 and
        ' "13.5" as 14.
        If Not IsNumeric(txtChi_tieu.Text) Then
            ErrorProvider1.SetError(Me.txtChi_tieu, "Chỉ tiêu phải là số!")
            Exit Sub
        End If
        ' Single quotes in the teacher name are doubled, so a name like O'Brien becomes O''Brien
        ' inside the N'...' literal.
        Dim SQL = "INSERT INTO STU_ChiTieu_TS(Ho_ten_gv,So_ct_gv,Nam_ct) VALUES( N'" & Replace(cmbGiao_vien.Text, "'", "''") & "'," & CInt(txtChi_tieu.Text) & "," & CInt(cmbNam1.Text) & ")"
        UDB.Execute(SQL)
        ' After the insert, the grid shows the cmbNam year again, so a row saved for another
        ' cmbNam1 year does not appear until that year is selected.
        Call Load_Form(sender, e)
    End Sub
    Private Sub btnLuu2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLuu2.Click
        Dim dt As DataTable
        Dim strQuery_Name As String = "Select * from STU_ChiTieu_TS where Ho_ten_gv = N'" & Replace(cmbGiao_vien.Text, "'", "''") & "' AND Nam_ct = " & Val(cmbNam1.Text)
        dt = UDB.SelectTable(strQuery_Name)
        Dim id As String = ""
        ' id holds the ID_ct of an existing row with the same name and year, or "0" when there is
        ' none.
        If dt.DefaultView.Count = 0 Then id = "0" Else id = dt.Rows(0)("ID_ct").ToString

        If txtChi_tieu.Text = "" Then
            ErrorProvider1.SetError(Me.txtChi_tieu, "Chỉ tiêu không được bỏ trống!")
            Exit Sub
        End If
        If cmbGiao_vien.Text = "" Then
            ErrorProvider1.SetError(Me.cmbGiao_vien, "Giáo viên không được bỏ trống!")
            Exit Sub
        End If
        If cmbNam1.Text = "" Then
            ErrorProvider1.SetError(Me.cmbNam1, "Năm chỉ tiêu không được bỏ trống!")
            Exit Sub
        End If
        ' A match blocks the save only when it is a different record. Editing row 5 without
        ' changing its teacher or year finds row 5 itself, the IDs are equal, and the update
        ' proceeds.
        If dt.Rows.Count > 0 And id <> grvDanhSach.GetRowCellValue(grvDanhSach.FocusedRowHandle, "ID_ct").ToString Then
            ErrorProvider1.SetError(Me.cmbGiao_vien, "Giáo viên đã tồn tại!")
            Exit Sub
        End If
        If Not IsNumeric(txtChi_tieu.Text) Then
            ErrorProvider1.SetError(Me.txtChi_tieu, "Chỉ tiêu phải là số!")
            Exit Sub
        End If
        ' The update targets the focused grid row, which is the row whose values were bound into
        ' the detail controls when Edit was pressed.
        Dim ID_ct = grvDanhSach.GetRowCellValue(grvDanhSach.FocusedRowHandle, "ID_ct").ToString
        Dim SQL = "Update STU_ChiTieu_TS SET Ho_ten_gv = N'" & Replace(cmbGiao_vien.Text, "'", "''") & "',So_ct_gv =" & CInt(txtChi_tieu.Text) & ",Nam_ct = " & CInt(cmbNam1.Text) & " where ID_ct = " & ID_ct
        UDB.Execute(SQL)
        Call Load_Form(sender, e)
    End Sub


    Private Sub SimpleButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        Try
            ' This checks grvDanhSach.DataSource, while the export itself receives the grid
            ' control grcDanhSach.
            If grvDanhSach.DataSource Is Nothing Then
                Thongbao("Không có dữ liệu !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            End If
            ExportToExcel(grcDanhSach)
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try


    End Sub
    ''' <summary>
    ''' Prints two reports in order for the cmbNam entry year, both under the same "NĂM HỌC"
    ''' heading: first the students who have an introducer, then the quota summary from
    ''' STU_ThongKe_CT_TS_2.
    ''' </summary>
    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        Try
            Dim dt As DataTable
            ' The CASE maps ID_gioi_tinh 1 to "Nữ" and every other value, including NULL, to
            ' "Nam". The LEFT JOIN keeps students with no matching ethnicity row and gives them a
            ' NULL Dan_toc.
            Dim sql As String = "SELECT Ho_ten,Ngay_sinh,CASE a.ID_gioi_tinh WHEN 1 THEN N'Nữ' ELSE N'Nam' END AS Gioi_tinh ,dt.Dan_toc,a.Nguoi_gioi_thieu FROM STU_HoSoSinhVien a LEFT JOIN STU_DanToc AS dt ON dt.ID_dan_toc = a.ID_dan_toc WHERE a.Nguoi_gioi_thieu <>'' AND a.Nam_nhap_hoc =" & CInt(cmbNam.Text)
            dt = UDB.SelectTable(sql)
            Dim dv As DataView = dt.DefaultView
            Dim huongdan As String = "NĂM HỌC : " & cmbNam.Text
            Dim rpt_GV As New rpt_ThongKeSVTheo_GV(dv, huongdan)
            PrintXtraReport(rpt_GV)

            ' dt is reused for the stored procedure result. The first report has already been
            ' built from its own view before this line runs.
            dt = UDB.SelectTableSP("STU_ThongKe_CT_TS_2", New SqlClient.SqlParameter("@Nam", CInt(cmbNam.Text)))
            Dim dv1 As DataView = dt.DefaultView
            Dim rpt_ThongKe As New rpt_ThongKe_CT_TS(dv1, huongdan)
            PrintXtraReport(rpt_ThongKe)
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton3.Click
        Try
            Dim dt As DataTable = UDB.SelectTableSP("STU_ThongKe_CT_TS", New SqlClient.SqlParameter("@Nam", CInt(cmbNam.Text)))
            Dim dv As DataView = dt.DefaultView
            ' The heading uses today's day, month and year as plain integers without zero padding,
            ' not the selected year.
            Dim HuongDan As String = "NGÀY TỔNG HỢP " & System.DateTime.Now.Day.ToString & " THÁNG " & System.DateTime.Now.Month.ToString & " NĂM " & System.DateTime.Now.Year
            Dim rpt As New rpt_ThongKe_CT_TS(dv, HuongDan)
            PrintXtraReport(rpt)
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)

        End Try
    End Sub

    Private Sub SimpleButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton4.Click
        Try
            ' The report reuses the grid's current view, so it prints exactly the rows loaded for
            ' the selected year. A non-DataView source makes CType throw, and the Catch reports
            ' that error.
            Dim dv As DataView = CType(grvDanhSach.DataSource, DataView)
            Dim huongdan As String = "NĂM HỌC : " & cmbNam.Text
            Dim rpt As New rpt_ThongKe_CT_GV(dv, huongdan)
            PrintXtraReport(rpt)
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Shows the default instance of Thongbao_new modelessly, so the quota form stays usable
        ' while it is open.
        Thongbao_new.Show()
    End Sub
End Class
