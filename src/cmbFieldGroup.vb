Imports ESS.BLL.BLL

''' <summary>
''' Advanced search: a field of the student record, an operator and a value; "Tìm trong kết quả
''' trước" narrows the previous result instead of starting again. The fields and operators are
''' those of the class-assignment search (PhanLop_BLL).
''' </summary>
Public Class cmbFieldGroup
    Private dvKetQua As DataView = Nothing
    Private Loader As Boolean = False

    Private Sub cmbFieldGroup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim objBLL As New PhanLop_BLL
        Dim dtField As DataTable = objBLL.TableHoSoTimKiem
        dtField.Rows.Add("Ten_lop", "Lớp")
        dtField.Rows.Add("Chuyen_nganh", "Nghề")
        dtField.Rows.Add("Khoa_hoc", "Khóa học")
        ' Fields of the search list that the record search carries.
        dtField.DefaultView.RowFilter = "Field IN ('Ho_ten', 'Ma_sv', 'SBD', 'ID_gioi_tinh', 'Tong_diem', 'Ten_lop', 'Chuyen_nganh', 'Khoa_hoc')"
        FillCombo(cmbField, dtField.DefaultView)
        FillCombo(cmbOpera, objBLL.TableOperator())
        Loader = True
    End Sub

    Private Sub cmbFieldGroup_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim rect As New Rectangle(0, 0, Me.Width, Me.Height)
        Dim brush As Brush = New System.Drawing.Drawing2D.LinearGradientBrush(rect, gBgColor1, gBgColor2, 90.0F)
        e.Graphics.FillRectangle(brush, 0, 0, Me.Width, Me.Height)
        brush.Dispose()
    End Sub

    Private Sub cmdSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSearch.Click
        Try
            ErrPro.Clear()
            If cmbField.SelectedValue Is Nothing Or cmbOpera.SelectedValue Is Nothing Or txtValue.Text.Trim = "" Then
                If txtValue.Text.Trim = "" Then SetErrPro(txtValue, ErrPro, "Bạn hãy nhập giá trị tìm kiếm !", ErrorIconAlignment.MiddleLeft)
                If cmbOpera.SelectedValue Is Nothing Then SetErrPro(cmbOpera, ErrPro, "Bạn hãy chọn toán tử !", ErrorIconAlignment.MiddleLeft)
                If cmbField.SelectedValue Is Nothing Then SetErrPro(cmbField, ErrPro, "Bạn hãy chọn trường tìm kiếm !", ErrorIconAlignment.MiddleLeft)
                Thongbao("Hãy nhập lại các thông tin trong hộp có dấu đỏ bên cạnh", MsgBoxStyle.Critical, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            End If
            Dim field As String = cmbField.SelectedValue
            Dim opera As String = cmbOpera.Text
            Dim value As String = txtValue.Text.Trim.Replace("'", "''")
            Dim dt As DataTable
            If chkOld.Checked AndAlso dvKetQua IsNot Nothing Then
                dt = dvKetQua.ToTable
            Else
                dt = New HoSo_BLL().TimKiem_SinhVien("")
            End If
            Dim filter As String
            If opera = "like" Then
                filter = "Convert(" & field & ", 'System.String') LIKE '%" & value & "%'"
            ElseIf dt.Columns(field).DataType Is GetType(String) Then
                filter = field & " " & opera & " '" & value & "'"
            Else
                If Not IsNumeric(value) Then
                    SetErrPro(txtValue, ErrPro, "Bạn hãy nhập giá trị dạng số !", ErrorIconAlignment.MiddleLeft)
                    Thongbao("Hãy nhập lại các thông tin trong hộp có dấu đỏ bên cạnh", MsgBoxStyle.Critical, "Thông báo", ContentAlignment.MiddleCenter)
                    Exit Sub
                End If
                filter = field & " " & opera & " " & Val(value).ToString(Globalization.CultureInfo.InvariantCulture)
            End If
            dvKetQua = New DataView(dt, filter, "Ten_lop, Ho_ten", DataViewRowState.CurrentRows)
            grdKetQua.DataSource = dvKetQua
            lblSo_sv.Text = dvKetQua.Count
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
End Class
