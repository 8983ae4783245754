Imports ESS.BLL.BLL

''' <summary>Finds a student by code or name and hands the chosen one back: Tag = 1 and
''' objHoatDongXH holds ID_sv, Ma_sv, Ho_ten and Ten_lop. Tag stays 0 when nothing was chosen.</summary>
Public Class frmESS_SearchSinhVien
    ''' <summary>1 when opened from the social-activity dialog (the caller sets it; the search is the same).</summary>
    Public Property HoatDongXH As Integer
    Public objHoatDongXH As New ESS.Entity.Entity.HoatDongXaHoi

    Private Sub frmESS_SearchSinhVien_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Tag = 0
    End Sub

    Private Sub frmESS_SearchSinhVien_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim rect As New Rectangle(0, 0, Me.Width, Me.Height)
        Dim b As Brush = New System.Drawing.Drawing2D.LinearGradientBrush(rect, gBgColor1, gBgColor2, 90.0F)
        e.Graphics.FillRectangle(b, 0, 0, Me.Width, Me.Height)
        b.Dispose()
    End Sub

    Private Sub cmdSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSearch.Click
        Try
            If txtTu_khoa.Text.Trim = "" Then
                Thongbao("Bạn hãy nhập mã sinh viên hoặc họ tên !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                txtTu_khoa.Focus()
                Exit Sub
            End If
            Dim cls As New HoSo_BLL
            grdDanhSach.DataSource = cls.TimKiem_SinhVien(txtTu_khoa.Text).DefaultView
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub cmdChon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdChon.Click, grdDanhSach.CellDoubleClick
        If grdDanhSach.CurrentRow Is Nothing Then
            Thongbao("Bạn chưa chọn sinh viên!", MsgBoxStyle.OkOnly, "Thông báo", ContentAlignment.MiddleCenter)
            Exit Sub
        End If
        Dim r As DataRowView = CType(grdDanhSach.CurrentRow.DataBoundItem, DataRowView)
        objHoatDongXH = New ESS.Entity.Entity.HoatDongXaHoi
        objHoatDongXH.ID_sv = CInt(r("ID_sv"))
        objHoatDongXH.Ma_sv = r("Ma_sv").ToString
        objHoatDongXH.Ho_ten = r("Ho_ten").ToString
        objHoatDongXH.Ten_lop = r("Ten_lop").ToString
        Me.Tag = 1
        Me.Close()
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
End Class
