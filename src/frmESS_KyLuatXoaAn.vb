' Records the removal of one student's disciplinary record, using a student ID and a discipline ID
' given to the constructor. On Save, CheckInputData checks the inputs first, then the user
' confirms, and then the values go to KyLuat_BLL.Update_KyLuatSinhvien. The form closes only after
' that call returns.
Imports DevExpress.XtraEditors
Public Class frmESS_KyLuatXoaAn
    ''' <summary>
    ''' Both IDs are set only in the constructor, and every update uses them.
    ''' </summary>
    Dim mID_ky_luat As Integer = 0, mID_sv As Integer = 0
    Public Sub New(ByVal ID_sv As Integer, ByVal ID_ky_luat As Integer)
        MyBase.New()
        mID_ky_luat = ID_ky_luat
        mID_sv = ID_sv
        ' This call is required by the Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Private Sub frmESS_KyLuatXoaAn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call SetQuyenTruyCap(cmdSave, Nothing, Nothing, Nothing)
    End Sub
    Private Sub frmESS_KyLuatXoaAn_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        '
        ' TẠO LinearGradientBrush
        '
        Dim panelRect As New Rectangle(0, 0, Me.Width, Me.Height)
        ' At an angle of 90 the gradient runs top to bottom, from gBgColor1 to gBgColor2, across
        ' the whole form.
        Dim bgBrush As Brush = _
            New System.Drawing.Drawing2D.LinearGradientBrush( _
                panelRect, gBgColor1, _
                    gBgColor2, 90.0F)
        e.Graphics.FillRectangle(bgBrush, 0, 0, Me.Width, Me.Height)
        bgBrush.Dispose()
    End Sub
    ''Nhập thông tin
    Private Function CheckInputData() As Boolean
        Dim ctr As System.Windows.Forms.Control = Nothing
        If Not ErrorProvider1 Is Nothing Then ErrorProvider1.Dispose()

        If Not chkXoa.Checked Then
            Call SetErrPro(chkXoa, ErrorProvider1, "Bạn phải chọn vào ô xóa án kỷ luật !", ErrorIconAlignment.MiddleLeft)
            ' ctr keeps only the first control that fails, so when both fail the focus goes to the
            ' checkbox.
            If ctr Is Nothing Then ctr = chkXoa
        End If
        If Not dtmNgay_xoa.Checked Then
            Call SetErrPro(dtmNgay_xoa, ErrorProvider1, "Bạn phải chọn ngày xóa án kỷ luật !", ErrorIconAlignment.MiddleLeft)
            If ctr Is Nothing Then ctr = dtmNgay_xoa

        End If
        ' Both checks always run, so every missing input gets its marker before the function
        ' returns.
        If ctr Is Nothing Then
            Return True
        End If
        Beep()
        Thongbao("Hãy nhập lại các thông tin trong hộp có dấu đỏ bên cạnh", MsgBoxStyle.Critical, "Thông báo", ContentAlignment.MiddleCenter)
        CheckInputData = False
        ctr.Focus()
    End Function

    Private Sub cmdSave_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Try
            If Not CheckInputData() Then
                Exit Sub
            End If
            'talbe KyLuatSinhVien
            Dim ID_KlSV As Integer = 0
            Dim Ly_do As String = ""
            Dim Ngay_xoa As DateTime
            If Thongbao("Bạn có muốn xóa án kỷ luật không?", MsgBoxStyle.OkCancel, "Thông báo", ContentAlignment.MiddleCenter) = MsgBoxResult.Ok Then
                'Table KyLuatSinhVien
                If chkXoa.Checked Then
                    ' CheckInputData already requires the box to be ticked, so the flag sent here
                    ' is always 1.
                    ID_KlSV = 1
                End If
                If dtmNgay_xoa.Checked Then
                    ' Validation requires the date to be checked, so the default DateTime value is
                    ' never sent.
                    Ngay_xoa = dtmNgay_xoa.Value
                End If
                ' A blank or whitespace-only reason is sent as an empty string; any other reason
                ' is sent trimmed.
                If Not txtLy_do.Text.Trim() = "" Then
                    Ly_do = txtLy_do.Text.Trim()
                End If
                Dim oKl_bll As New ESS.BLL.BLL.KyLuat_BLL()
                ' The arguments go in this order: student, discipline, flag, date, reason.
                oKl_bll.Update_KyLuatSinhvien(mID_sv, mID_ky_luat, ID_KlSV, Ngay_xoa, Ly_do)
                Thongbao("Đã xóa án kỷ luật thành công", MsgBoxStyle.OkOnly, "Thông báo", ContentAlignment.MiddleCenter)
                ' If the user cancels the confirmation, none of this runs and the form stays open.
                Me.Close()

            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub cmdClose_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
End Class
