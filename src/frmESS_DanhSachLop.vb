Imports ESS.BLL.BLL

''' <summary>The students of the classes picked in the class tree, with a printable list.</summary>
Public Class frmESS_DanhSachLop
    Private Sub frmESS_DanhSachLop_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        trvLop.Load_TreeView()
    End Sub

    Private Sub frmESS_DanhSachLop_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim rect As New Rectangle(0, 0, Me.Width, Me.Height)
        Dim brush As Brush = New System.Drawing.Drawing2D.LinearGradientBrush(rect, gBgColor1, gBgColor2, 90.0F)
        e.Graphics.FillRectangle(brush, 0, 0, Me.Width, Me.Height)
        brush.Dispose()
    End Sub

    Private Sub trvLop_Select() Handles trvLop.TreeNodeSelected_
        DanhSach_TheoCay(trvLop, grdDanhSach, lblSo_sv)
    End Sub

    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Try
            Dim dv As DataView = grdDanhSach.DataSource
            If dv Is Nothing OrElse dv.Count = 0 Then
                Thongbao("Không có dữ liệu !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            End If
            Dim rpt As New rptBangThongKe(dv, "DANH SÁCH SINH VIÊN", trvLop.Tieu_de, "Ten_lop", "LỚP: ", _
                "STT|STT|40", "Ma_sv|Mã SV|90", "Ho_ten|Họ và tên|200", "Ngay_sinh|Ngày sinh|90", "Gioi_tinh|Giới tính|70", "Dia_chi_tt|Địa chỉ thường trú|250")
            PrintXtraReport(rpt)
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
End Class
