' Lists admission registration records for the training system and intake year chosen on the form,
' and lets the user add, edit, delete, print and export them. Records come from TUYENSINH_BLL as a
' DataTable and are narrowed with DataView row filters built from the specialty combo, the two
' date pickers, the referrer text box and the data-source combo. Most handlers reuse the DataView
' already bound to the grid and overwrite its RowFilter, so each filter replaces the previous one
' rather than stacking on it. The loader flag keeps the combo handlers idle until form load has
' filled the controls.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid
Imports System.Drawing
Imports ESS.Utilities
Imports ESS.Library
Imports ESS.Machine
Imports System.Data.OleDb
Imports System.String
Public Class frmDangKyTuyenSinh_List
  Dim cls As New ESS.BLL.BLL.DanhMuc_BLL
  ''' <summary>
  ''' False while the form is loading, so the combo SelectedIndexChanged handlers return early. They
  ''' run normally only after loading sets it to True.
  ''' </summary>
  Dim loader As Boolean = False
  ''' <summary>
  ''' Referrer-name suggestions for txtNguoi_tiep_nhan. FillSuggest empties and refills it.
  ''' </summary>
  Private mAutoCompleteSource As New AutoCompleteStringCollection
  Private Sub cmdBoSung_HoSo_Click(sender As Object, e As EventArgs) Handles cmdBoSung_HoSo.Click
    Dim MainFrm As New frmDangKyTuyenSinh(cmbID_he.SelectedValue, cboNam_nhap_hoc.Text)
    MainFrm.ShowDialog()
    MainFrm.Dispose()
    ' Reloads the suggestions so that a referrer typed on the new record is offered next time.
    FillSuggest()
  End Sub

  ''' <summary>
  ''' The order matters: the year and system combos are filled before Load_Data reads their values,
  ''' and loader is set to True only afterwards.
  ''' </summary>
  Private Sub frmDangKyTuyenSinh_List_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    loader = False
    Add_Nam(cboNam_nhap_hoc)
    Fill_combo()
    Load_Data()

    lookUpGioiTinh.DataSource = UDB.SelectTable("select * from STU_GioiTinh")

    ' DataFilter sends this index as the Nguon_du_lieu value, so at start the List button filters
    ' on Nguon_du_lieu=2.
    cmdNguon_du_lieu.SelectedIndex = 2
    loader = True
    FillSuggest()
  End Sub

  Private Sub FillSuggest()

    ' Clearing first keeps repeated calls from adding the same names twice.
    mAutoCompleteSource.Clear()
    Dim dtbCase As System.Data.DataTable = UDB.SelectTable("Select DISTINCT Nguoi_gioi_thieu FROM STU_Hososinhvien WHERE Nguoi_gioi_thieu <> ''")
    For Each _r As DataRow In dtbCase.Rows
      mAutoCompleteSource.Add(_r("Nguoi_gioi_thieu".ToString))
    Next
    txtNguoi_tiep_nhan.AutoCompleteCustomSource = mAutoCompleteSource
  End Sub

#Region "Khai baos"
  Private Sub Fill_combo()
    Dim dt As New DataTable

    '''''''''''''''''Combo hệ đào tạo''''''''''''''''''''
    FillCombo(cmbID_he, UDB.SelectTable("Select ID_he, Ten_he FROM STU_HE ORDER BY Sap_xep"))

    '''''''''''''''''Tính số hồ sơ''''''''''''''''''
    lbSoHoSo.Text = dt.Rows.Count
  End Sub
  Private Sub Load_Data()
    Dim business As New ESS.BLL.BLL.TUYENSINH_BLL
    Dim dt As DataTable
    dt = business.Load_HoSo_TuyenSinh_New(cboNam_nhap_hoc.Text, cmbID_he.SelectedValue)
    ' Adds the tick-box column and sets every row to False, so the "Chon=True" filter in
    ' SimpleButton1_Click compares real values.
    dt.Columns.Add("Chon", GetType(Boolean))
    For i = 0 To dt.Rows.Count - 1
      dt.Rows(i)("Chon") = False
    Next
    Dim dview As DataView = dt.DefaultView
    Dim _filter As String = "1=1 "

    If cmbChuyenNganh.Text <> "" Then
      _filter = _filter + "AND Chuyen_nganh='" & cmbChuyenNganh.Text & "'"
    End If

    If dtTuNgay.Checked Then
      ' DataView expressions read #...# dates as month/day/year. For example, 5 March 2024 becomes
      ' #03/05/2024#.
      _filter = _filter & " AND Ngay_dang_ky >= #" & dtTuNgay.Value.ToString("MM/dd/yyyy") & "#"
    End If

    If dtDenNgay.Checked Then
      _filter = _filter & " AND Ngay_dang_ky <= #" & dtDenNgay.Value.ToString("MM/dd/yyyy") & "#"
    End If
    dview.RowFilter = _filter
    ' ToTable copies only the matching rows, so later RowFilter changes on the grid can narrow
    ' this set but never restore rows dropped here.
    dt = dview.ToTable()
    grvDanhSach.ViewCaption = "DANH SÁCH SINH VIÊN ĐĂNG KÝ XÉT TUYỂN: " & dt.Rows.Count.ToString()

    grcDanhSach.DataSource = dt.DefaultView
    lbSoHoSo.Text = dt.Rows.Count
  End Sub

  Private Sub frmDangKyTuyenSinh_List_Paint(sender As Object, e As PaintEventArgs) Handles MyBase.Paint
  End Sub

#End Region

  Private Sub cmdSua_HoSo_Click(sender As Object, e As EventArgs) Handles cmdSua_HoSo.Click
    Try
      Dim ID As Integer = 0
      ' With no focused row the value is Nothing, which becomes 0, and the next line exits.
      ID = grvDanhSach.GetRowCellValue(grvDanhSach.FocusedRowHandle, "ID_sv")
      If ID <= 0 Then Exit Sub
      Dim frm As frmDangKyTuyenSinh = New frmDangKyTuyenSinh()
      frm.ShowDialog(ID, False, False, cboNam_nhap_hoc.Text)
    Catch ex As Exception

    End Try
  End Sub

#Region "Phan data"

  ''' <summary>
  ''' Reloads from the database for the chosen year and system, then binds the table's own
  ''' DefaultView. Unlike Load_Data, it filters on referrer and data source but not on specialty. It
  ''' does nothing when the year is blank.
  ''' </summary>
  Private Sub DataFilter()

    Dim _filter As String = " 1=1"
    If cboNam_nhap_hoc.Text = "" Then
      Exit Sub
    End If
    Dim business As New ESS.BLL.BLL.TUYENSINH_BLL
    Dim dt As DataTable
    Dim dview As DataView
    dt = business.Load_HoSo_TuyenSinh(cboNam_nhap_hoc.Text, cmbID_he.SelectedValue)
    ''''''''''''''''Lọc trên các control ''''''''''''''''''''''
    If txtNguoi_tiep_nhan.Text.Trim() <> "" Then
      ' Substring match: "An" matches "Tran An" and "An Binh".
      _filter = _filter & " and Nguoi_gioi_thieu Like '%" & txtNguoi_tiep_nhan.Text.Trim() & "%'"
    End If

    ''''''''''''''''Nguồn dữ liệu '''''''''''''''''''''
    If cmdNguon_du_lieu.Text <> "" Then
      ' The combo's position, not its text, is compared with the numeric Nguon_du_lieu column.
      _filter = _filter & " and Nguon_du_lieu=" & cmdNguon_du_lieu.SelectedIndex.ToString()
    End If

    If dtTuNgay.Checked = True Then
      _filter = _filter & " AND Ngay_dang_ky >= #" & dtTuNgay.Value.ToString("MM/dd/yyyy") & "#"
    End If

    If dtDenNgay.Checked = True Then
      _filter = _filter & " AND Ngay_dang_ky <= #" & dtDenNgay.Value.ToString("MM/dd/yyyy") & "#"
    End If


    dview = dt.DefaultView
    dview.RowFilter = _filter
    grcDanhSach.DataSource = dview
  End Sub

#End Region

  Private Sub cmdLietKe_Click(sender As Object, e As EventArgs) Handles cmdLietKe.Click
    DataFilter()
  End Sub

  Private Sub cmdDelete_Click(sender As Object, e As EventArgs) Handles cmdDelete.Click
    Dim ID As Integer = 0
    Dim _Ma_ho_so As String = ""
    ID = grvDanhSach.GetRowCellValue(grvDanhSach.FocusedRowHandle, "ID_sv")
    _Ma_ho_so = grvDanhSach.GetRowCellValue(grvDanhSach.FocusedRowHandle, "Ma_ho_so")
    If ID > 0 Then
      Dim kq As DialogResult = New DialogResult
      kq = Thongbao("Bạn chắc chắn muốn xóa bản ghi này không", MsgBoxStyle.YesNo, "Thông báo", ContentAlignment.MiddleCenter)
      If kq = Windows.Forms.DialogResult.Yes Then
        Dim bus As New ESS.BLL.BLL.TUYENSINH_BLL

        ' Deletes by the ID_sv value and then by the Ma_ho_so value, then rebuilds the list
        ' through DataFilter.
        bus.Delete_HoSoTemp(ID)
        bus.Delete_MaHoSo(_Ma_ho_so)
        Thongbao("Xóa thông tin thành công", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        DataFilter()
      End If
    End If
  End Sub

  Private Sub cmdIn_Click(sender As Object, e As EventArgs) Handles cmdIn.Click
    ' This is the grid's live view, so the filter and sort set here also change what the grid
    ' shows.
    Dim dv As DataView = CType(grvDanhSach.DataSource, DataView)
    Dim _filter As String = "1=1"
    If txtNguoi_tiep_nhan.Text.Trim() <> "" Then
      ' Exact match, unlike the substring match in DataFilter.
      _filter = _filter & " AND Nguoi_gioi_thieu='" & txtNguoi_tiep_nhan.Text.Trim() & "'"
    End If

    If cmbChuyenNganh.Text <> "" Then
      _filter = _filter + "AND Chuyen_nganh='" & cmbChuyenNganh.Text & "'"
    End If

    If dtTuNgay.Checked Then
      _filter = _filter & " AND Ngay_dang_ky >= #" & dtTuNgay.Value.ToString("MM/dd/yyyy") & "#"
    End If

    If dtDenNgay.Checked Then
      _filter = _filter & " AND Ngay_dang_ky <= #" & dtDenNgay.Value.ToString("MM/dd/yyyy") & "#"
    End If

    dv.RowFilter = _filter
    dv.Sort = "Chuyen_nganh, ID_SV"
    Dim _Header As String = "DANH SÁCH ĐĂNG KÝ XÉT TUYỂN HỆ " + cmbID_he.Text.ToString().ToUpper() + " NĂM " + cboNam_nhap_hoc.Text
    Dim _SubHead As String = ""
    If cmbChuyenNganh.Text <> "" Then
      _SubHead = "NGHỀ: " + cmbChuyenNganh.Text.Trim().ToUpper()
    End If
    If txtNguoi_tiep_nhan.Text.Trim() <> "" Then
      _SubHead = _SubHead + " (NGƯỜI GIỚI THIỆU: " + txtNguoi_tiep_nhan.Text.Trim().ToUpper() + " )"
    End If

    Dim _NgayDK As String = ""
    If dtTuNgay.Checked Then
      _NgayDK = "Từ ngày " & dtTuNgay.Value.ToShortDateString()
    End If

    If dtDenNgay.Checked Then
      _NgayDK = _NgayDK & " Đến ngày " & dtDenNgay.Value.ToShortDateString()
    End If

    ' Example: specialty "Điện", referrer "An" and a from-date give "NGHỀ: ĐIỆN (NGƯỜI GIỚI THIỆU:
    ' AN )( Từ ngày … )".
    If _NgayDK <> "" Then
      _SubHead = _SubHead + "( " & _NgayDK.Trim() & " )"
    End If

    Dim rpt As New XtraReport
    ' System value 9 prints rptDanhSachDangKyXetDuyer; any other value prints
    ' rptDanhSachTrungTuyen_CaoDang. Both get the same view and headings.
    If cmbID_he.SelectedValue = 9 Then
      rpt = New rptDanhSachDangKyXetDuyer(dv, _Header, _SubHead)
    Else
      rpt = New rptDanhSachTrungTuyen_CaoDang(dv, _Header, _SubHead)
    End If

    PrintXtraReport_v2(rpt)
  End Sub

  Private Sub cmdExit_Click(sender As Object, e As EventArgs) Handles cmdExit.Click
    Me.Close()
  End Sub

  Private Sub grvDanhSach_CustomDrawRowIndicator(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowIndicatorCustomDrawEventArgs) Handles grvDanhSach.CustomDrawRowIndicator
    If e.Info.IsRowIndicator Then
      ' The grid's row handles start at 0, so row handle 0 is shown as "1".
      e.Info.DisplayText = (e.RowHandle + 1).ToString()
    End If
  End Sub

  Private Sub grvDanhSach_ColumnFilterChanged(sender As Object, e As EventArgs) Handles grvDanhSach.ColumnFilterChanged
    ' DataRowCount counts only the rows left after the grid's own column filters.
    grvDanhSach.ViewCaption = "DANH SÁCH SINH VIÊN ĐĂNG KÝ XÉT TUYỂN: " & grvDanhSach.DataRowCount
  End Sub

  Private Sub cmbID_he_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbID_he.SelectedIndexChanged
    If Not loader Then Exit Sub
    ' Clears the specialty list before reloading, so it never offers specialties from the previous
    ' system.
    cmbChuyenNganh.DataSource = Nothing
    Load_Data()
    Dim dt As DataTable

    Dim dv As DataView = CType(grcDanhSach.DataSource, DataView)
    ' Distinct Nganh_tuyen_sinh and Chuyen_nganh pairs taken from the freshly loaded rows fill the
    ' specialty combo.
    dt = dv.ToTable(True, "Nganh_tuyen_sinh", "Chuyen_nganh")
    FillCombo(cmbChuyenNganh, dt)
    loader = True
  End Sub

  Private Sub btnXuat_excel_Click(sender As Object, e As EventArgs) Handles btnXuat_excel.Click
    Try
      If grvDanhSach.DataSource Is Nothing Then
        Thongbao("Không có dữ liệu !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        Exit Sub
      End If

      ' Rebinds the grid to the view returned by GetFilteredDataView before exporting, so the
      ' export runs on that view. Any error is shown as a message.
      Dim _filteredDataView As DataView = GetFilteredDataView(grcDanhSach)
      grcDanhSach.DataSource = _filteredDataView
      Dim _export As New ExportToExcel
      _export.ExportFromDevGridViewToExcel(grvDanhSach, Nothing, 1, 1, "Arial", 10)
    Catch ex As Exception
      Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
    End Try
  End Sub

  Private Sub cboNam_nhap_hoc_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboNam_nhap_hoc.SelectedIndexChanged

  End Sub

  Private Sub cmbChuyenNganh_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbChuyenNganh.SelectedIndexChanged
    Try
      If Not loader Then Exit Sub

      ' Overwrites the RowFilter on the current view. The referrer filter is dropped here, and
      ' rows that Load_Data already removed stay out.
      Dim dv As DataView = CType(grcDanhSach.DataSource, DataView)
      Dim _filter As String = "1=1"


      If cmbChuyenNganh.Text <> "" Then
        _filter = _filter + "AND Chuyen_nganh='" & cmbChuyenNganh.Text & "'"
      End If

      If dtTuNgay.Checked Then
        _filter = _filter & " AND Ngay_dang_ky >= #" & dtTuNgay.Value.ToString("MM/dd/yyyy") & "#"
      End If

      If dtDenNgay.Checked Then
        _filter = _filter & " AND Ngay_dang_ky <= #" & dtDenNgay.Value.ToString("MM/dd/yyyy") & "#"
      End If

      dv.RowFilter = _filter
      grcDanhSach.DataSource = dv
      grvDanhSach.ViewCaption = "TỔNG SỐ: " & dv.Count
      lbSoHoSo.Text = dv.Count
    Catch ex As Exception

    End Try

  End Sub

  Private Sub grvDanhSach_DataSourceChanged(sender As Object, e As EventArgs) Handles grvDanhSach.DataSourceChanged
    Try
      ' Runs after each rebinding. Any error is ignored.
      grvDanhSach.BestFitColumns()
    Catch ex As Exception

    End Try
  End Sub

  Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
    Try
      Dim _dataView As New DataView
      _dataView = CType(grvDanhSach.DataSource, DataView)
      ' Filters the grid's own view, so after printing the grid shows only the ticked rows.
      ' ToTable then passes a separate copy to the report.
      _dataView.RowFilter = "Chon=True"
      If _dataView.Count > 0 Then
        Dim _rptData As DataTable = _dataView.ToTable()
        Dim rpt As New rpt_DonXinHocGDTX(_rptData)
        PrintXtraReport(rpt)
      Else
        Thongbao("Bạn chưa chọn sinh viên nào!", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
      End If

    Catch ex As Exception
      Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
    End Try
  End Sub
End Class
