' Manages dormitory rooms with a campus → building → floor tree beside a grid of all rooms.
' Picking a tree node stores it in mNode and filters the grid to that branch. Add, edit and delete
' go through the business-layer object, then Reload rebuilds the tree and grid and re-applies
' mNode's filter. Node Tags hold '#'-joined IDs, which serve both as grid filters and as defaults
' for a new room. Loader stays False until Load has finished, so tree events are ignored before
' the grid is bound.
Imports System.Drawing
Imports System.Windows.Forms
Imports ESS.BLL.BLL
Imports ESS.Entity.Entity


Public Class frmESS_PhongHocList
    ''' <summary>
    ''' Set to True only at the end of Load; it gates AfterSelect and the Add prefill.
    ''' </summary>
    Dim Loader As Boolean = False
    Dim mID_phong As Integer = 0
    ''' <summary>
    ''' Last tree node picked by the user; Reload re-applies its filter even after the tree it came
    ''' from has been cleared.
    ''' </summary>
    Dim mNode As TreeNode = Nothing
    Dim objPhongKTX_bll As New ESS.BLL.BLL.PhongKyTucXa_BLL
    Private Sub trvPhongHoc_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles trvPhongHoc.AfterSelect
        ' Without the Loader check, a selection before the grid is bound would reach LoadPhongHoc
        ' and cast a DataSource that has not been set yet.
        If e.Node IsNot Nothing AndAlso e.Node.Tag <> "" AndAlso Loader Then
            mNode = trvPhongHoc.SelectedNode()
            LoadPhongHoc(e.Node)
        End If
    End Sub

    ''' <summary>
    ''' Nodes are created only when an ID differs from the previous row's, so rows must arrive
    ''' grouped by campus, then building, then floor; a campus that reappears later would get a
    ''' second node.
    ''' </summary>
    Private Sub FillTreeview(ByVal trvPhong As TreeView)
        Dim objPhong As New ESS.BLL.BLL.PhongKyTucXa_BLL
        ' A separate fetch from the grid's; the tree only needs the grouping columns.
        Dim tblPhong As DataTable = objPhong.DanhSachPhongKTX
        Dim IDCoSoDaoTao As Integer = 0
        Dim IDNha As Integer = 0
        Dim IDTang As Integer = 0

        Dim indexCoSo As Integer = -1
        Dim indexNha As Integer = -1
        Dim indexTang As Integer = 0
        Dim indexPhong As Integer = 0
        Dim isChanged As Boolean = False

        If tblPhong Is Nothing Then Exit Sub
        For Each drv As DataRow In tblPhong.Rows

            'Here is checking zone

            If IDCoSoDaoTao <> drv("ID_co_so") Then 'one node
                indexCoSo += 1
                trvPhong.Nodes.Add("Cơ sở đào tạo: " & drv("Ten_co_so"))
                trvPhong.Nodes(indexCoSo).Tag = drv("ID_co_so").ToString
                trvPhong.Nodes(indexCoSo).ImageIndex = 0
                ' Resetting IDNha to 0 forces a new building node under each new campus, even when
                ' the building ID matches the previous row's.
                indexNha = -1
                IDNha = 0
            End If
            If IDNha <> drv("ID_nha_ktx") Then 'two nodes
                indexNha += 1
                trvPhong.Nodes(indexCoSo).Nodes.Add("Nhà: " & drv("Ten_nha"))
                ' Tag pattern: "campus#building"; a floor adds a third part, for example "2#5#3".
                trvPhong.Nodes(indexCoSo).Nodes(indexNha).Tag = drv("ID_co_so") & "#" & drv("ID_nha_ktx")
                trvPhong.Nodes(indexCoSo).Nodes(indexNha).ImageIndex = 1
                indexTang = -1
                IDTang = 0
            End If
            If IDTang <> drv("ID_tang") Then 'threes node
                indexTang += 1
                trvPhong.Nodes(indexCoSo).Nodes(indexNha).Nodes.Add("Tầng: " & drv("ID_tang"))
                trvPhong.Nodes(indexCoSo).Nodes(indexNha).Nodes(indexTang).Tag = drv("ID_co_so") & "#" & drv("ID_nha_ktx") & "#" & drv("ID_tang")
                trvPhong.Nodes(indexCoSo).Nodes(indexNha).Nodes(indexTang).ImageIndex = 2
                trvPhong.Nodes(indexCoSo).Nodes(indexNha).Nodes(indexTang).SelectedImageIndex = 2
                indexPhong = -1
            End If
            indexPhong += 1

            'Here is setting zone

            IDCoSoDaoTao = drv("ID_co_so")
            IDNha = drv("ID_nha_ktx")
            IDTang = drv("ID_tang")
        Next
    End Sub

    Private Sub frmESS_PhongHocList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call FillTreeview(trvPhongHoc)

        grcDanhSach.DataSource = objPhongKTX_bll.DanhSachPhongKTX.DefaultView
        Loader = True
        SetQuyenTruyCap(Nothing, cmdAdd, cmdEdit, cmdDelete)
    End Sub
    ''' <summary>
    ''' Fills the whole form with a top-to-bottom (90°) gradient; the brush is disposed after each
    ''' paint.
    ''' </summary>
    Private Sub frmESS_PhongHocList_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim aRectangle As New Rectangle(0, 0, Width, Height)
        Dim aBrush As Drawing.Brush = New Drawing2D.LinearGradientBrush(aRectangle, gBgColor1, gBgColor2, 90.0F)
        e.Graphics.FillRectangle(aBrush, 0, 0, Width, Height)
        aBrush.Dispose()
    End Sub
    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        Try
            Dim objPhong As New ESS.Entity.Entity.PhongKyTucXa
            Using frmPhong As New frmESS_PhongHoc

                ' The loop re-shows the same dialog after a duplicate warning; a closed modal form
                ' is only hidden, so the user's entries are still there.
                While True
                    If mNode IsNot Nothing Then

                        If mNode.Tag <> "" AndAlso Loader Then
                            ' Tag "2#5" sets campus 2 and building 5 and leaves the floor at its
                            ' default; a campus node sets only the campus.
                            Dim tmpID() As String = CType(mNode.Tag, String).Split("#")
                            objPhong.ID_co_so = CInt(tmpID(0))
                            If tmpID.Length >= 2 Then objPhong.ID_nha_ktx = CInt(tmpID(1))
                            If tmpID.Length >= 3 Then objPhong.ID_tang = CInt(tmpID(2))
                            frmPhong.setValueToUI(objPhong)
                        End If
                    End If
                    frmPhong.ShowDialog()

                    ' Thoat is True when the dialog was cancelled, which ends the loop without
                    ' saving.
                    If frmPhong.Thoat = False Then
                        objPhong = frmPhong.getValueFromUI
                        ' A room number is unique only within its campus, building and floor.
                        If objPhongKTX_bll.CheckExist_TenPhongKyTucXa(objPhong.ID_co_so, objPhong.ID_nha_ktx, objPhong.ID_tang, objPhong.So_phong_ktx) = False Then
                            objPhongKTX_bll.Insert_PhongKyTucXa(objPhong)
                            Call Thongbao("Đã cập nhật thành công !", MsgBoxStyle.OkOnly, "Thông báo", ContentAlignment.MiddleCenter)
                            Call Reload()
                            Exit While
                        Else
                            Call Thongbao("Số phòng này đã tồn tại !", MsgBoxStyle.OkOnly, "Thông báo", ContentAlignment.MiddleCenter)
                            Continue While
                        End If
                    Else
                        Exit While
                    End If
                End While
            End Using
        Catch ex As Exception
            Call Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub
    Private Sub cmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEdit.Click
        Try
            Dim objPhong As New ESS.Entity.Entity.PhongKyTucXa
            Using frmPhong As New frmESS_PhongHoc
                Dim row As DataRow, SoPhong As String = ""
                ' Only the first selected grid row is used.
                row = grvDanhSach.GetDataRow(grvDanhSach.GetSelectedRows().GetValue(0))

                If (Not row Is Nothing) Then
                    mID_phong = row("ID_phong_ktx")
                    SoPhong = row("So_phong_ktx")
                    objPhong = objPhongKTX_bll.GetPhongKyTucXa(mID_phong)
                Else
                    Call Thongbao("Bạn hãy chọn 1 phòng để sửa !", MsgBoxStyle.OkOnly, "Thông báo", ContentAlignment.MiddleCenter)
                    Exit Sub
                End If

                While True
                    ' Inside the loop so that after a rejected save the dialog shows the values
                    ' the user just entered, not the stored ones.
                    frmPhong.setValueToUI(objPhong)
                    frmPhong.ShowDialog()

                    If frmPhong.Thoat = False Then
                        objPhong = frmPhong.getValueFromUI()
                        ' The ID is put back after getValueFromUI so the update targets the row
                        ' being edited.
                        objPhong.ID_phong_ktx = mID_phong
                        ' With an unchanged number the existence check is skipped, since it would
                        ' find this very room; for example, keeping "101" saves directly, while
                        ' changing it to "102" is checked first.
                        If objPhong.So_phong_ktx = SoPhong Then
                            objPhongKTX_bll.Update_PhongHocKyTucXa(objPhong, mID_phong)
                            Call Thongbao("Đã cập nhật thành công !", MsgBoxStyle.OkOnly, "Thông báo", ContentAlignment.MiddleCenter)
                            Call Reload()
                            Exit While
                        ElseIf objPhongKTX_bll.CheckExist_TenPhongKyTucXa(objPhong.ID_co_so, objPhong.ID_nha_ktx, objPhong.ID_tang, objPhong.So_phong_ktx) = False Then
                            objPhongKTX_bll.Update_PhongHocKyTucXa(objPhong, mID_phong)
                            Call Thongbao("Đã cập nhật thành công !", MsgBoxStyle.OkOnly, "Thông báo", ContentAlignment.MiddleCenter)
                            Call Reload()
                            Exit While
                        Else
                            Call Thongbao("Mã Bộ môn này đã tồn tại !", MsgBoxStyle.OkOnly, "Thông báo", ContentAlignment.MiddleCenter)
                            Continue While
                        End If
                    Else
                        Exit While
                    End If
                End While
            End Using
        Catch ex As Exception
            Call Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub
    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        Try
            Dim row As DataRow
            row = grvDanhSach.GetDataRow(grvDanhSach.GetSelectedRows().GetValue(0))

            If row IsNot Nothing Then
                mID_phong = row("ID_phong_ktx")
            Else
                Call Thongbao("Bạn hãy chọn 1 phòng để sửa !", MsgBoxStyle.OkOnly, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            End If
            ' Thongbao returns the button pressed; only Yes deletes.
            If Thongbao("Bạn có muốn xóa không ?", MsgBoxStyle.YesNo, "Thông báo", ContentAlignment.MiddleCenter) = MsgBoxResult.Yes Then
                objPhongKTX_bll.Delete_PhongKyTucXa(mID_phong)
                Call Thongbao("Đã cập nhật thành công !", MsgBoxStyle.OkOnly, "Thông báo", ContentAlignment.MiddleCenter)
                Call Reload()
            End If
        Catch ex As Exception
            Call Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Rebuilds the tree and rebinds the grid to a fresh DataView, which drops the previous
    ''' RowFilter.
    ''' </summary>
    Private Sub Reload()
        trvPhongHoc.Nodes.Clear()
        Call FillTreeview(trvPhongHoc)
        objPhongKTX_bll = New ESS.BLL.BLL.PhongKyTucXa_BLL
        grcDanhSach.DataSource = objPhongKTX_bll.DanhSachPhongKTX.DefaultView
        ' mNode now belongs to the cleared tree, but its Tag string still gives the right filter
        ' for the new view.
        Call LoadPhongHoc(mNode)
    End Sub
    ''' <summary>
    ''' Narrows the grid's DataView to the node's branch and writes the room count and total
    ''' capacity into the caption.
    ''' </summary>
    Private Sub LoadPhongHoc(ByVal Node As TreeNode)
        If Node IsNot Nothing AndAlso Node.Tag IsNot Nothing Then
            Dim arrID() As String = CType(Node.Tag, String).Split("#")
            Dim cmdWhere As String
            ' Tag "2#5#3" yields "ID_co_so=2 AND ID_nha_ktx=5 AND ID_tang=3"; shorter tags filter
            ' less deeply.
            cmdWhere = "ID_co_so=" & arrID(0)
            If arrID.Length >= 2 Then cmdWhere &= " AND ID_nha_ktx=" & arrID(1)
            If arrID.Length >= 3 Then cmdWhere &= " AND ID_tang=" & arrID(2)

            ' Relies on the grid being bound to the DataView set in Load or Reload.
            Dim dtv As DataView = grvDanhSach.DataSource
            dtv.RowFilter = cmdWhere

            Dim TongSucChua As Integer = 0
            ' Sums Suc_chua over the filtered rows only; rooms with capacities 4, 6 and 8 give a
            ' caption ending "3 - 18".
            For i As Integer = 0 To dtv.Count - 1
                TongSucChua += CInt(dtv.Item(i).Item("Suc_chua"))
            Next

            grvDanhSach.ViewCaption = " DANH SÁCH PHÒNG KTX, TỔNG SỐ PHÒNG - TỔNG SỨC CHỨA: " & dtv.Count & " - " & TongSucChua.ToString
        End If
    End Sub
End Class
