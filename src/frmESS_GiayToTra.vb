' Lets the user pick classes in trvLop, list their students in grcDanhSach, and set the Da_tra
' flag on the selected student's document rows in grcGiayToNop. The flow is tree selection, then
' the student grid filled through DanhSachSinhVien_BLL, then a student row selected, which reloads
' the document grid through LoadHoSoNop. Save and print both read the first selected student row
' and the document grid's DataView. Save writes each row through HoSoNop_BLL.Update_HoSoNop and
' reloads the grid, while print copies the rows into a table for the rpt_GiayToTra preview.
Imports ESS.BLL.BLL
Imports ESS.Entity.Entity
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraReports.UI

Public Class frmESS_GiayToTra


    Private Sub frmESS_GiayToTra_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.trvLop.Load_TreeView()
        ' Only cmdSave is passed for access control; the other three slots are Nothing.
        Call mdlCommon.SetQuyenTruyCap(Me.cmdSave, Nothing, Nothing, Nothing)
    End Sub

    Private Sub frmESS_GiayToTra_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim Rect As Rectangle
        Rect = New Rectangle(0, 0, Me.Width, Me.Height)
        ' A 90-degree angle makes the gradient run vertically from gBgColor1 to gBgColor2 across
        ' the whole form.
        Dim Brush As Brush = New LinearGradientBrush(Rect, gBgColor1, gBgColor2, 90.0F)
        e.Graphics.FillRectangle(Brush, 0, 0, Me.Width, Me.Height)
        Brush.Dispose()
    End Sub

    Private Sub trvLop_Select() Handles trvLop.TreeNodeSelected_
        ' When ID_lop_list is Nothing the handler does nothing, so the grid keeps its previous
        ' list.
        If Not Me.trvLop.ID_lop_list Is Nothing Then
            Dim dsID_lop As String
            dsID_lop = Me.trvLop.ID_lop_list
            Dim mdlBLL As New DanhSachSinhVien_BLL(dsID_lop, False)
            Dim dtDanhSachSinhVien As DataView
            dtDanhSachSinhVien = mdlBLL.Danh_sach_sinh_vien.DefaultView

            ' The view allows cell edits but not added or deleted rows, so the grid always shows
            ' exactly the rows the BLL returned.
            dtDanhSachSinhVien.AllowDelete = False
            dtDanhSachSinhVien.AllowEdit = True
            dtDanhSachSinhVien.AllowNew = False

            Me.grcDanhSach.DataSource = dtDanhSachSinhVien
            ' Count is the number of rows visible through the view, converted implicitly to text.
            Me.lblSo_sv.Text = dtDanhSachSinhVien.Count
        End If
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Dim dtDanhSach As DataView
        Dim dtDanhSachSinhVien As New DataView
        dtDanhSachSinhVien = grvDanhSach.DataSource

        ' Saving needs a student list; with none the handler returns without a message.
        If dtDanhSachSinhVien Is Nothing OrElse dtDanhSachSinhVien.Count <= 0 Then
            Exit Sub
        End If

        ' GetSelectedRows returns grid row handles, and GetDataRow maps the first one back to its
        ' DataRow to read ID_sv.
        Dim index As Integer = Me.grvDanhSach.GetSelectedRows.GetValue(0)
        Dim ID_sv As Integer = Me.grvDanhSach.GetDataRow(index).Item("ID_sv")
        dtDanhSach = grvGiayToNop.DataSource
        If dtDanhSach Is Nothing OrElse dtDanhSach.Count <= 0 Then
            Exit Sub
        End If
        Dim mdlBLL As New HoSoNop_BLL(ID_sv)

        Dim mdlHoSoNop As HoSoNop
        mdlHoSoNop = New HoSoNop()
        Dim row As Integer


        ' One HoSoNop object is reused, and every field is set on each pass, so nothing carries
        ' over from the previous row.
        For row = 0 To dtDanhSach.Count - 1
            mdlHoSoNop.Da_tra = dtDanhSach(row)("Da_tra")
            mdlHoSoNop.ID_sv = ID_sv
            mdlHoSoNop.ID_giay_to = dtDanhSach(row)("ID_giay_to")
            mdlHoSoNop.Ten_giay_to = dtDanhSach(row)("Ten_giay_to")

            ' For example, a row with Da_tra True gets its Ghi_chu_tra and the dtpNgay_tra date,
            ' while a False row is saved with an empty note and Date.MinValue.
            If dtDanhSach(row)("Da_tra") Then
                mdlHoSoNop.Ghi_chu_tra = dtDanhSach(row)("Ghi_chu_tra")
                mdlHoSoNop.Ngay_tra = Me.dtpNgay_tra.Value
            Else
                mdlHoSoNop.Ghi_chu_tra = ""
                mdlHoSoNop.Ngay_tra = Date.MinValue
            End If

            mdlBLL.Update_HoSoNop(mdlHoSoNop)
        Next
        Call mdlMsg.Thongbao("Bạn đã lưu trả thành công !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        ' The document grid is reloaded after saving so it shows what was stored.
        grcGiayToNop.DataSource = Me.LoadHoSoNop
    End Sub

    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Dim dtGiayToNop As DataTable
        Dim dtLoi As DataTable
        Try
            If Me.grvGiayToNop.DataSource Is Nothing Or Me.grvDanhSach.DataSource Is Nothing Then Exit Sub
            ' ToTable copies the view's rows, so the columns added below never reach the grid.
            dtGiayToNop = Me.grvGiayToNop.DataSource.ToTable

            If dtGiayToNop.Rows.Count = 0 Then Exit Sub

            dtLoi = Me.grvDanhSach.DataSource.Table

            Dim _ho_ten As String = Me.grvDanhSach.GetDataRow(Me.grvDanhSach.GetSelectedRows.GetValue(0)).Item("Ho_ten").ToString
            Dim _ngay_sinh As String = Format(Me.grvDanhSach.GetDataRow(Me.grvDanhSach.GetSelectedRows.GetValue(0)).Item("Ngay_sinh"), "dd/MM/yyyy")
            Dim ten_lop As String = Me.grvDanhSach.GetDataRow(Me.grvDanhSach.GetSelectedRows.GetValue(0)).Item("Ten_lop").ToString

            ' The columns are added to a copy of the grid's rows. They exist only for the report.
            dtGiayToNop.Columns.Add("Ho_ten")
            dtGiayToNop.Columns.Add("Ngay_sinh")
            dtGiayToNop.Columns.Add("Ten_lop")
            dtGiayToNop.Columns.Add("Da_tra1")
            ' Only the first row gets the student fields; later rows leave them empty.
            dtGiayToNop.Rows(0)("Ho_ten") = _ho_ten
            dtGiayToNop.Rows(0)("Ngay_sinh") = _ngay_sinh
            dtGiayToNop.Rows(0)("Ten_lop") = ten_lop

            ' Da_tra1 turns the boolean into text for the report: "X" when true and empty
            ' otherwise.
            For Each dr As DataRow In dtGiayToNop.Rows
                If dr.Item("Da_tra") = True Then
                    dr.Item("Da_tra1") = "X"
                Else
                    dr.Item("Da_tra1") = ""
                End If
            Next
            Cursor = Cursors.WaitCursor
            Dim rpt_GiayToNop As New rpt_GiayToTra(dtGiayToNop)
            rpt_GiayToNop.ShowPreview()

            Cursor = Cursors.Default
        Catch ex As Exception
            ' Any failure in building or previewing the report resets the cursor and shows the
            ' exception message.
            Cursor = Cursors.Default
            Call mdlMsg.Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try


    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Close()
    End Sub

    Private Sub grdDanhSachSinhVien_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            grcGiayToNop.DataSource = Me.LoadHoSoNop
        Catch ex As Exception
        End Try
    End Sub

    Private Sub optAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optAll.CheckedChanged
        Dim dtGiayToNop As New DataView
        dtGiayToNop = grcGiayToNop.DataSource
        ' The handler runs on both check and uncheck, setting Da_tra on every listed row to
        ' optAll's new state without saving.
        If dtGiayToNop IsNot Nothing AndAlso dtGiayToNop.Count > 0 Then
            Dim i As Integer
            For i = 0 To dtGiayToNop.Count - 1
                dtGiayToNop.Item(i).Item("Da_tra") = Me.optAll.Checked
            Next
            grcGiayToNop.DataSource = dtGiayToNop
        End If


    End Sub

    'Danh sách hồ sơ nộp của sinh viên
    Private Function LoadHoSoNop() As DataView
        ' With students listed, it returns the first selected student's documents sorted by
        ' ID_giay_to; with an empty list, it returns the student view itself.
        Try
            Dim dtDanhSachSinhVien As New DataView
            dtDanhSachSinhVien = grvDanhSach.DataSource
            Dim index As Integer

            Dim ID_sv As Integer
            If (dtDanhSachSinhVien.Count > 0) Then
                index = Me.grvDanhSach.GetSelectedRows.GetValue(0)
                ID_sv = Me.grvDanhSach.GetDataRow(index).Item("ID_sv")

                Dim mdlBLL As New HoSoNop_BLL(gobjUser.dsID_lop)
                Dim dtGiayToNop As DataView
                dtGiayToNop = mdlBLL.Load_HoSoNop(ID_sv).DefaultView
                dtGiayToNop.Sort = "ID_giay_to"
                Return dtGiayToNop
            Else : Return dtDanhSachSinhVien
            End If
        Catch ex As Exception
            ' The exception is rethrown, and the selection handlers swallow it, so the document
            ' grid keeps its previous source.
            Throw ex
        End Try
    End Function

 
    Private Sub grvDanhSach_SelectionChanged(ByVal sender As Object, ByVal e As DevExpress.Data.SelectionChangedEventArgs) Handles grvDanhSach.SelectionChanged
        Try
            ' Each selection change reloads the documents for the newly selected student.
            grcGiayToNop.DataSource = Me.LoadHoSoNop
        Catch ex As Exception

        End Try

    End Sub
End Class
