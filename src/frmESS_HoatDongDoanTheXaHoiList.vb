' Shows a grid of per-student HoatDongXaHoi records, filtered by term, school year, he, khoa, khoa
' hoc and class combos, and lets the user add, edit, delete and print them. Load fills the combos,
' turns off Edit and Delete, passes the Add, Edit and Delete buttons to SetQuyenTruyCap, and only
' then sets loader. Search binds the DefaultView returned by HoatDongXaHoi_BLL to the grid. Edit,
' Delete and Print all read that bound view. Add and Edit put values into the shared mHoatDongXH,
' open frmESS_HoatDongDoanTheXaHoi modally, and then reload the grid.
Imports ESS.Entity
Imports ESS.Entity.Entity
Imports ESS.DAL
Imports ESS.Library
Imports ESS.Machine
Imports ESS.BLL.BLL
Imports ESS.Catalogue
Imports System.Drawing.Color
Imports System.Resources
Public Class frmESS_HoatDongDoanTheXaHoiList
    Dim mID_lops As String = "0"
    ''' <summary>
    ''' Add starts it anew; edit and delete reuse it and set only the fields they need before
    ''' passing it on.
    ''' </summary>
    Dim mHoatDongXH As New HoatDongXaHoi
    ''' <summary>
    ''' Stays False until Load has finished, so the SelectedIndexChanged events raised while
    ''' Fill_combo binds the three filter combos do not call Add_lop early.
    ''' </summary>
    Dim loader As Boolean = False

    Private Sub frmESS_HoatDongDoanTheXaHoiList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Fill_combo must come before loader is set to True, for the reason given on that field.
        Fill_combo()
        SetUpDataGridView(grdDanhSachSinhVien)
        Set_Control()

        SetQuyenTruyCap(Nothing, cmdAdd, cmdEdit, cmdDelete)
        loader = True
    End Sub

    Private Sub frmESS_HoatDongDoanTheXaHoiList_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim r As New Rectangle(0, 0, Me.Width, Me.Height)
        ' The gradient runs at 90 degrees, from gBgColor1 at the top to gBgColor2 at the bottom. A
        ' new brush is made on each paint and disposed straight after it is used.
        Dim b As System.Drawing.Brush = New System.Drawing.Drawing2D.LinearGradientBrush(r, gBgColor1, gBgColor2, 90)
        e.Graphics.FillRectangle(b, 0, 0, Me.Width, Me.Height)
        b.Dispose()
        b = Nothing
    End Sub
    Private Sub cmdSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSearch.Click
        Try

            ' Set_button has to run after Load_data, because it decides from the DataSource that
            ' Load_data has just bound.
            Load_data()

            Set_button()

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        Try
            ' A fresh object keeps values left over from an earlier edit or delete out of the new
            ' record. Only the term and the year are filled in beforehand.
            mHoatDongXH = New HoatDongXaHoi
            mHoatDongXH.Hoc_ky = cmbHoc_ky.SelectedValue
            mHoatDongXH.Nam_hoc = cmbNam_hoc.Text
            Dim dlg As New frmESS_HoatDongDoanTheXaHoi(mHoatDongXH)
            dlg.ShowDialog()
            dlg.Dispose()
            Load_data()
        Catch ex As Exception
            Thongbao(ex.ToString, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub cmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEdit.Click
        Try

            ' Edit reuses the shared object, and every field the dialog gets is overwritten from
            ' the selected row below.
            mHoatDongXH.Hoc_ky = cmbHoc_ky.SelectedValue
            mHoatDongXH.Nam_hoc = cmbNam_hoc.Text
            Dim dao_tao As DataView
            dao_tao = New DataView()
            dao_tao = grdDanhSachSinhVien.DataSource
            If dao_tao.Count <= 0 Then Exit Sub
            Dim i As Integer
            ' The current grid row index is used directly as the index into the DataView, since
            ' the grid is bound to that view.
            i = grdDanhSachSinhVien.CurrentRow.Index
            mHoatDongXH.ID_hd_xh = dao_tao.Item(i)("ID_hd_xh")
            mHoatDongXH.ID_sv = dao_tao.Item(i)("ID_sv")
            mHoatDongXH.Ma_sv = dao_tao.Item(i)("Ma_sv")
            mHoatDongXH.Ho_ten = dao_tao.Item(i)("Ho_ten")
            mHoatDongXH.Ten_lop = dao_tao.Item(i)("Ten_lop")
            mHoatDongXH.Ket_qua = dao_tao.Item(i)("Ket_qua")
            mHoatDongXH.Diem_thuong = dao_tao.Item(i)("Diem_thuong")
            mHoatDongXH.Ngay_thang = dao_tao.Item(i)("Ngay_thang")
            mHoatDongXH.Noi_dung = dao_tao.Item(i)("Noi_dung")

            ' The extra True argument is the only thing that differs from the constructor call in
            ' cmdAdd_Click.
            Dim dlg As New frmESS_HoatDongDoanTheXaHoi(mHoatDongXH, True)
            dlg.ShowDialog()
            dlg.Dispose()
            ' The grid is reloaded whatever the dialog's result was, so it always matches the
            ' stored data.
            Load_data()
        Catch ex As Exception
            Thongbao(ex.ToString, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub
    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        Try
            Dim dao_tao As DataView
            dao_tao = New DataView()
            dao_tao = grdDanhSachSinhVien.DataSource
            If dao_tao.Count <= 0 Then Exit Sub
            Dim i As Integer
            i = grdDanhSachSinhVien.CurrentRow.Index
            ' Only the ID and the name are set here. The ID goes to Delete_HoatDongXaHoi and the
            ' name appears in the confirmation prompt.
            mHoatDongXH.ID_hd_xh = dao_tao.Item(i)("ID_hd_xh")

            mHoatDongXH.Ho_ten = dao_tao.Item(i)("Ho_ten")
            ' The delete and the reload run only when the user picks OK. Cancel leaves the record
            ' and the grid as they were.
            If Thongbao("Bạn có thực sự muốn xóa quá trình hoạt động của sinh viên " + mHoatDongXH.Ho_ten + " không? ", MsgBoxStyle.OkCancel, "Thông báo", ContentAlignment.MiddleCenter) = MsgBoxResult.Ok Then

                Dim BLL As New ESS.BLL.BLL.HoatDongXaHoi_BLL
                BLL.Delete_HoatDongXaHoi(mHoatDongXH.ID_hd_xh)
                Thongbao("Đã xóa thành công ", MsgBoxStyle.OkOnly, "Thông báo", ContentAlignment.MiddleCenter)
                Load_data()


            End If
        Catch ex As Exception
            Thongbao(ex.ToString, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' One handler serves three combos. A change in any of them rebuilds cmbID_Lop from the current
    ''' values of all three, with 0 as the last argument.
    ''' </summary>
    Private Sub cmbID_he_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbID_he.SelectedIndexChanged, cmbID_khoa.SelectedIndexChanged, cmbKhoa_hoc.SelectedIndexChanged
        Try
            If loader = False Then Exit Sub
            Add_lop(cmbID_Lop, CLng(cmbID_he.SelectedValue), CType(cmbID_khoa.SelectedValue, Int64), CLng(cmbKhoa_hoc.SelectedValue), 0)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub Fill_combo()
        Add_Hocky(cmbHoc_ky)
        Add_Namhoc(cmbNam_hoc)

        ' A single Lop_BLL, built from gobjUser.dsID_lop with -1, -1 and 1, supplies the tables
        ' for all four filter combos.
        Dim BLL As New Lop_BLL(gobjUser.dsID_lop, -1, -1, 1)
        Dim dt As New DataTable
        dt = BLL.He_dao_tao()
        FillCombo(cmbID_he, dt)

        dt = BLL.Khoa()
        FillCombo(cmbID_khoa, dt)

        dt = BLL.Khoa_hoc()
        FillCombo(cmbKhoa_hoc, dt)

        dt = BLL.Lop()
        FillCombo(cmbID_Lop, dt)
    End Sub
#Region "Function user define"
    ''' <summary>
    ''' Edit and Delete are enabled only when the bound view exists and has at least one row. A
    ''' Nothing DataSource or an empty result disables both.
    ''' </summary>
    Private Sub Set_button()
        Try
            Dim dao_tao As New DataView()
            dao_tao = grdDanhSachSinhVien.DataSource
            If dao_tao IsNot Nothing AndAlso dao_tao.Count > 0 Then
                cmdEdit.Enabled = True
                cmdDelete.Enabled = True
            Else
                cmdEdit.Enabled = False
                cmdDelete.Enabled = False
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

#Region "Private sub"
    ''' <summary>
    ''' Both buttons start disabled until a search has loaded rows.
    ''' </summary>
    Private Sub Set_Control()
        Try
            cmdEdit.Enabled = False
            cmdDelete.Enabled = False


        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region

    Private Sub Load_data()
        Try
            ' The six filter values are read from the combos at call time, and the school-year
            ' text is trimmed first.
            Dim BLL As New HoatDongXaHoi_BLL(cmbHoc_ky.SelectedValue, cmbNam_hoc.Text.Trim, cmbID_he.SelectedValue, cmbID_khoa.SelectedValue, cmbKhoa_hoc.SelectedValue, cmbID_Lop.SelectedValue)
            grdDanhSachSinhVien.DataSource = BLL.Load_HoatDongXaHoi.DefaultView
        Catch ex As Exception
            Thongbao(ex.ToString, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

#End Region
#Region "Report"
    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Dim tbl As DataTable
        Try
            If grdDanhSachSinhVien.DataSource Is Nothing Then Exit Sub
            ' The report gets the DataTable underneath the bound view.
            tbl = grdDanhSachSinhVien.DataSource.Table
            Me.Cursor = Cursors.WaitCursor
            ' The caption joins a label for each combo that has a selection, for example " Hệ :X
            ' Khoa :Y". The term is shown by its SelectedValue and the others by their Text.
            Dim chuoi As String = ""
            If cmbID_he.SelectedValue IsNot Nothing Then chuoi += " Hệ :" + cmbID_he.Text
            If cmbID_khoa.SelectedValue IsNot Nothing Then chuoi += " Khoa :" + cmbID_khoa.Text
            If cmbKhoa_hoc.SelectedValue IsNot Nothing Then chuoi += " Khóa học :" + cmbKhoa_hoc.Text
            If cmbID_Lop.SelectedValue IsNot Nothing Then chuoi += " Lớp :" + cmbID_Lop.Text
            If cmbHoc_ky.SelectedValue IsNot Nothing Then chuoi += " Học kỳ :" & cmbHoc_ky.SelectedValue
            If cmbNam_hoc.SelectedValue IsNot Nothing Then chuoi += " Năm học :" + cmbNam_hoc.Text
            Dim rpt As New frmESS_ReportView
            rpt.ShowDialog("RpDanhSachHDXH_A4ngang", tbl, "", chuoi, "", "")
            rpt.Dispose()
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            ' The cursor is restored here as well, because an exception skips the reset in the Try
            ' block.
            Me.Cursor = Cursors.Default
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub
#End Region
End Class
