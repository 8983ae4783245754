' Manages the class-officer records for the classes picked in the trvLop tree. Selecting classes
' fills grcDanhSach with their students and grcDanhSachChon with the current CanBoLop records. Add
' and Edit pass the ticked students to frmESS_CanBoLop, while Delete removes the ticked CanBoLop
' rows; each then reloads grcDanhSachChon. ID_lops is shared by these handlers and is set only by
' a tree selection or by DanhSachCanBoLop, so the buttons pass an empty class list until a class
' has been chosen.
Imports ESS.BLL.BLL
Imports ESS.Entity
Imports ESS.DAL.DAL
Imports ESS.Library
Imports ESS.Machine
Public Class frmESS_CanBoLopList
    ''' <summary>
    ''' Class id list from the tree, handed to frmESS_CanBoLop by Add and Edit; empty until a
    ''' selection is made.
    ''' </summary>
    Dim ID_lops As String = ""

    Private Sub frmESS_CanBoLopList_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        trvLop.Load_TreeView()
        SetQuyenTruyCap(Nothing, cmdAdd, cmdEdit, cmdDelete)
    End Sub
    Private Sub frmESS_CanBoLopList_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim _rect As New Rectangle(0, 0, Me.Width, Me.Height)
        ' The 90 degree angle makes the gradient run vertically from gBgColor1 to gBgColor2 over
        ' the whole form, and the brush is disposed once the fill is done.
        Dim _lineargrbrush As Brush = New System.Drawing.Drawing2D.LinearGradientBrush(_rect, gBgColor1, gBgColor2, 90.0F)
        e.Graphics.FillRectangle(_lineargrbrush, 0, 0, Me.Width, Me.Height)
        _lineargrbrush.Dispose()
    End Sub
    Private Sub trvLop_Select() Handles trvLop.TreeNodeSelected_
        Dim dt As DataView
        ' With no list, the handler exits and both grids keep their previous contents.
        If trvLop.ID_lop_list Is Nothing Then Exit Sub
        ID_lops = trvLop.ID_lop_list

        Dim objDM = New DanhSachSinhVien_BLL(ID_lops, False)
        dt = objDM.Danh_sach_sinh_vien().DefaultView
        ' Only editing is allowed, so the user can tick the Chon column but cannot add or remove
        ' rows.
        With dt
            .AllowDelete = False
            .AllowEdit = True
            .AllowNew = False
        End With
        grcDanhSach.DataSource = dt
        grcDanhSachChon.DataSource = DanhSachCanBoLop()
        lblSo_sv.Text = dt.Count
    End Sub
    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        Dim ID_svs As String, ID_sv As ArrayList, dt As DataView, frm As frmESS_CanBoLop
        dt = grvDanhSach.DataSource
        If dt Is Nothing OrElse dt.Count <= 0 Then Exit Sub

        ID_sv = New ArrayList()
        ' Seeding with "0" means each id is appended after a comma and the string is never empty;
        ' ticking students 5 and 9 gives "0,5,9", while ID_sv holds 5 and 9.
        ID_svs = "0"
        Dim i As Integer
        For i = 0 To dt.Count - 1
            If dt(i)("Chon") = True Then
                ID_svs = ID_svs + ("," & dt(i)("ID_sv"))
                ID_sv.Add(dt(i)("ID_sv"))
            End If
        Next
        ' False opens the dialog in add mode, and Edit passes True instead. The second grid is
        ' reloaded after the modal dialog closes so it shows any changes.
        frm = New frmESS_CanBoLop(ID_svs, ID_lops, False, ID_sv)
        frm.ShowDialog()
        frm.Dispose()
        grcDanhSachChon.DataSource = DanhSachCanBoLop()
    End Sub
    Private Sub cmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEdit.Click
        Dim ID_svs As String, ID_sv As ArrayList, dt As DataView, frm As frmESS_CanBoLop
        dt = grvDanhSach.DataSource
        If dt Is Nothing OrElse dt.Count <= 0 Then Exit Sub

        ID_sv = New ArrayList()
        ID_svs = "0"
        Dim i As Integer
        For i = 0 To dt.Count - 1
            ' Same gathering as Add, except Chon is tested directly rather than compared with
            ' True.
            If dt(i)("Chon") Then
                ID_svs = ID_svs + ("," & dt(i)("ID_sv"))
                ID_sv.Add(dt(i)("ID_sv"))
            End If
        Next
        frm = New frmESS_CanBoLop(ID_svs, ID_lops, True, ID_sv)
        frm.ShowDialog()
        frm.Dispose()
        grcDanhSachChon.DataSource = DanhSachCanBoLop()
    End Sub
    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        Try
            Dim dt As DataView, objBll As CanBoLop_BLL, i As Integer
            ' Answering No returns before any record is touched.
            If mdlMsg.Thongbao("Bạn có muốn chức danh sinh viên không ?", MsgBoxStyle.YesNo, "Thông báo", ContentAlignment.MiddleCenter) = MsgBoxResult.No Then Exit Sub

            dt = grvDanhSachChon.DataSource
            If dt Is Nothing OrElse dt.Count <= 0 Then Exit Sub

            objBll = New CanBoLop_BLL()
            For i = 0 To dt.Count - 1
                If dt(i)("Chon") Then
                    ' Each ticked row is deleted by its student id, start year and title id, one
                    ' call per row.
                    objBll.Delete_CanBoLop(CInt(dt(i)("ID_sv")), CInt(dt(i)("Nam_bat_dau")), CInt(dt(i)("ID_chuc_danh")))
                End If
            Next
            mdlMsg.Thongbao("Bạn đã xóa chức danh của các sinh viên đã chọn !" _
                   , MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
            'Xóa thì phải load lại grv
            grcDanhSachChon.DataSource = DanhSachCanBoLop()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    Private Sub cmdPrintList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrintList.Click
        Try
            ' The report covers the result of this stored procedure, with no filter from the tree
            ' selection.
            Dim dt As DataTable = UDB.SelectTableSP("STU_ThongKeCanBoLop")
            Dim rpt As New rpt_ThongKeCanBoLop(dt)
            PrintXtraReport(rpt)
        Catch ex As Exception
            Call Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
    Private Function DanhSachCanBoLop() As DataView
        Try
            Dim dt As New DataView()
            If trvLop.ID_lop_list IsNot Nothing Then
                ' An empty list is replaced by 0 before it reaches CanBoLop_BLL. This also
                ' overwrites the shared ID_lops.
                ID_lops = IIf(trvLop.ID_lop_list = "", 0, trvLop.ID_lop_list)
                Dim objDM = New CanBoLop_BLL(ID_lops)
                dt = objDM.Load_CanBoLop_List().DefaultView

            End If
            ' When the tree has no list, an empty DataView is returned, which clears the second
            ' grid.
            Return dt
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    Private Sub cmdExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExport.Click
        Try
            ' Export only runs when the second grid has rows; otherwise the user gets a message.
            If grvDanhSachChon.DataSource Is Nothing OrElse grvDanhSachChon.RowCount <= 0 Then
                Call Thongbao("Không có dữ liệu !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            End If
            Dim objE As New ExportToExcel
            objE.ExportFromDevGridViewToExcel(grvDanhSachChon, Nothing, 1, 1, "Arial", 10)
        Catch ex As Exception
            Call Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub
  
End Class
