''' <summary>
''' Collects and saves a NoiNgoaiTru record for the student whose entity is passed to the
''' constructor. Check_value must pass first. Then cmdSave_Click copies the fields into that entity.
''' If the student already has records, it updates them before inserting the entity as a new record.
''' The parameterless constructor leaves mID_sv at 0 and mHo_ten empty.
''' </summary>
Public Class frmESS_NgoaiTru
    Dim mID_sv As Integer = 0
    Dim mHo_ten As String = ""
    Dim mNoiNgoaiTru As New ESS.Entity.Entity.NoiNgoaiTru
    Dim clsNoiNgoaiTru As New ESS.BLL.BLL.NoiNgoaiTru_BLL
#Region "khoi tao"
    Public Sub New()
        InitializeComponent()
       
    End Sub
    ''' <summary>
    ''' Keeps the caller's entity so the save fills and inserts that same object, and caches ID_sv,
    ''' which every existence check and update uses.
    ''' </summary>
    Public Sub New(ByVal aNoiNgoaiTru As ESS.Entity.Entity.NoiNgoaiTru)
        mNoiNgoaiTru = aNoiNgoaiTru
        mID_sv = aNoiNgoaiTru.ID_sv
        mHo_ten = aNoiNgoaiTru.Ho_ten
        InitializeComponent()
    End Sub
#End Region
#Region "laod form"
    Private Sub frmESS_NgoaiTru_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim clsDM As New ESS.BLL.BLL.DanhMuc_BLL
            lblTen.Text = "Mã Sinh Viên : " & mNoiNgoaiTru.Ma_sv & ", Họ và Tên : " & mHo_ten
            Call SetQuyenTruyCap(cmdSave, Nothing, Nothing, Nothing)
        Catch ex As Exception
            Throw ex
        End Try

    End Sub

#End Region
#Region "Form Paint"
    ''' <summary>
    ''' Fills the whole form with a gradient at angle 90, from gBgColor1 to gBgColor2, then disposes
    ''' the brush.
    ''' </summary>
    Private Sub frmESS_NgoaiTru_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        Dim background As Rectangle = New Rectangle(0, 0, Width, Height)
        Dim linearBrush As System.Drawing.Brush = New System.Drawing.Drawing2D.LinearGradientBrush(background, gBgColor1, gBgColor2, 90)
        e.Graphics.FillRectangle(linearBrush, 0, 0, Width, Height)
        linearBrush.Dispose()
    End Sub
#End Region
#Region "Luu trang thai noi ngoai tru"
    Private Sub cmdSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Try
            If Check_value() = False Then Exit Sub
            mNoiNgoaiTru.Ten_chu_ho = TxtTen_chu_ho.Text.Trim


            mNoiNgoaiTru.Dia_chi = txtDia_chi.Text.Trim
            ' A blank phone or note leaves whatever the entity already held instead of clearing
            ' it.
            If txtDien_thoai.Text.Trim <> "" Then
                mNoiNgoaiTru.Dien_thoai = txtDien_thoai.Text.Trim
            End If
            If txtGhi_chu.Text.Trim <> "" Then
                mNoiNgoaiTru.Ghi_chu = txtGhi_chu.Text.Trim
            End If
            mNoiNgoaiTru.Tu_ngay = dtmTu_ngay.Value
            ' Existing records for this student get their end date set to the new start date and
            ' their status set to 0 before the insert, so the new record follows them.
            If clsNoiNgoaiTru.CheckExist_svNoiNgoaiTru(mID_sv) = True Then
                clsNoiNgoaiTru.Update_NoiNgoaiTru_DenNgay(mID_sv, dtmTu_ngay.Value)
                clsNoiNgoaiTru.Update_NoiNgoaiTru_TrangThaiAll(mID_sv, 0)
            End If
            ' The inserted record also gets status 0.
            mNoiNgoaiTru.Trang_thai = 0
            clsNoiNgoaiTru.Insert_NgoaiTru(mNoiNgoaiTru)
            Me.Close()
        Catch ex As Exception
            Throw ex
        End Try

    End Sub

#End Region
#Region "Form Exit"
    Private Sub cmdClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
#End Region
#Region "Xu ly gio nhap den thoai"
    Private Sub txtDien_thoai_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDien_thoai.KeyPress
        ' HandleNumberKey decides whether the key is suppressed, which limits what can be typed
        ' here.
        e.Handled = HandleNumberKey(e.KeyChar, "")
    End Sub
#End Region
#Region "Check cac gia tri nhap vao truoc khi luu"
    ''' <summary>
    ''' Checks run in order and stop at the first failure, which shows a message and returns False
    ''' so the save is abandoned.
    ''' </summary>
    Private Function Check_value() As Boolean
        Try
            If dtmTu_ngay.Checked = False Then
                Thongbao("Bạn phải chọn từ ngày nào !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                Return False
            End If
            If txtDia_chi.Text.Trim = "" Then
                Thongbao("Bạn nhập địa chỉ !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                Return False
            End If
            If TxtTen_chu_ho.Text.Trim = "" Then
                Thongbao("Bạn nhập tên chủ hộ!", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                Return False
            End If
            ' Always true here, because an unchecked date already returned above.
            If dtmTu_ngay.Checked = True Then
                ' The overload that takes a date checks the chosen start date against the
                ' student's records, and a True result blocks the save.
                If clsNoiNgoaiTru.CheckExist_svNoiNgoaiTru(mID_sv, dtmTu_ngay.Value) = True Then
                    Thongbao("Bạn phải chọn từ ngày trước từ ngày nội trú trước !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                    Return False
                End If
            End If

            Return True
        Catch ex As Exception
            Throw ex
        End Try

    End Function
#End Region
End Class
