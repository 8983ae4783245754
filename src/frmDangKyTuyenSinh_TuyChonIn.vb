' Lists one intake year's applicants with a chosen kind of contact detail (name, address and
' phone, or email, or Facebook) and exports the grid to Excel. On load the year combo is filled,
' and each selection change in either combo runs one of three loaders. Each loader replaces the
' shared BLL object and DataView, fetches a table for the year, sorts it by SBD, binds it and sets
' a caption with the row count.
#Region "Imports"
Imports ESS.BLL.BLL
Imports ESS.Utility
Imports ESS.Utility.Utility
Imports ESS.Library
Imports C1.C1Excel
Imports ESS.Utility.DateTime
Imports ESS.Library.ExportExcel
#End Region


Public Class frmDangKyTuyenSinh_TuyChonIn

#Region "Khai báo biến"
    Dim cls As New DanhMuc_BLL()
    Dim dv As New DataView
    Dim loader As Boolean = False
    Dim obj As GoiNhapHoc_New_BLL
#End Region

#Region "Các hàm, thủ tục dùng chung"
#End Region

#Region "Các hàm, thủ tục sự kiện"

    Private Sub frmGoiNhapHoc_New_Load(sender As Object, e As EventArgs) Handles Me.Load
        Call mdlCommon.Add_Nam(cboNam_nhap_hoc)
        loader = True
    End Sub


    Private Sub LoadData_SDT()
        Try
            obj = New GoiNhapHoc_New_BLL
            ' The year is read from the combo text at this moment, and a change of option or of
            ' year starts a load.
            Dim dt As DataTable = obj.Load_DanhSach_TuyChonIn_SDT(cboNam_nhap_hoc.Text)
            dv = dt.DefaultView
            ' If the returned table has no SBD column, setting Sort throws, and the catch below
            ' shows the message instead of binding.
            dv.Sort = "SBD"
            grcDanhSachSinhVien.DataSource = dv
            ' Only refresh the first row when at least one row exists.
            If dv.Count > 0 Then
                Me.grvDanhSachSinhVien.RefreshRow(0)
            End If
            Me.grvDanhSachSinhVien.ViewCaption = "DANH SÁCH HỌ TÊN/ ĐỊA CHỈ/ SĐT CỦA SINH VIÊN: " + dv.Count.ToString
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub
    Private Sub LoadData_Email()
        Try
            obj = New GoiNhapHoc_New_BLL
            Dim dt As DataTable = obj.Load_DanhSach_TuyChonIn_Email(cboNam_nhap_hoc.Text)
            dv = dt.DefaultView
            dv.Sort = "SBD"
            grcDanhSachSinhVien.DataSource = dv
            If dv.Count > 0 Then
                Me.grvDanhSachSinhVien.RefreshRow(0)
            End If
            Me.grvDanhSachSinhVien.ViewCaption = "DANH SÁCH EMAIL CỦA SINH VIÊN: " + dv.Count.ToString
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub
    Private Sub LoadData_Facebook()
        Try
            obj = New GoiNhapHoc_New_BLL
            Dim dt As DataTable = obj.Load_DanhSach_TuyChonIn_Facebook(cboNam_nhap_hoc.Text)
            dv = dt.DefaultView
            dv.Sort = "SBD"
            grcDanhSachSinhVien.DataSource = dv
            If dv.Count > 0 Then
                Me.grvDanhSachSinhVien.RefreshRow(0)
            End If
            Me.grvDanhSachSinhVien.ViewCaption = "DANH SÁCH ĐỊA CHỈA FACEBOOK CỦA SINH VIÊN: " + dv.Count.ToString
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub
    Private Sub grvDanhSachSinhVien_ColumnFilterChanged(sender As Object, e As EventArgs) Handles grvDanhSachSinhVien.ColumnFilterChanged
        ' Counts only the rows left after filtering, so 120 loaded rows filtered down to 15 gives
        ' 15. The caption becomes this generic title whichever option was loaded.
        Me.grvDanhSachSinhVien.ViewCaption = "DANH SÁCH SINH VIÊN NHẬP HỌC: " + CType(Me.grvDanhSachSinhVien.DataRowCount, String)
    End Sub
    Public Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Me.Cursor = Cursors.WaitCursor
        Try
            ' Before any option has been chosen the grid has no source, so the user gets a no-data
            ' notice instead of an export.
            If grvDanhSachSinhVien.DataSource Is Nothing = False Then
                Dim xls As New ExportCommon
                Dim str As String = ""
                ' The grid view is passed, not dv, so the export takes its data from the view.
                xls.ExportFromDevGridViewToExcel(Me.grvDanhSachSinhVien, Nothing, 1, 1, "Arial", 10)
            Else
                Thongbao("Chưa có dữ liệu !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
            End If

        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
        ' Runs after the Try block, so the cursor is restored even when the export fails.
        Me.Cursor = Cursors.Default
    End Sub


    Private Sub cmbTuy_chon_in_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbTuy_chon_in.SelectedIndexChanged, cboNam_nhap_hoc.SelectedIndexChanged
        ' When no option is selected the index is -1, no case matches, and changing the year loads
        ' nothing.
        Select Case Me.cmbTuy_chon_in.SelectedIndex
            Case 0
                Call LoadData_SDT()
            Case 1
                Call LoadData_Email()
            Case 2
                Call LoadData_Facebook()
        End Select
    End Sub

    Private Sub cmdClose_Click(sender As Object, e As EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
#End Region
#Region "Sắc lệnh"
#End Region
End Class
