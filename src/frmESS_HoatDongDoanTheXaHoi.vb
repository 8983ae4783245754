' Provides a dialog for adding or editing one HoatDongXaHoi record for a student. All steps share
' the entity in mHoatDongXH and read it or write to it. In add mode the user picks a student
' through the search dialog, and its identity fields are copied into that entity. In edit mode the
' form load fills the controls from the entity passed in. On save, Check_value runs first, then
' the date, result, bonus points and content are copied from the controls into the entity. The
' business layer then updates or inserts it, and the form closes.
Imports ESS.BLL
Imports ESS.DAL
Imports ESS.Entity
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils
Imports DevExpress.Data

Public Class frmESS_HoatDongDoanTheXaHoi
    Dim mID_hd_xh As Integer = 0
    Private mHoatDongXH As New Entity.HoatDongXaHoi()
    ''' <summary>
    ''' Picks update or insert on save, skips the duplicate-student check when true, and locks
    ''' student search in edit mode.
    ''' </summary>
    Private mEdit As Boolean = False
    Private clsHoatDongXH As New BLL.HoatDongXaHoi_BLL
    '------------------------------------
    ' Them moi hoat dong xa hoi
    '------------------------------------
    Sub New(ByVal HoatDongXH As Entity.HoatDongXaHoi)
        InitializeComponent()
        ' Add mode: mEdit stays False, and the student and other values are filled into this
        ' entity later.
        mHoatDongXH = HoatDongXH
    End Sub

    ' Edit or view hoat dong xa hoi
    Sub New(ByVal HoatDongXH As Entity.HoatDongXaHoi, ByVal Edit As Boolean)
        ' These assignments touch no controls, so setting them before InitializeComponent is
        ' harmless.
        mEdit = Edit
        mID_hd_xh = HoatDongXH.ID_hd_xh
        mHoatDongXH = HoatDongXH
        InitializeComponent()
    End Sub
    '------------------------
    ' Form load
    '------------------------
    Private Sub frmESS_HoatDongDoanTheXaHoi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' In add mode the controls keep their designer defaults, so the date starts unchecked
            ' until the user picks one.
            If mEdit = True Then
                Load_data()
            End If
            Set_Buttons()
            SetQuyenTruyCap(cmdSave, Nothing, Nothing, Nothing)
        Catch ex As Exception
            Thongbao(ex.ToString(), MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub frmESS_HoatDongDoanTheXaHoi_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim lRect As New Rectangle(0, 0, Width, Height)
        ' A 90-degree angle runs the gradient vertically, from gBgColor1 to gBgColor2, over the
        ' whole client size; Using releases the brush after each paint.
        Using lBrush As Brush = New Drawing2D.LinearGradientBrush(lRect, gBgColor1, gBgColor2, 90.0F)
            e.Graphics.FillRectangle(lBrush, 0, 0, Width, Height)
        End Using
    End Sub
    '--------------------
    ' Chọn sinh viên
    '--------------------
    Private Sub cmdTim_sv_Click(sender As System.Object, e As System.EventArgs) Handles cmdTim_sv.Click
        Try
            Dim frm As New frmESS_SearchSinhVien
            frm.HoatDongXH = 1 ' Hoạt động đoàn thể xã hội
            frm.ShowDialog()
            ' A Tag of 1 means a student was chosen. Any other value, including closing the search
            ' dialog, leaves the entity untouched.
            If frm.Tag = 1 Then
                Dim mHoatDong As New Entity.HoatDongXaHoi
                mHoatDong = frm.objHoatDongXH
                ' Only the four identity fields are copied, so any values already on mHoatDongXH
                ' are kept.
                mHoatDongXH.ID_sv = mHoatDong.ID_sv
                mHoatDongXH.Ma_sv = mHoatDong.Ma_sv
                mHoatDongXH.Ho_ten = mHoatDong.Ho_ten
                mHoatDongXH.Ten_lop = mHoatDong.Ten_lop
                Load_data_after()
            End If

        Catch ex As Exception
            Thongbao(ex.ToString, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub
    '--------------------
    ' Exit
    '--------------------
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
    '-----------------------------------
    ' Lưu hoạt động xã hội
    '-----------------------------------
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Try

            If mEdit = True Then
                ' Validation runs before any assignment, so a rejected save leaves the entity as
                ' it was.
                If Check_value() = False Then Exit Sub
                ' Gán giá trị vào objHoatDongXH
                mHoatDongXH.Ngay_thang = dtmNgay_thang.Value
                mHoatDongXH.Ket_qua = txtKet_qua.Text
                ' A blank box keeps the entity's existing Diem_thuong. CInt rounds to the nearest
                ' even integer, so "7.5" stores 8 and "6.5" stores 6.
                If txtDiem_thuong.Text.Trim <> "" Then
                    mHoatDongXH.Diem_thuong = CInt(txtDiem_thuong.Text.Trim)
                End If

                ' Clearing the content box does not erase stored content, because blank text skips
                ' the assignment.
                If txtNoi_dung.Text.Trim <> "" Then
                    mHoatDongXH.Noi_dung = txtNoi_dung.Text
                End If
                ' Sửa thông tin hoạt động xã hội
                clsHoatDongXH.Update_HoatDongXaHoi(mHoatDongXH)
            Else
                If Check_value() = False Then Exit Sub
                ' Gán giá trị vào objHoatDongXH
                mHoatDongXH.Ngay_thang = dtmNgay_thang.Value
                mHoatDongXH.Ket_qua = txtKet_qua.Text
                If txtDiem_thuong.Text.Trim <> "" Then
                    mHoatDongXH.Diem_thuong = CInt(txtDiem_thuong.Text.Trim)
                End If

                If txtNoi_dung.Text.Trim <> "" Then
                    mHoatDongXH.Noi_dung = txtNoi_dung.Text
                End If
                ' Thêm quá trình hoạt động xã hội
                clsHoatDongXH.Insert_HoatDongXaHoi(mHoatDongXH)
            End If
            ' The form closes only when the business call returns without throwing.
            Me.Close()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    '---------------------------------------------------
    ' Nhập điểm thưởng kiểu số
    '---------------------------------------------------
    Private Sub txtDiem_thuong_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDiem_thuong.KeyPress
        ' Setting Handled from HandleNumberKey's result stops the keys it rejects from reaching
        ' the box.
        e.Handled = HandleNumberKey(e.KeyChar, ".")
    End Sub
    '-----------------------------
    ' Load thông tin sinh viên
    '-----------------------------
    Private Sub Load_data_after()
        ' Refreshes only the student identity controls after a search; the other inputs are left
        ' as typed.
        Try
            txtMa_sv.Text = mHoatDongXH.Ma_sv
            lblHo_ten.Text = mHoatDongXH.Ho_ten
            lblLop_hoc.Text = mHoatDongXH.Ten_lop
        Catch ex As Exception
            Thongbao(ex.ToString(), MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub
    Private Sub Load_data()
        Try
            txtMa_sv.Text = mHoatDongXH.Ma_sv
            dtmNgay_thang.Value = mHoatDongXH.Ngay_thang
            ' Marking the picker checked makes Check_value's date test pass for a loaded record.
            dtmNgay_thang.Checked = True
            lblHo_ten.Text = mHoatDongXH.Ho_ten
            lblLop_hoc.Text = mHoatDongXH.Ten_lop
            txtKet_qua.Text = mHoatDongXH.Ket_qua
            ' The integer is converted implicitly to text for display.
            txtDiem_thuong.Text = mHoatDongXH.Diem_thuong
            txtNoi_dung.Text = mHoatDongXH.Noi_dung

        Catch ex As Exception
            Thongbao(ex.ToString(), MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try

    End Sub
    '----------------------------------
    ' Cho phep enterble
    '----------------------------------
    Private Sub Set_Buttons()
        ' The student code can only come from the search dialog, never from typing.
        txtMa_sv.Enabled = False
        If mEdit = True Then
            cmdTim_sv.Enabled = False
        End If
    End Sub
    '--------------------------------
    ' Kiểm tra dữ liệu nhập vào
    '--------------------------------
    Private Function Check_value() As Boolean
        Try
            '-------------------------
            ' Trường hợp thêm mới
            '-------------------------
            If mEdit = False Then
                ' An ID_sv of 0 is treated as no student chosen yet.
                If mHoatDongXH.ID_sv = 0 Then
                    Thongbao("Bạn chưa chọn sinh viên", MsgBoxStyle.OkOnly, "Thông báo", ContentAlignment.MiddleCenter)
                    Return False
                End If
                ' Trùng sinh viên trong quá trình hoạt động xã hội
                If clsHoatDongXH.CheckExist_svHoatDongXaHoi(mHoatDongXH) = True Then
                    Thongbao("Đã có quá trình hoạt động của sinh viên này rồi", MsgBoxStyle.OkOnly, "Thông báo", ContentAlignment.MiddleCenter)
                    Return False
                End If
            End If

            ' An unchecked picker means no date was chosen, even though Value still holds a date.
            If dtmNgay_thang.Checked = False Then
                Thongbao("Bạn chưa chọn ngày tháng", MsgBoxStyle.OkOnly, "Thông báo", ContentAlignment.MiddleCenter)
                Return False
            End If

            If txtKet_qua.Text.Trim = "" Then
                Thongbao("Bạn chưa nhập kết quả", MsgBoxStyle.OkOnly, "Thông báo", ContentAlignment.MiddleCenter)
                Return False
            End If

            If txtDiem_thuong.Text.Trim <> "" Then
                ' IsNumeric also accepts decimals and signs, so "-3" or "7.5" pass here and are
                ' later converted by CInt.
                If IsNumeric(txtDiem_thuong.Text.Trim) = False Then
                    Thongbao("Bạn phải nhập điểm thưởng là số", MsgBoxStyle.OkOnly, "Thông báo", ContentAlignment.MiddleCenter)
                    Return False
                End If
            End If

            ' The checks stop at the first failure, so the user sees one message per save attempt.
            Return True
        Catch ex As Exception
            Throw ex
        End Try

    End Function

End Class
