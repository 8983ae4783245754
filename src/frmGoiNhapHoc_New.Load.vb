' On load, the form sets the admission date to the server date, fills the lookup combos and the
' year box, then shows that year's admission list in the grid. LoadData pulls the list, adds three
' unbound columns, and binds the grid through the shared DataView field dv, which the display-mode
' handler also works on. Any exception during loading is shown in a message box.
Imports DevExpress.XtraGrid.Views.Grid
Imports ESS.BLL.BLL
Imports ESS.BLL.Catalogue
Imports ESS.Library
Imports ESS.Machine.SinhTracHoc
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid.Columns
Imports System.Data.SqlClient

Partial Public Class frmGoiNhapHoc_New
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmGoiNhapHoc_New_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dtpNgay_nhap_hoc.Checked = True
        dtpNgay_nhap_hoc.Value = cls.GetDateServer()
        LoadCombox()
        Add_Nam(cmbNam_nhap_hoc)
        ' Lists the candidates of the year the year box starts on.
        LoadData()
        txtNguoi_tiep_nhan.Text = gobjUser.FullName
        Me.loader = True
    End Sub

#Region "Custom Funtion"

    Private Sub LoadCombox()
        Dim objData As New DataTable
        objData = cls.DanhMuc_Load("STU_HE", "ID_he", "Ten_he")
        FillCombo(cboTen_he, objData)
        FillCombo(cboNganh, "SELECT ID_chuyen_nganh , Chuyen_nganh FROM STU_ChuyenNganh ORDER BY Chuyen_nganh")
        ' The same column is selected twice, so each course value is also its own display text.
        objData = cls.DanhMuc_Load("SELECT DISTINCT Khoa_hoc,Khoa_hoc FROM STU_Lop")
        FillCombo(cboKhoa_hoc, objData)
        ' Selecting index 0 needs each combo to hold at least one item.
        cboTen_he.SelectedIndex = 0
        cboNganh.SelectedIndex = 0
        cboTrinh_do.SelectedIndex = 0
    End Sub

    Private Sub LoadData()
        Try
            ' With no year chosen, the grid keeps its previous data. Text that is not a number
            ' makes CInt throw, and the catch below reports it.
            If cmbNam_nhap_hoc.Text = "" Then Exit Sub
            obj = New GoiNhapHoc_New_BLL
            Dim objData As DataTable = obj.Load_DanhSach_NhapHoc(CInt(cmbNam_nhap_hoc.Text))
            'Tạo cột Chon
            objData.Columns.Add("Tien_nop", GetType(String))
            objData.Columns.Add("Trang_thai_nop_tien", GetType(Boolean))
            objData.Columns.Add("Chon", GetType(Boolean))
            ' Only Chon is set, so every row starts unticked. Tien_nop and Trang_thai_nop_tien
            ' stay DBNull.
            For i = 0 To objData.Rows.Count - 1
                objData.Rows(i)("Chon") = False
            Next
            dv = objData.DefaultView
            grcDanhSachSinhVien.DataSource = dv
            If dv.Count > 0 Then grvDanhSachSinhVien.RefreshRow(0)
            ' A fresh DefaultView has no filter, so this count is the full number of rows
            ' returned.
            grvDanhSachSinhVien.ViewCaption = "DANH SÁCH SINH VIÊN NHẬP HỌC: " & (dv.Count).ToString()
            ' A display mode other than "all" is applied again to the reloaded list.
            If cboHien_thi_theo.SelectedIndex > 0 Then cboHien_thi_theo_SelectedIndexChanged(Nothing, Nothing)
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub
#End Region

End Class
