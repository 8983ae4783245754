' Shows a filtered grid of records chosen through a tree control, and lets the user add, edit,
' delete or batch-update them. Selecting a tree node copies its IDs into the form's fields, and
' Load_data then fetches rows through Lop_BLL and filters the DataView by those fields. The
' toolbar handlers open frmESS_Lop as a dialog, or call Lop_BLL directly. After each change they
' reload the grid, and usually the tree too, so both show the new data. The chkRa_truong state is
' passed to every tree load.
Imports ESS.BLL.BLL
Imports ESS.Library
Imports ESS.Entity
Imports System.Drawing.Drawing2D

Public Class frmESS_LopList

#Region "Declaration"

    ''' <summary>
    ''' These filter values come from the selected tree node. Zero means Load_data adds no clause
    ''' for that column.
    ''' </summary>
    Private ID_he As Integer = 0
    Private ID_khoa As Integer = 0
    Private Khoa_hoc As Integer = 0
    Private ID_chuyen_nganh As Integer = 0
    ''' <summary>
    ''' Comma-separated ID list passed to Lop_BLL. It starts as "0". Load_data does nothing while it
    ''' is empty, and cmdAdd appends to it.
    ''' </summary>
    Private ID_lops As String = "0"

#End Region

#Region "Event"

    Private Sub frmESS_LopList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Builds the tree for the current checkbox state. Each SetQuyenTruyCap call takes four
        ' buttons, with Nothing in the slots that are not used.
        TreeViewChuyenNganh.Load_TreeView(chkRa_truong.Checked)
        SetQuyenTruyCap(Nothing, cmdAdd, cmdEdit, cmdDelete)
        SetQuyenTruyCap(cmdRemove1, cmdRemove2, Nothing, Nothing)

    End Sub

#End Region

#Region "Paint"

    Private Sub frmESS_Lop_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim rect As New Rectangle(0, 0, Me.Width, Me.Height)
        ' The gradient runs at 90 degrees from gBgColor1 to gBgColor2 over the whole form size.
        ' The brush is disposed after the fill because it holds GDI+ resources.
        Dim brush As Brush = New LinearGradientBrush(rect, gBgColor1, gBgColor2, 90.0F)
        e.Graphics.FillRectangle(brush, 0, 0, Me.Width, Me.Height)
        brush.Dispose()
    End Sub

#End Region

#Region "TreeView"

    Private Sub TreeViewChuyenNganh_Select() Handles TreeViewChuyenNganh.TreeNodeSelected_
        ' A node without a list is ignored. Otherwise all five values are copied before Load_data
        ' runs, so the filter uses only the new node's values.
        If TreeViewChuyenNganh.ID_lop_list IsNot Nothing Then
            ID_lops = TreeViewChuyenNganh.ID_lop_list
            ID_he = TreeViewChuyenNganh.ID_he
            ID_khoa = TreeViewChuyenNganh.ID_khoa
            ID_chuyen_nganh = TreeViewChuyenNganh.ID_chuyen_nganh
            Khoa_hoc = TreeViewChuyenNganh.Khoa_hoc
            Load_data()
        End If
    End Sub

#End Region

#Region "Toolbar"

    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        Try
            Dim f As New frmESS_Lop
            f.ShowDialog()

            ' Appends the ID returned by the dialog so the new record falls inside the list sent
            ' to Lop_BLL, e.g. "12,15" becomes "12,15,40". The tree is reloaded only when the ID
            ' is not "0".
            ID_lops = ID_lops & "," & f.mID_lop
            If f.mID_lop <> "0" Then TreeViewChuyenNganh.Load_TreeView(chkRa_truong.Checked)
            Load_data()
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub cmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEdit.Click
        Try
            Dim dtvDetail As New DataView()
            ' The grid's DataSource is the DataView that Load_data set. An empty view exits before
            ' the selected rows are read.
            dtvDetail = grvDanhSach.DataSource
            If dtvDetail.Count = 0 Then
                Exit Sub
            End If

            Dim index As Integer = 0
            ' Maps the first selected row handle to its position in the DataView, so the correct
            ' row is read even when the grid's display order differs.
            index = grvDanhSach.GetDataSourceRowIndex(CInt(grvDanhSach.GetSelectedRows.GetValue(0)))
            Dim _Lop As New ESS.Entity.Entity.Lop()
            _Lop.ID_lop = dtvDetail(index)("ID_lop")
            _Lop.ID_he = dtvDetail(index)("ID_he")
            _Lop.ID_khoa = dtvDetail(index)("ID_khoa")
            _Lop.Khoa_hoc = dtvDetail(index)("Khoa_hoc")
            _Lop.ID_nganh = dtvDetail(index)("ID_nganh")
            _Lop.ID_chuyen_nganh = dtvDetail(index)("ID_chuyen_nganh")
            _Lop.Nien_khoa = dtvDetail(index)("Nien_khoa")
            _Lop.Ten_lop = dtvDetail(index)("Ten_lop")
            _Lop.So_sv = dtvDetail(index)("So_sv")
            _Lop.Ten_lop = dtvDetail(index)("Ten_lop")
            _Lop.Tinh_chat = dtvDetail(index)("Tinh_chat")
            _Lop.Lop_hanh_chinh = dtvDetail(index)("Lop_hanh_chinh")
            _Lop.Lop_chuyen_nganh = dtvDetail(index)("Lop_chuyen_nganh")
            _Lop.Ho_ten_gv = dtvDetail(index)("Ho_ten_gv")
            _Lop.Dien_thoai = dtvDetail(index)("Dien_thoai")
            _Lop.Email = dtvDetail(index)("Email")
            _Lop.Dienthoai_khoa = dtvDetail(index)("Dienthoai_khoa")
            _Lop.Tu_thang = dtvDetail(index)("Tu_thang")
            _Lop.Den_thang = dtvDetail(index)("Den_thang")


            ' The entity built from the row is handed to the dialog. After it closes, the grid and
            ' tree reload whether or not anything was saved.
            Dim f As New frmESS_Lop(_Lop)
            f.ShowDialog()
            f.Dispose()

            Load_data()

            TreeViewChuyenNganh.Load_TreeView(chkRa_truong.Checked)
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        Try
            Dim dtvLop As New DataView()
            dtvLop = grvDanhSach.DataSource
            If dtvLop.Count = 0 Then Exit Sub

            Dim index As Integer = grvDanhSach.GetDataSourceRowIndex(CInt(grvDanhSach.GetSelectedRows.GetValue(0)))
            ' Delete guard: if Danh_sach_sinh_vien returns any row for this ID_lop, the user gets
            ' a message and nothing is deleted. Only then is a Yes/No confirmation asked.
            Dim oDanhSachSinhVien_BLL As New DanhSachSinhVien_BLL(dtvLop(index)("ID_lop"), False)
            Dim dt As DataTable = oDanhSachSinhVien_BLL.Danh_sach_sinh_vien()
            If dt.Rows.Count > 0 Then
                Thongbao("Lớp đã có sinh viên. Bạn không thể xóa !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            End If

            If Thongbao("Bạn có muốn xóa lớp không ?", MsgBoxStyle.YesNo, "Thông báo", ContentAlignment.MiddleCenter) = MsgBoxResult.No Then Exit Sub

            Dim oLopBLL As New Lop_BLL(0, -1, -1)
            ' After Delete_svLop succeeds, the grid is reloaded with the same ID list and the tree
            ' is rebuilt.
            oLopBLL.Delete_svLop(dtvLop(index)("ID_lop"))
            Thongbao("Đã xóa thành công !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
            Load_data()

            TreeViewChuyenNganh.Load_TreeView(chkRa_truong.Checked)
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

#End Region

    Private Sub chkRa_truong_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRa_truong.CheckedChanged
        Try

            ' Rebuilds the tree for the new checkbox state and clears the grid with an empty
            ' DataView. The grid stays empty until a node is selected again.
            TreeViewChuyenNganh.Load_TreeView(chkRa_truong.Checked)

            Dim dtvdetail As New DataView()
            grcDanhSach.DataSource = dtvdetail
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

#Region "Methods"
    Private Sub Load_data()
        Try
            ' An empty list means there is nothing to load, so the grid is left unchanged.
            If ID_lops = "" Then Exit Sub
            Dim oLopBLL As New Lop_BLL(ID_lops, -1, -1, -1)
            Dim dtvLop As DataView = oLopBLL.Danh_sach_lop().DefaultView
            If chkRa_truong.Checked = True Then
                dtvLop.RowFilter = "Ra_truong=1"
            Else
                dtvLop.RowFilter = "Ra_truong=0"
            End If

            ' Starts with "1=1" so each clause can be appended with " And ". For example, ID_he=2
            ' and Khoa_hoc=15 give "1=1 And ID_he=2 And Khoa_hoc=15".
            Dim strFilter As String = "1=1"
            If ID_he > 0 Then strFilter += " And ID_he=" & ID_he
            If ID_khoa > 0 Then strFilter += " And ID_khoa=" & ID_khoa
            If Khoa_hoc > 0 Then strFilter += " And Khoa_hoc=" & Khoa_hoc
            If ID_chuyen_nganh > 0 Then strFilter += " And ID_chuyen_nganh=" & ID_chuyen_nganh
            dtvLop.RowFilter = strFilter
            grcDanhSach.DataSource = dtvLop
            ' Shows the number of rows that pass the filter.
            labSo_lop.Text = dtvLop.Count
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub cmdRemove1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRemove1.Click
        Try
            Dim dtvDetail As DataView
            dtvDetail = grvDanhSach.DataSource

            If dtvDetail Is Nothing Then Exit Sub

            Dim oLopBLL As New Lop_BLL(-1, -1, -1)
            ' Updates every row in the current view, not only the selected ones, with one call per
            ' ID_lop. An exception partway through keeps the earlier updates and skips the reload.
            For i As Integer = 0 To dtvDetail.Count - 1
                oLopBLL.Update_Lop_RaTruong(dtvDetail(i)("ID_lop"))
            Next
            Load_data()
            Thongbao("Đã cho ra trường thành công !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub cmdRemove2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRemove2.Click
        Try
            Dim dtvDetail As DataView
            dtvDetail = grvDanhSach.DataSource

            If dtvDetail Is Nothing Then Exit Sub

            Dim oLopBLL As New Lop_BLL(0, -1, -1)
            ' Works the same way as cmdRemove1, but calls Update_Lop_VaoTruong for each row in the
            ' view before reloading the grid.
            For i As Integer = 0 To dtvDetail.Count - 1
                oLopBLL.Update_Lop_VaoTruong(dtvDetail(i)("ID_lop"))
            Next
            Load_data()
            Thongbao("Đã cho nhập trường thành công !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

#End Region

End Class
