''' <summary>
''' A modal form for editing one NgoaiTru record of a student. ShowDialog stores the student id,
''' name and record in fields, then opens the form. Load fills cmbID_phuong and copies the record
''' into the controls through setValua. On save, Check_value validates the input, getValua writes
''' the controls back into mNoiNgoaiTru, and the record is passed to Update_NoiNgoaiTru before the
''' form closes.
''' </summary>
Public Class frmESS_NgoaiTruSua
    Dim mID_sv As Integer = 0
    Dim mHo_ten As String = ""
    Dim mNoiNgoaiTru As New ESS.Entity.Entity.NoiNgoaiTru
    Dim clsNoiNgoaiTru As New ESS.BLL.BLL.NoiNgoaiTru_BLL
    ''' <summary>
    ''' The fields must be assigned before MyBase.ShowDialog, because the Load handler runs inside
    ''' that call and reads them.
    ''' </summary>
    Public Sub ShowDialog(ByVal ID_sv As Integer, ByVal Ho_ten As String, ByVal objNoiNgoaiTru As ESS.Entity.Entity.NoiNgoaiTru)
        mID_sv = ID_sv
        mHo_ten = Ho_ten
        mNoiNgoaiTru = objNoiNgoaiTru
        MyBase.ShowDialog()
    End Sub
   
    Private Sub frmESS_NgoaiTru_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim clsDanhMuc As New ESS.BLL.BLL.DanhMuc_BLL
            Dim tbl As DataTable = clsDanhMuc.LoadDanhMuc("select id_phuong, ten_phuong from  STU_phuong")
            ' The combo is filled before setValua runs, so that assigning SelectedValue there can
            ' match an existing ID_phuong item.
            FillCombo(cmbID_phuong, tbl)
            lblTen.Text = "Họ và Tên : " + mHo_ten
            setValua()
            SetQuyenTruyCap(cmdSave, Nothing, Nothing, Nothing)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub


    Private Sub frmESS_NgoaiTru_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        Dim myRectangle As New Rectangle(0, 0, Me.Width, Me.Height)
        ' At 90 degrees the gradient runs vertically from gBgColor1 to gBgColor2 over the whole
        ' form, and Using disposes the brush after each paint.
        Using myBrush As Brush = New System.Drawing.Drawing2D.LinearGradientBrush(myRectangle, gBgColor1, gBgColor2, 90.0F)
            e.Graphics.FillRectangle(myBrush, 0, 0, Me.Width, Me.Height)
        End Using
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Try
            If Not Check_value() Then Exit Sub
            getValua()
            ' Tu_ngay is read after getValua, so the update receives the date now shown in
            ' dtmTu_ngay rather than the one loaded.
            clsNoiNgoaiTru.Update_NoiNgoaiTru(mNoiNgoaiTru, mID_sv, mNoiNgoaiTru.Tu_ngay)
            Me.Close()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    Private Sub txtDien_thoai_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDien_thoai.KeyPress
        ' When HandleNumberKey returns True, setting Handled suppresses the typed character.
        e.Handled = HandleNumberKey(e.KeyChar, "")
    End Sub
    ''' <summary>
    ''' Checks stop at the first failure and show only that message. Text made only of spaces counts
    ''' as empty after Trim.
    ''' </summary>
    Private Function Check_value() As Boolean
        Try
            If Not dtmTu_ngay.Checked Then
                Thongbao("Bạn phải chọn từ ngày nào !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                Return False
            End If
            If txtDia_chi.Text.Trim() = "" Then
                Thongbao("Bạn nhập địa chỉ !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                Return False
            End If

            If TxtTen_chu_ho.Text.Trim() = "" Then
                Thongbao("Bạn nhập tên chủ hộ!", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                Return False
            End If


            Return True
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    Private Sub setValua()
        dtmTu_ngay.Value = mNoiNgoaiTru.Tu_ngay
        dtmTu_ngay.Checked = True
        ' Den_ngay is handled as text, and an empty string means there is no end date. Any other
        ' value must parse with CDate or the form throws.
        If mNoiNgoaiTru.Den_ngay.ToString = "" Then
            dtmDen_ngay.Checked = False
        Else
            dtmDen_ngay.Value = CDate(mNoiNgoaiTru.Den_ngay)
            dtmDen_ngay.Checked = True
        End If


        cmbID_phuong.SelectedValue = mNoiNgoaiTru.ID_phuong
        txtDia_chi.Text = mNoiNgoaiTru.Dia_chi
        txtDien_thoai.Text = mNoiNgoaiTru.Dien_thoai
        TxtTen_chu_ho.Text = mNoiNgoaiTru.Ten_chu_ho
        txtGhi_chu.Text = mNoiNgoaiTru.Ghi_chu
    End Sub
    Private Sub getValua()
        mNoiNgoaiTru.Tu_ngay = dtmTu_ngay.Value
        If dtmDen_ngay.Checked Then
            ' The end date is kept in DateTime.ToString format, which setValua later reads back
            ' with CDate.
            mNoiNgoaiTru.Den_ngay = (dtmDen_ngay.Value.ToString)
        Else
            mNoiNgoaiTru.Den_ngay = ""
        End If
        ' CInt turns a Nothing SelectedValue into 0.
        mNoiNgoaiTru.ID_phuong = CInt(cmbID_phuong.SelectedValue)
        mNoiNgoaiTru.Dia_chi = txtDia_chi.Text
        mNoiNgoaiTru.Dien_thoai = txtDien_thoai.Text
        mNoiNgoaiTru.Ten_chu_ho = TxtTen_chu_ho.Text
        mNoiNgoaiTru.Ghi_chu = txtGhi_chu.Text
    End Sub
End Class
