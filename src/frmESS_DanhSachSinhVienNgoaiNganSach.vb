Imports ESS.BLL.BLL

''' <summary>
''' Self-funded students (ngoài ngân sách): the students of the classes picked in the tree, the
''' box of each marks its place in the class as self-funded; Lưu saves the marks.
''' </summary>
Public Class frmESS_DanhSachSinhVienNgoaiNganSach
    Private Sub frmESS_DanhSachSinhVienNgoaiNganSach_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        trvLop.Load_TreeView()
        SetQuyenTruyCap(cmdSave, Nothing, Nothing, Nothing)
    End Sub

    Private Sub frmESS_DanhSachSinhVienNgoaiNganSach_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim rect As New Rectangle(0, 0, Me.Width, Me.Height)
        Dim brush As Brush = New System.Drawing.Drawing2D.LinearGradientBrush(rect, gBgColor1, gBgColor2, 90.0F)
        e.Graphics.FillRectangle(brush, 0, 0, Me.Width, Me.Height)
        brush.Dispose()
    End Sub

    Private Sub Load_data()
        Try
            If trvLop.ID_lop_list Is Nothing OrElse trvLop.ID_lop_list = "" Then Exit Sub
            Dim dv As DataView = New DanhSachSinhVien_BLL(trvLop.ID_lop_list, False).Danh_sach_sinh_vien().DefaultView
            If chkNgoaiNganSach.Checked Then dv.RowFilter = "Ngoai_ngan_sach = True"
            grdDanhSach.DataSource = dv
            lblSo_sv.Text = dv.Count
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub trvLop_Select() Handles trvLop.TreeNodeSelected_
        Load_data()
    End Sub

    Private Sub chkNgoaiNganSach_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkNgoaiNganSach.CheckedChanged
        Load_data()
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Try
            grdDanhSach.EndEdit()
            Dim dv As DataView = grdDanhSach.DataSource
            If dv Is Nothing OrElse dv.Count = 0 Then Exit Sub
            BindingContext(dv).EndCurrentEdit()
            Dim objBLL As New DanhSach_BLL
            Dim dtDoi As DataTable = dv.Table.GetChanges(DataRowState.Modified)
            If dtDoi Is Nothing Then Exit Sub
            For Each dr As DataRow In dtDoi.Rows
                objBLL.Update_NgoaiNganSach(dr("ID_sv"), dr("ID_lop"), dr("Ngoai_ngan_sach"))
            Next
            dv.Table.AcceptChanges()
            Thongbao("Đã cập nhật thành công !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
            Load_data()
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Try
            Dim dv As DataView = grdDanhSach.DataSource
            If dv Is Nothing Then Exit Sub
            Dim dvIn As New DataView(dv.Table, "Ngoai_ngan_sach = True", "Ten_lop, Ho_ten", DataViewRowState.CurrentRows)
            Dim rpt As New rptBangThongKe(dvIn, "DANH SÁCH SINH VIÊN NGOÀI NGÂN SÁCH", trvLop.Tieu_de, "Ten_lop", "LỚP: ", _
                "STT|STT|40", "Ma_sv|Mã SV|90", "Ho_ten|Họ và tên|220", "Ngay_sinh|Ngày sinh|90", "Dia_chi_tt|Địa chỉ thường trú|260")
            PrintXtraReport(rpt)
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
End Class
