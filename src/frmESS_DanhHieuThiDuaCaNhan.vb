Imports ESS.BLL.BLL

''' <summary>Emulation titles of students in a semester (Loai 1). frmESS_DanhHieuThiDuaCaNhanNamHoc
''' (students, school year) and frmESS_DanhHieuThiDuaTapThe (classes, school year) are built on it.</summary>
Public Class frmESS_DanhHieuThiDuaCaNhan
    Dim mID_danh_hieu As Integer = 0
    Dim mID_sv As Integer = 0
    Dim loader As Boolean = False

    ''' <summary>1 student/semester, 2 student/school year, 3 class/school year.</summary>
    Protected Overridable ReadOnly Property Loai As Integer
        Get
            Return 1
        End Get
    End Property

    Protected Overridable ReadOnly Property Tieu_de As String
        Get
            Return "DANH HIỆU THI ĐUA CÁ NHÂN THEO HỌC KỲ"
        End Get
    End Property

    Private Sub frmESS_DanhHieuThiDuaCaNhan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Tieu_de
        Add_Hocky(cmbHoc_ky)
        Add_Namhoc(cmbNam_hoc)
        lblHoc_ky.Visible = (Loai = 1)
        cmbHoc_ky.Visible = (Loai = 1)
        lblSinh_vien.Visible = (Loai <> 3)
        cmdTim_sv.Visible = (Loai <> 3)
        cmbID_lop.Visible = (Loai = 3)
        If Loai = 3 Then
            lblDoi_tuong.Text = "Lớp:"
            FillCombo(cmbID_lop, New DanhMuc_BLL().DanhMuc_Load("STU_Lop", "ID_lop", "Ten_lop"))
        End If
        SetQuyenTruyCap(cmdSave, cmdAdd, Nothing, cmdDelete)
        loader = True
        Load_DanhSach()
    End Sub

    Private Sub frmESS_DanhHieuThiDuaCaNhan_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim rect As New Rectangle(0, 0, Me.Width, Me.Height)
        Dim b As Brush = New System.Drawing.Drawing2D.LinearGradientBrush(rect, gBgColor1, gBgColor2, 90.0F)
        e.Graphics.FillRectangle(b, 0, 0, Me.Width, Me.Height)
        b.Dispose()
    End Sub

    Private Sub Load_DanhSach()
        Try
            grdDanhSach.DataSource = New DanhHieuThiDua_BLL().Load_DanhHieuThiDua(Loai, CInt(cmbHoc_ky.SelectedValue), cmbNam_hoc.Text).DefaultView
            For Each c As String In New String() {"ID_danh_hieu", "ID_sv", "ID_lop", "Hoc_ky", "Nam_hoc"}
                grdDanhSach.Columns(c).Visible = False
            Next
            grdDanhSach.Columns("Ma_sv").Visible = (Loai <> 3)
            grdDanhSach.Columns("Ho_ten").Visible = (Loai <> 3)
            grdDanhSach.Columns("Ma_sv").HeaderText = "Mã SV"
            grdDanhSach.Columns("Ho_ten").HeaderText = "Họ và tên"
            grdDanhSach.Columns("Ten_lop").HeaderText = "Lớp"
            grdDanhSach.Columns("Danh_hieu").HeaderText = "Danh hiệu"
            grdDanhSach.Columns("So_QD").HeaderText = "Số QĐ"
            grdDanhSach.Columns("Ngay_QD").HeaderText = "Ngày QĐ"
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub cmbHoc_ky_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbHoc_ky.SelectedIndexChanged, cmbNam_hoc.SelectedIndexChanged
        If loader Then Load_DanhSach()
    End Sub

    Private Sub grdDanhSach_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdDanhSach.SelectionChanged
        If grdDanhSach.CurrentRow Is Nothing OrElse Not grdDanhSach.CurrentRow.Selected Then Exit Sub
        Dim r As DataRowView = CType(grdDanhSach.CurrentRow.DataBoundItem, DataRowView)
        mID_danh_hieu = CInt(r("ID_danh_hieu"))
        mID_sv = CInt(r("ID_sv"))
        lblSinh_vien.Text = r("Ma_sv").ToString & " - " & r("Ho_ten").ToString & " - " & r("Ten_lop").ToString
        If Loai = 3 Then cmbID_lop.SelectedValue = CInt(r("ID_lop"))
        txtDanh_hieu.Text = r("Danh_hieu").ToString
        txtSo_QD.Text = r("So_QD").ToString
        If Not IsDBNull(r("Ngay_QD")) Then dtmNgay_QD.Value = CDate(r("Ngay_QD"))
    End Sub

    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        mID_danh_hieu = 0
        mID_sv = 0
        lblSinh_vien.Text = ""
        txtDanh_hieu.Text = ""
        txtSo_QD.Text = ""
        dtmNgay_QD.Value = Today
        grdDanhSach.ClearSelection()
    End Sub

    Private Sub cmdTim_sv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTim_sv.Click
        ChonSinhVien(mID_sv, lblSinh_vien)
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Try
            If Loai <> 3 AndAlso mID_sv <= 0 Then
                Thongbao("Bạn chưa chọn sinh viên!", MsgBoxStyle.OkOnly, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            End If
            If Loai = 3 AndAlso cmbID_lop.SelectedValue Is Nothing Then
                Thongbao("Bạn chưa chọn lớp!", MsgBoxStyle.OkOnly, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            End If
            If txtDanh_hieu.Text.Trim = "" Then
                Thongbao("Bạn phải nhập danh hiệu !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                txtDanh_hieu.Focus()
                Exit Sub
            End If
            Dim ID_lop As Integer = If(Loai = 3, CInt(cmbID_lop.SelectedValue), 0)
            Dim bll As New DanhHieuThiDua_BLL
            bll.Save_DanhHieuThiDua(mID_danh_hieu, Loai, mID_sv, ID_lop, CInt(cmbHoc_ky.SelectedValue), cmbNam_hoc.Text, txtDanh_hieu.Text.Trim, txtSo_QD.Text.Trim, dtmNgay_QD.Value)
            Thongbao("Đã cập nhật thành công !", MsgBoxStyle.OkOnly, "Thông báo", ContentAlignment.MiddleCenter)
            Load_DanhSach()
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        Try
            If mID_danh_hieu <= 0 Then
                Thongbao("Bạn chưa chọn danh hiệu !", MsgBoxStyle.OkOnly, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            End If
            If Thongbao("Bạn có muốn xóa không ?", MsgBoxStyle.YesNo, "Thông báo", ContentAlignment.MiddleCenter) = MsgBoxResult.No Then Exit Sub
            Dim bll As New DanhHieuThiDua_BLL
            bll.Delete_DanhHieuThiDua(mID_danh_hieu)
            mID_danh_hieu = 0
            Load_DanhSach()
        Catch ex As Exception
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
