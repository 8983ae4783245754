Imports ESS.BLL.BLL

''' <summary>Adds (ID 0) or edits a reward decision and ticks the rewarded students of the classes
''' given by frmESS_KhenThuongList.</summary>
Public Class frmESS_KhenThuong
    Dim mID_lops As String = "0"
    Dim mID_khen_thuong As Integer = 0
    Dim mEdit As Boolean = False
    Dim mdtSV As DataTable

    Public Sub New(ByVal ID_lops As String, ByVal ID_khen_thuong As Integer, ByVal Edit As Boolean)
        InitializeComponent()
        mID_lops = ID_lops
        mID_khen_thuong = ID_khen_thuong
        mEdit = Edit
    End Sub

    Private Sub frmESS_KhenThuong_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Add_Hocky(cmbHoc_ky)
            Add_Namhoc(cmbNam_hoc)
            Dim cls As New DanhMuc_BLL
            FillCombo(cmbID_loai, cls.DanhMuc_Load("STU_CapKhenThuongKyLuat", "ID_cap", "Ten_cap"))
            FillCombo(cmbID_hinh_thuc, cls.DanhMuc_Load("STU_LoaiKhenThuong", "ID_loai_khen_thuong", "Hinh_thuc"))
            Dim bll As New KhenThuong_BLL(mID_lops)
            If mEdit Then
                Dim dt As DataTable = bll.Load_KhenThuong_ByID(mID_khen_thuong)
                If dt.Rows.Count > 0 Then
                    Dim r As DataRow = dt.Rows(0)
                    cmbHoc_ky.SelectedValue = CInt(r("Hoc_ky"))
                    cmbNam_hoc.SelectedValue = r("Nam_hoc").ToString
                    txtSo_QD.Text = r("So_QD").ToString
                    If Not IsDBNull(r("Ngay_QD")) Then dtmNgay_QD.Value = CDate(r("Ngay_QD"))
                    If Not IsDBNull(r("ID_cap")) Then cmbID_loai.SelectedValue = r("ID_cap")
                    If Not IsDBNull(r("ID_loai_khen_thuong")) Then cmbID_hinh_thuc.SelectedValue = r("ID_loai_khen_thuong")
                    txtNoi_dung.Text = r("Noi_dung").ToString
                End If
            End If
            mdtSV = bll.Load_SinhVienLop_KhenThuong(mID_khen_thuong)
            grdDanhSachSV.DataSource = mdtSV.DefaultView
            SetQuyenTruyCap(cmdSave, Nothing, Nothing, Nothing)
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Function Check_value() As Boolean
        If txtSo_QD.Text.Trim = "" Then
            Thongbao("Bạn phải nhập số quyết định !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
            txtSo_QD.Focus()
            Return False
        End If
        If cmbID_loai.SelectedValue Is Nothing Then
            Thongbao("Bạn phải chọn cấp khen thưởng !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
            Return False
        End If
        If cmbID_hinh_thuc.SelectedValue Is Nothing Then
            Thongbao("Bạn phải chọn hình thức khen thưởng !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
            Return False
        End If
        Return True
    End Function

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Try
            grdDanhSachSV.EndEdit()
            If Not Check_value() Then Exit Sub
            Dim bll As New KhenThuong_BLL(mID_lops)
            If mEdit Then
                bll.Update_KhenThuong(mID_khen_thuong, txtSo_QD.Text.Trim, dtmNgay_QD.Value, CInt(cmbID_loai.SelectedValue), CInt(cmbID_hinh_thuc.SelectedValue),
                                      txtNoi_dung.Text.Trim, CInt(cmbHoc_ky.SelectedValue), cmbNam_hoc.Text)
            Else
                mID_khen_thuong = bll.Insert_KhenThuong(txtSo_QD.Text.Trim, dtmNgay_QD.Value, CInt(cmbID_loai.SelectedValue), CInt(cmbID_hinh_thuc.SelectedValue),
                                                        txtNoi_dung.Text.Trim, CInt(cmbHoc_ky.SelectedValue), cmbNam_hoc.Text)
                mEdit = True
            End If
            For Each r As DataRow In mdtSV.Rows
                If CBool(r("Chon")) Then
                    bll.Insert_KhenThuongSinhVien(mID_khen_thuong, CInt(r("ID_sv")))
                Else
                    bll.Delete_KhenThuongSinhVien(mID_khen_thuong, CInt(r("ID_sv")))
                End If
            Next
            Thongbao("Đã cập nhật quyết định khen thưởng thành công !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
            Me.Close()
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub
End Class
