Imports ESS.Machine

Public Module mdlCommon
    ' The logged-in user, filled by frmESS_Login.
    Public gobjUser As ESS.Entity.Entity.Users
    ' Background colours of the screens' gradient Paint handlers.
    Public gBgColor1 As Color = Color.White
    Public gBgColor2 As Color = Color.FromArgb(214, 227, 242)
    ' Report header texts, loaded by GetReportHeader.
    Public gTieu_de_ten_bo As String = ""
    Public gTieu_de_ten_truong As String = ""
    Public gTieu_de_noi_ki As String = ""
    Public gTieu_de_nguoi_ki1 As String = ""
    Public gTieu_de_nguoi_ki2 As String = ""
    Public gTieu_de_nguoi_ki3 As String = ""
    Public gTieu_de_nguoi_ki4 As String = ""
    Public gTieu_de_chuc_danh1 As String = ""
    Public gTieu_de_chuc_danh2 As String = ""
    Public gTieu_de_chuc_danh3 As String = ""
    Public gTieu_de_chuc_danh4 As String = ""
    ' The function (ID_quyen) of the screen being opened; SetQuyenTruyCap reads its rights.
    Public gFunctionID As String = ""
    Public gAllowDesign As Boolean = False

    ' The same logged-in user under its other name.
    Public ReadOnly Property gobjNguoiDung() As ESS.Entity.Entity.Users
        Get
            Return gobjUser
        End Get
    End Property

#Region "Combo"
    Public Sub FillCombo(ByVal cbo As ComboBox, ByVal sql As String)
        FillCombo(cbo, UDB.SelectTable(sql))
    End Sub

    Public Sub FillCombo(ByVal cbo As ComboBox, ByVal dt As DataTable)
        FillCombo(cbo, dt.DefaultView)
    End Sub

    ' The first column is the value, the second the text.
    Public Sub FillCombo(ByVal cbo As ComboBox, ByVal dv As DataView)
        FillCombo(cbo, dv, dv.Table.Columns(0).ColumnName, dv.Table.Columns(1).ColumnName)
    End Sub

    Public Sub FillCombo(ByVal cbo As ComboBox, ByVal dv As DataView, ByVal valueMember As String, ByVal displayMember As String)
        cbo.DataSource = Nothing
        cbo.DisplayMember = displayMember
        cbo.ValueMember = valueMember
        cbo.DataSource = dv
    End Sub

    Public Sub FillCombo_ZALNEREL(ByVal cbo As ComboBox, ByVal dv As DataView)
        FillCombo(cbo, dv)
    End Sub

    Private Sub FillList(ByVal cbo As ComboBox, ByVal items As IEnumerable(Of Object), ByVal selected As Object)
        Dim dt As New DataTable
        dt.Columns.Add("ID", GetType(Object))
        dt.Columns.Add("Ten", GetType(String))
        For Each it As Object In items
            dt.Rows.Add(it, it.ToString)
        Next
        FillCombo(cbo, dt)
        If selected IsNot Nothing Then cbo.SelectedValue = selected
    End Sub

    ' Years from ten years back to next year, this year selected.
    Public Sub Add_Nam(ByVal cbo As ComboBox)
        Dim y As Integer = Now.Year
        FillList(cbo, Enumerable.Range(y - 10, 12).Cast(Of Object), y)
    End Sub

    ' Years for the start and the end of a course.
    Public Sub Add_Nam_NienKhoa(ByVal cbo As ComboBox)
        Dim y As Integer = Now.Year
        FillList(cbo, Enumerable.Range(y - 10, 16).Cast(Of Object), y)
    End Sub

    ' School years "yyyy-yyyy", the current one selected (it starts in September).
    Public Sub Add_Namhoc(ByVal cbo As ComboBox)
        Dim cur As Integer = If(Now.Month >= 9, Now.Year, Now.Year - 1)
        Dim list As New List(Of Object)
        For y As Integer = cur - 10 To cur + 1
            list.Add(y & "-" & (y + 1))
        Next
        FillList(cbo, list, cur & "-" & (cur + 1))
    End Sub

    Public Sub Add_Hocky(ByVal cbo As ComboBox)
        FillList(cbo, New Object() {1, 2}, If(Now.Month >= 9 OrElse Now.Month < 2, 1, 2))
    End Sub

    ' Classes of a level, faculty and cohort that the user may access.
    Public Sub Add_lop(ByVal cbo As ComboBox, ByVal ID_he As Long, ByVal ID_khoa As Long, ByVal Khoa_hoc As Long, ByVal x As Integer)
        Dim dt As DataTable = UDB.SelectTableP("SELECT ID_lop, Ten_lop FROM STU_Lop WHERE ID_he = @p0 AND ID_khoa = @p1 AND Khoa_hoc = @p2 AND FIND_IN_SET(ID_lop, @p3) ORDER BY Ten_lop", ID_he, ID_khoa, Khoa_hoc, gobjUser.dsID_lop)
        FillCombo(cbo, dt)
    End Sub

    ' The Delete key clears the selection of the form's active combo box.
    Public Sub HandleCombo_Delkey(ByVal frm As Form)
        Dim ctl As Control = frm.ActiveControl
        While TypeOf ctl Is ContainerControl AndAlso CType(ctl, ContainerControl).ActiveControl IsNot Nothing
            ctl = CType(ctl, ContainerControl).ActiveControl
        End While
        If TypeOf ctl Is ComboBox Then CType(ctl, ComboBox).SelectedIndex = -1
    End Sub
#End Region

#Region "Report"
    ' Shows the report in the preview window.
    Public Sub PrintXtraReport(ByVal rpt As DevExpress.XtraReports.UI.XtraReport)
        rpt.ShowPreviewDialog()
    End Sub

    Public Sub PrintXtraReport_v2(ByVal rpt As DevExpress.XtraReports.UI.XtraReport)
        rpt.ShowPreviewDialog()
    End Sub

    ' Lays the report out without a window, ready for rpt.Print().
    Public Sub Hide_PrintXtraReport(ByVal rpt As DevExpress.XtraReports.UI.XtraReport)
        rpt.CreateDocument()
    End Sub

    Public Sub GetReportHeader()
        Dim dt As DataTable = UDB.SelectTableP("SELECT * FROM SYS_TieuDeBaoCao WHERE UserID = @p0 OR IFNULL(UserID, 0) = 0 ORDER BY IFNULL(UserID, 0) DESC LIMIT 1", If(gobjUser Is Nothing, 0, gobjUser.UserID))
        If dt.Rows.Count = 0 Then Exit Sub
        Dim r As DataRow = dt.Rows(0)
        gTieu_de_ten_bo = r("Ten_bo").ToString
        gTieu_de_ten_truong = r("Ten_truong").ToString
        gTieu_de_noi_ki = r("Noi_ki").ToString
        gTieu_de_chuc_danh1 = r("Chuc_danh1").ToString
        gTieu_de_chuc_danh2 = r("Chuc_danh2").ToString
        gTieu_de_chuc_danh3 = r("Chuc_danh3").ToString
        gTieu_de_chuc_danh4 = r("Chuc_danh4").ToString
        gTieu_de_nguoi_ki1 = r("Nguoi_ki1").ToString
        gTieu_de_nguoi_ki2 = r("Nguoi_ki2").ToString
        gTieu_de_nguoi_ki3 = r("Nguoi_ki3").ToString
        gTieu_de_nguoi_ki4 = r("Nguoi_ki4").ToString
    End Sub

    ' Adds the report title column: the school's name on every row.
    Public Sub AddTieuDe(ByVal dt As DataTable, ByVal columnName As String)
        GetReportHeader()
        If Not dt.Columns.Contains(columnName) Then dt.Columns.Add(columnName, GetType(String))
        For Each r As DataRow In dt.Rows
            r(columnName) = gTieu_de_ten_truong
        Next
    End Sub
#End Region

#Region "Grid"
    ' The rows of the grid as its column filters show them.
    Public Function GetFilteredDataView(ByVal grid As DevExpress.XtraGrid.GridControl) As DataView
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = CType(grid.MainView, DevExpress.XtraGrid.Views.Grid.GridView)
        Dim dv As DataView = view.DataSource
        If dv Is Nothing Then Return Nothing
        Dim f As String = view.ActiveFilterString
        Dim rf As String = If(dv.RowFilter = "", f, If(f = "", dv.RowFilter, "(" & dv.RowFilter & ") AND (" & f & ")"))
        Return New DataView(dv.Table, rf, dv.Sort, dv.RowStateFilter)
    End Function

    Public Sub SetUpDataGridView(ByVal dgv As DataGridView)
        dgv.AutoGenerateColumns = False
        dgv.AllowUserToAddRows = False
        dgv.AllowUserToDeleteRows = False
        dgv.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        dgv.RowHeadersWidth = 40
    End Sub

    ' Copies the focused cell's text to the clipboard.
    Public Sub CoppyToClipBoard(ByVal grid As DevExpress.XtraGrid.GridControl, ByVal mode As Integer)
        Dim view As Object = grid.MainView
        If view.FocusedColumn Is Nothing OrElse view.FocusedRowHandle < 0 Then Exit Sub
        Dim value As Object = view.GetRowCellValue(view.FocusedRowHandle, view.FocusedColumn)
        If value IsNot Nothing AndAlso Not IsDBNull(value) Then Clipboard.SetText(value.ToString)
    End Sub

    Public Sub ExportToExcel(ByVal grid As Object)
        Dim xls As New ESS.Library.ExportToExcel
        If TypeOf grid Is DataGridView Then
            xls.ExportFromDataGridViewToExcel(CType(grid, DataGridView))
        Else
            xls.ExportFromDevGridViewToExcel(grid.MainView, Nothing, 1, 1, "Arial", 10)
        End If
    End Sub
#End Region

#Region "Input"
    Public Sub SetErrPro(ByVal ctl As Control, ByVal ep As ErrorProvider, ByVal msg As String, ByVal align As ErrorIconAlignment)
        ep.SetIconAlignment(ctl, align)
        ep.SetError(ctl, msg)
        ctl.Focus()
    End Sub

    ' True (the key is swallowed) for anything but digits, control keys and the extra characters.
    Public Function HandleNumberKey(ByVal ch As Char, ByVal extraAllowed As String) As Boolean
        Return Not (Char.IsDigit(ch) OrElse Char.IsControl(ch) OrElse extraAllowed.IndexOf(ch) >= 0)
    End Function

    ' Enables each given button (SimpleButton, ToolStripItem...) from the user's rights on the
    ' current function: save, add, edit, delete.
    Public Sub SetQuyenTruyCap(Optional ByVal save As Object = Nothing, Optional ByVal add As Object = Nothing, Optional ByVal edit As Object = Nothing, Optional ByVal delete As Object = Nothing)
        Dim q As ESS.Entity.Entity.Quyen = Nothing
        If gobjUser IsNot Nothing Then q = gobjUser.Quyen.Find(gFunctionID)
        If save IsNot Nothing Then save.Enabled = q IsNot Nothing AndAlso q.Luu
        If add IsNot Nothing Then add.Enabled = q IsNot Nothing AndAlso q.Them
        If edit IsNot Nothing Then edit.Enabled = q IsNot Nothing AndAlso q.Sua
        If delete IsNot Nothing Then delete.Enabled = q IsNot Nothing AndAlso q.Xoa
    End Sub
#End Region

#Region "System"
    Public Sub SaveLog(ByVal type As LoaiSuKien, ByVal message As String)
        UDB.ExecuteP("INSERT INTO SYS_NhatKy(UserName, Loai_su_kien, Noi_dung) VALUES(@p0, @p1, @p2)", If(gobjUser Is Nothing, "", gobjUser.UserName), CInt(type), message)
    End Sub

    ' "1" when the database holds a required version newer than this program.
    Public Function UCheckVersion() As String
        Dim dt As DataTable = UDB.SelectTableP("SELECT Phien_ban FROM SYS_PhienBan WHERE Bat_buoc = 1")
        Dim mine As Version = My.Application.Info.Version
        For Each r As DataRow In dt.Rows
            If New Version(r("Phien_ban").ToString) > mine Then Return "1"
        Next
        Return "0"
    End Function

    ' Index of a term inside a course: the first term of the course's first year is 1.
    Public Function Ky2to10(ByVal Hoc_ky As Integer, ByVal Nam_hoc As String, ByVal Nien_khoa As String) As Integer
        Dim start As Integer = CInt(Val(Left(Nien_khoa, 4)))
        If start = 0 Then Return Hoc_ky
        Return (CInt(Val(Left(Nam_hoc, 4))) - start) * 2 + Hoc_ky
    End Function
#End Region
End Module
