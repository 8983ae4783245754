' Shows print-log records in a grid, filtered by user name and document type, and can export them
' to Excel or delete ticked rows with a reason. On Load the form fills the user-name autocomplete
' list and the document-type combo, sets the loaded flag, then builds the grid. Every filter
' change goes through loadData, which copies the matching rows into a new table with a Chon tick
' column and binds its view to the grid. Delete reads the Chon ticks from that bound view, so it
' relies on the view loadData built.
Imports ESS.BLL
Imports ESS.DAL
Imports ESS.Entity
Imports ESS.Catalogue
Imports ESS.Library
Imports ESS.Machine
Imports DevExpress.XtraPrinting
Imports System.Data.SqlClient

Public Class frmESS_NhatKyIn
    Dim loaded As Boolean = False
    Private Sub frmESS_NhatKyIn_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        fillValue()
        Me.txtNguoiDung.Text = gobjUser.UserName
        cbxLoaiGiayTo.SelectedValue = 0
        loaded = True
        loadData()
        ' Called directly so the band's visibility matches the checkbox at startup; it also runs
        ' loadData, so the grid loads twice on opening.
        checkAll_CheckedChanged(sender, e)
    End Sub
    Sub fillValue()

        Me.txtNguoiDung.AutoCompleteMode = AutoCompleteMode.SuggestAppend
        Dim col As New AutoCompleteStringCollection()
        Dim dt As DataTable = UDB.SelectTable("Select UserName From SYS_nguoiDung")
        For Each dr As DataRow In dt.Rows
            col.Add(dr("UserName").ToString())
        Next
        Me.txtNguoiDung.AutoCompleteCustomSource = col

        Dim dtGiayTo As DataTable = UDB.SelectTable("Select ID_giay_to, Ten_giay_to from Stu_GiayToXacNhanSV")
        ' Adds an extra row with ID 0 as the "all" choice; loadData filters only when the selected
        ' value is above 0.
        Dim drNew = dtGiayTo.NewRow()
        drNew("ID_giay_to") = 0
        drNew("Ten_giay_to") = "<Tất cả>"
        dtGiayTo.Rows.Add(drNew)
        FillCombo(cbxLoaiGiayTo, dtGiayTo)

    End Sub

    Sub loadData()
        If loaded = False Then Exit Sub
        Try
            Dim data As DataView = New DataView
            ' An empty user name loads every user's records.
            If Me.txtNguoiDung.Text.Trim.Equals("") Then
                data = loadAll.DefaultView
            Else
                data = loadByUserName(Me.txtNguoiDung.Text.Trim).DefaultView
            End If

            If cbxLoaiGiayTo.SelectedValue > 0 Then
                ' For example, a selected ID of 3 gives the filter "ID_giay_to = 3".
                data.RowFilter = "ID_giay_to = " & cbxLoaiGiayTo.SelectedValue
            End If

            ' ToTable copies only the rows that pass the filter, so Chon starts False on each row,
            ' and grid ticks are stored in this copy.
            Dim dataCombo As DataTable = data.ToTable()
            dataCombo.Columns.Add("Chon", GetType(Boolean))
            For Each dr As DataRow In dataCombo.Rows
                dr("Chon") = False
            Next

            data = dataCombo.DefaultView
            If checkAll.Checked Then
                ' "1=1" keeps every row; otherwise only rows whose Trang_thai is True are shown.
                data.RowFilter = "1=1"
            Else
                data.RowFilter = "Trang_thai = True"
            End If
            Me.grcDanhSach.DataSource = data
            AdvBandedGridView1.ViewCaption = "SỐ LƯỢNG: " & data.Count

            ' Delete is allowed only while the user-name box holds the logged-in user's name.
            If txtNguoiDung.Text.Trim.Equals(gobjUser.UserName.Trim) Then
                btnXoa.Enabled = True
            Else
                btnXoa.Enabled = False
            End If
        Catch ex As Exception
        End Try
    End Sub

    Public Function loadAll() As DataTable
        Dim dao As New ESS.DAL.NhatKyIn
        Return dao.SelectAll
    End Function

    Public Function loadByUserName(ByVal UserName As String) As DataTable
        Dim dao As New ESS.DAL.NhatKyIn
        Return dao.SelectByUserName(UserName)
    End Function

    Private Sub cbxLoaiGiayTo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxLoaiGiayTo.SelectedIndexChanged
        loadData()
    End Sub

    Private Sub btnTongHop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTongHop.Click
        loadData()
    End Sub

    Private Sub btnThoat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnThoat.Click
        Me.Close()
    End Sub

    Private Sub btnXuatExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnXuatExcel.Click
        Try
            If grcDanhSach.DataSource Is Nothing Then
                Thongbao("Không có dữ liệu !", vbInformation, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            End If
            ' Hides the tick column so it is left out of the export and shows it again afterwards;
            ' colTenLop is left visible.
            colChon.Visible = False
            colTenLop.Visible = True
            Dim xls As New ExportToExcel
            xls.ExportFromDevGridViewToExcel(AdvBandedGridView1, Nothing, 1, 1, "Arial", 10)
            colChon.Visible = True
        Catch ex As Exception
            Thongbao(ex.Message, vbInformation, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub btnXoa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnXoa.Click
        If Windows.Forms.DialogResult.Yes = MessageBox.Show("Bạn có chắc chắn muốn xóa thông tin in giấy tờ này ?", "Lưu ý", _
                                           MessageBoxButtons.YesNo, _
                                           MessageBoxIcon.Question) Then
            ' Captured before checkAll changes, so even if its handler rebinds the grid, this view
            ' still holds the user's ticks.
            Dim data As DataView = CType(grcDanhSach.DataSource, DataView)
            checkAll.Checked = True
            Me.Refresh()
            data.RowFilter = "Chon = True"
            Dim dao As New ESS.DAL.NhatKyIn
            Dim Lst As New List(Of ESS.Entity.NhatKyIn)
            ' If no row is ticked the loop doesn't run, so the reason is not checked and nothing
            ' is deleted.
            For i = 0 To data.Count - 1
                Dim obj As New ESS.Entity.NhatKyIn
                obj.Ghi_chu = Me.txtGhi_chu.Text.Trim
                If obj.Ghi_chu.Equals("") Then
                    MessageBox.Show("Bạn phải nhập đầy đủ lý do xóa !", "Thông báo", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                End If
                obj.ID_nhat_ky = CInt(data(i)("ID_nhat_ky"))
                Lst.Add(obj)
            Next
            ' Deletes start only after every ticked row is collected, so a missing reason stops
            ' before any delete.
            For Each obj As ESS.Entity.NhatKyIn In Lst
                dao.Delete(obj)
            Next
            MessageBox.Show("Xóa thành công", "Xong", MessageBoxButtons.OK)
            loadData()
        End If
    End Sub

    Private Sub checkAll_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles checkAll.CheckedChanged
        If checkAll.Checked Then
            ' The delete band is shown only when all rows are listed.
            bandXoa.Visible = True
        Else
            bandXoa.Visible = False
        End If
        loadData()
    End Sub

End Class
