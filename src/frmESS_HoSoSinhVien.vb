Imports ESS.BLL.BLL

''' <summary>
''' The students' records by class: prints the CV and course-results booklet of the selected
''' student (rptSTUDENT_SoLuocLyLich) and the ID cards, front and back, of the ticked students
''' (rptTheSinhVien, rptTheSinhVien_MatSau).
''' </summary>
Public Class frmESS_HoSoSinhVien
    Private Sub frmESS_HoSoSinhVien_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        trvLop.Load_TreeView()
    End Sub

    Private Sub frmESS_HoSoSinhVien_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim rect As New Rectangle(0, 0, Me.Width, Me.Height)
        Dim brush As Brush = New System.Drawing.Drawing2D.LinearGradientBrush(rect, gBgColor1, gBgColor2, 90.0F)
        e.Graphics.FillRectangle(brush, 0, 0, Me.Width, Me.Height)
        brush.Dispose()
    End Sub

    Private Sub trvLop_Select() Handles trvLop.TreeNodeSelected_
        DanhSach_TheoCay(trvLop, grdDanhSach, lblSo_sv)
    End Sub

    Private Sub chkAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAll.CheckedChanged
        Dim dv As DataView = grdDanhSach.DataSource
        If dv Is Nothing Then Exit Sub
        For i As Integer = 0 To dv.Count - 1
            dv(i)("Chon") = chkAll.Checked
        Next
    End Sub

    ''' <summary>The ticked students as "0,5,7"; "0" when none.</summary>
    Private Function ID_svs_Chon() As String
        grdDanhSach.EndEdit()
        Dim s As String = "0"
        Dim dv As DataView = grdDanhSach.DataSource
        If dv Is Nothing Then Return s
        For i As Integer = 0 To dv.Count - 1
            If dv(i)("Chon") = True Then s &= "," & dv(i)("ID_sv")
        Next
        Return s
    End Function

    Private Sub cmdLyLich_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLyLich.Click
        Try
            If grdDanhSach.CurrentRow Is Nothing Then
                Thongbao("Bạn hãy chọn một sinh viên trên danh sách !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            End If
            Dim ID_sv As Integer = CType(grdDanhSach.CurrentRow.DataBoundItem, DataRowView)("ID_sv")
            Dim rpt As New rptSTUDENT_SoLuocLyLich(New HoSo_BLL().Load_SoLuocLyLich(ID_sv))
            PrintXtraReport(rpt)
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub cmdTheSV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTheSV.Click, cmdTheSV_MatSau.Click
        Try
            Dim ids As String = ID_svs_Chon()
            If ids = "0" Then
                Thongbao("Bạn hãy chọn sinh viên cần in thẻ !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            End If
            Dim dt As DataTable = New HoSo_BLL().Load_TheSinhVien(ids)
            If sender Is cmdTheSV Then
                PrintXtraReport(New rptTheSinhVien(dt))
            Else
                PrintXtraReport(New rptTheSinhVien_MatSau(dt.DefaultView))
            End If
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
End Class
