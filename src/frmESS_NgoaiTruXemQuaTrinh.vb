' Shows one student's residence periods in a grid and lets the user edit or delete the focused
' one. Callers open it through the ShowDialog overload, which stores the student ID and name
' before Load reads them to label the form and fill the grid. A row with no address is edited in
' frmESS_NoiTru and any other row in frmESS_NgoaiTruSua. Both edit and delete reload the grid
' afterwards.
Imports ESS.BLL.BLL
Imports ESS.Entity
Imports ESS.Entity.Entity
Public Class frmESS_NgoaiTruXemQuaTrinh
    ''' <summary>
    ''' Only the ShowDialog overload sets this, so opening the form through the base ShowDialog
    ''' loads the grid for ID 0.
    ''' </summary>
    Dim mID_sv As Integer = 0
    Dim mHo_ten As String = ""
    Private clsNoiNgoaiTru As New NoiNgoaiTru_BLL
    Private Sub frmESS_NgoaiTru_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            lblTen.Text = "Họ và Tên : " & mHo_ten
            loadDanhSachCacLanngoaiTru()
            SetQuyenTruyCap(Nothing, Nothing, cmdEdit, cmdDelete)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    Private Sub frmESS_NgoaiTru_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim objPath As New System.Drawing.Rectangle(0, 0, Me.Width, Me.Height)
        ' A 90 degree angle runs the gradient from gBgColor1 at the top to gBgColor2 at the
        ' bottom, and the brush is disposed because every repaint creates a new one.
        Dim objLgBrush As System.Drawing.Brush = New System.Drawing.Drawing2D.LinearGradientBrush(objPath, gBgColor1, gBgColor2, 90)
        e.Graphics.FillRectangle(objLgBrush, 0, 0, Me.Width, Me.Height)
        objLgBrush.Dispose()
    End Sub
    Private Sub cmdEdit_Click(sender As Object, e As EventArgs) Handles cmdEdit.Click
        Dim objNoiNgoaiTru As New NoiNgoaiTru
        Dim dt As DataTable = grdDanhSach.DataSource
        Dim dv As DataView = dt.DefaultView
        ' An empty view returns silently, while a filled view with no focused row shows a message
        ' instead.
        If dv.Count <= 0 Then Exit Sub
        ' Converts the focused row handle to a data source row index, and a negative value means
        ' no data row is focused.
        Dim index = grvDanhSach.GetDataSourceRowIndex(grvDanhSach.FocusedRowHandle)
        If index < 0 Then
            Thongbao("Bạn chưa chọn sinh viên!", MsgBoxStyle.OkOnly, "Thông báo", ContentAlignment.MiddleCenter)
            Exit Sub
        End If
        objNoiNgoaiTru.ID_sv = dv(index).Item("ID_sv")
        objNoiNgoaiTru.Tu_ngay = dv(index).Item("Tu_ngay")
        ' Only this column goes through ToString, so a DBNull end date reaches the form as an
        ' empty string.
        objNoiNgoaiTru.Den_ngay = dv(index).Item("Den_ngay").ToString
        ' A row without an address copies only the room ID, and the columns read below are never
        ' touched for it.
        If IsDBNull(dv(index)("Dia_chi")) = True Then
            objNoiNgoaiTru.ID_phong_ktx = "0" & dv(index).Item("ID_phong_ktx")
            Dim objSua As New frmESS_NoiTru
            objSua.ShowDialog(dv(index).Item("ID_sv"), lblTen.Text, objNoiNgoaiTru)
            objSua.Dispose()
            loadDanhSachCacLanngoaiTru()
            Thongbao("Đã cập nhật thành công!", MsgBoxStyle.OkOnly, "Thông báo", ContentAlignment.MiddleCenter)
            Exit Sub
        End If
        objNoiNgoaiTru.Dia_chi = dv(index).Item("Dia_chi")
        objNoiNgoaiTru.Dien_thoai = dv(index).Item("Dien_thoai")
        objNoiNgoaiTru.Ten_chu_ho = dv(index).Item("Ten_chu_ho")
        objNoiNgoaiTru.Ghi_chu = dv(index).Item("Ghi_chu")
        objNoiNgoaiTru.Trang_thai = dv(index).Item("Trang_thai")
        objNoiNgoaiTru.ID_phuong = dv(index).Item("ID_phuong")
        Dim objCTSua As New frmESS_NgoaiTruSua
        objCTSua.ShowDialog(dv(index).Item("ID_sv"), lblTen.Text, objNoiNgoaiTru)
        objCTSua.Dispose()
        loadDanhSachCacLanngoaiTru()
        Thongbao("Đã cập nhật thành công!", MsgBoxStyle.OkOnly, "Thông báo", ContentAlignment.MiddleCenter)
    End Sub
    Private Sub cmdDelete_Click(sender As Object, e As EventArgs) Handles cmdDelete.Click
        Dim dt As DataTable = grdDanhSach.DataSource
        Dim dv As DataView = dt.DefaultView
        If dv.Count <= 0 Then Exit Sub
        Dim index = grvDanhSach.GetDataSourceRowIndex(grvDanhSach.FocusedRowHandle)
        If index < 0 Then
            Thongbao("Bạn chưa chọn sinh viên!", MsgBoxStyle.OkOnly, "Thông báo", ContentAlignment.MiddleCenter)
            Exit Sub
        End If
        If Thongbao("Bạn có muốn xóa không?", MsgBoxStyle.OkCancel, "Thông báo", ContentAlignment.MiddleCenter) = MsgBoxResult.Ok Then
            ' The period is identified by student ID plus start date, the same pair the edit path
            ' passes on.
            clsNoiNgoaiTru.Delete_NoiNgoaiTru(dv(index).Item("ID_sv"), dv(index).Item("Tu_ngay"))
            loadDanhSachCacLanngoaiTru()
            Dim dt1 As DataTable = clsNoiNgoaiTru.loadNoiNgoaiTruSinhVien(mID_sv)
            Thongbao("Đã xóa thành công!", MsgBoxStyle.OkOnly, "Thông báo", ContentAlignment.MiddleCenter)
        End If

    End Sub
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Setting the fields before MyBase.ShowDialog matters because the base call raises Load, which
    ''' reads them.
    ''' </summary>
    Public Overloads Sub ShowDialog(ID_sv As Integer, Ho_ten As String)
        mID_sv = ID_sv
        mHo_ten = Ho_ten
        MyBase.ShowDialog()
    End Sub
    Sub loadDanhSachCacLanngoaiTru()
        ' An open period has no end date and is shown with a blank one, which the edit forms keep.
        Dim dt As DataTable = clsNoiNgoaiTru.LoadQuaTrinhNoiTru_By_ID_sv_ZALNEREL(mID_sv)
        ' The edit and delete handlers read this table's DefaultView, so they act on whatever this
        ' call loaded.
        grdDanhSach.DataSource = dt
    End Sub
End Class
