Imports ESS.BLL.BLL

''' <summary>Bank-loan list: the students of the classes chosen in the tree with their latest loan
''' certificate; "In giấy xác nhận vay vốn" issues a numbered certificate to each ticked student and
''' prints rptGiayVayVon.</summary>
Public Class frmESS_DanhSachVayVonNganHang
    Dim mID_lops As String = ""

    Private Sub frmESS_DanhSachVayVonNganHang_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        trvLop.Load_TreeView()
        SetQuyenTruyCap(cmdPrint, Nothing, Nothing, Nothing)
    End Sub

    Private Sub frmESS_DanhSachVayVonNganHang_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim rect As New Rectangle(0, 0, Me.Width, Me.Height)
        Dim b As Brush = New System.Drawing.Drawing2D.LinearGradientBrush(rect, gBgColor1, gBgColor2, 90.0F)
        e.Graphics.FillRectangle(b, 0, 0, Me.Width, Me.Height)
        b.Dispose()
    End Sub

    Private Sub trvLop_Select() Handles trvLop.TreeNodeSelected_
        If trvLop.ID_lop_list IsNot Nothing Then
            mID_lops = trvLop.ID_lop_list
            Load_DanhSach()
        End If
    End Sub

    Private Sub Load_DanhSach()
        Try
            grdDanhSach.DataSource = New VayVonNganHang_BLL().Load_DanhSach(mID_lops).DefaultView
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub chkChon_tat_ca_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkChon_tat_ca.CheckedChanged
        Dim dv As DataView = TryCast(grdDanhSach.DataSource, DataView)
        If dv Is Nothing Then Exit Sub
        For i As Integer = 0 To dv.Count - 1
            dv(i)("Chon") = chkChon_tat_ca.Checked
        Next
    End Sub

    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Try
            grdDanhSach.EndEdit()
            Dim dv As DataView = TryCast(grdDanhSach.DataSource, DataView)
            Dim ids As New List(Of String)
            If dv IsNot Nothing Then
                For i As Integer = 0 To dv.Count - 1
                    If CBool(dv(i)("Chon")) Then ids.Add(dv(i)("ID_sv").ToString)
                Next
            End If
            If ids.Count = 0 Then
                Thongbao("Bạn chưa chọn sinh viên!", MsgBoxStyle.OkOnly, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            End If
            Me.Cursor = Cursors.WaitCursor
            Dim dt As DataTable = New VayVonNganHang_BLL().In_GiayXacNhan(String.Join(",", ids))
            Dim rpt As New rptGiayVayVon(dt.DefaultView, dt.Rows(0)("Chuyen_nganh").ToString)
            PrintXtraReport_v2(rpt)
            Load_DanhSach()
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub cmdExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExport.Click
        Try
            If grdDanhSach.DataSource Is Nothing Then
                Thongbao("Không có dữ liệu !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            End If
            ExportToExcel(grdDanhSach)
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
End Class
