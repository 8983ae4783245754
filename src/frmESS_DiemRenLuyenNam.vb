Imports ESS.BLL.BLL

''' <summary>
''' The conduct scores of a school year for the classes chosen in the tree: both terms and the year
''' score, the band percentages per term, and the letter to the families of the ticked students.
''' </summary>
Public Class frmESS_DiemRenLuyenNam
    Private ID_lops As String = ""

    Private Sub frmESS_DiemRenLuyenNam_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Add_Namhoc(cmbNam_hoc)
        trvLop.Load_TreeView()
    End Sub

    Private Sub trvLop_Select() Handles trvLop.TreeNodeSelected_
        If trvLop.ID_lop_list IsNot Nothing Then ID_lops = trvLop.ID_lop_list
    End Sub

    Private Sub cmdTongHop_Click(sender As Object, e As EventArgs) Handles cmdTongHop.Click
        Try
            If ID_lops = "" Then
                Thongbao("Bạn chưa chọn lớp", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            End If
            Dim dt As DataTable = New DiemRenLuyen_BLL(ID_lops).TongHop_DiemRenLuyenNam(cmbNam_hoc.Text)
            dt.Columns.Add("Chon", GetType(Boolean))
            For Each r As DataRow In dt.Rows
                r("Chon") = False
            Next
            grdDanhSach.DataSource = dt
            lblSo_sv.Text = dt.Rows.Count.ToString
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    ' Bands per term, in numbers and in percent (rptTongHopPhanTramDRL).
    Private Sub cmdPrint_Click(sender As Object, e As EventArgs) Handles cmdPrint.Click
        Try
            If ID_lops = "" Then
                Thongbao("Bạn chưa chọn lớp", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            End If
            GetReportHeader()
            Dim dt As DataTable = New DiemRenLuyen_BLL(ID_lops).TongHop_PhanTramNam(cmbNam_hoc.Text)
            Dim rpt As New rptTongHopPhanTramDRL(dt, "TỔNG HỢP XẾP LOẠI RÈN LUYỆN", "Năm học " & cmbNam_hoc.Text & " - " & trvLop.Tieu_de)
            PrintXtraReport_v2(rpt)
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    ' Letter to the families of the ticked students (rpt_ThuTheoDoiDiemRL).
    Private Sub cmdPrintThu_Click(sender As Object, e As EventArgs) Handles cmdPrintThu.Click
        Try
            Dim dt As DataTable = TryCast(grdDanhSach.DataSource, DataTable)
            grdDanhSach.EndEdit()
            If grdDanhSach.DataSource IsNot Nothing Then BindingContext(grdDanhSach.DataSource).EndCurrentEdit()
            If dt Is Nothing OrElse dt.Select("Chon = True").Length = 0 Then
                Thongbao("Bạn chưa chọn sinh viên", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            End If
            GetReportHeader()
            Dim dv As New DataView(dt, "Chon = True", "", DataViewRowState.CurrentRows)
            PrintXtraReport_v2(New rpt_ThuTheoDoiDiemRL(dv))
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub
End Class
