' Records a student's dormitory room assignment (building, floor, room, start date and note) and
' saves it through NoiNgoaiTru_BLL. Picking a building reloads the floor combo through
' hienthiTang, and picking a floor reloads the room combo through hienthiPhong, so the combos must
' be filled in that order. Save validates the input, then works in one of two modes chosen by
' mTu_ngay_cu. In edit mode it updates the period with the old start date. Otherwise it first
' calls the two status/end-date updates on any existing records for the student, then inserts a
' new record.
Imports ESS.Entity
Imports ESS.Entity.Entity
Imports ESS.BLL.BLL
Imports ESS.BLL

Public Class frmESS_NoiTru
    Dim mID_sv As Integer = 0, mHo_ten As String = ""
    Dim mNoiNgoaiTru As New Entity.NoiNgoaiTru
    Dim clsNoiNgoaiTru As New NoiNgoaiTru_BLL
    Dim dvPhongKTX As DataView = clsNoiNgoaiTru.Load_PhongKyTucXa().DefaultView
    Dim Loaded As Boolean = False
    ''' <summary>
    ''' A Date set to Nothing equals Date.MinValue, so the `&lt;&gt; Nothing` tests compare against
    ''' MinValue. Only the ShowDialog overload sets this field; after either constructor it stays
    ''' Nothing and Save inserts.
    ''' </summary>
    Dim mTu_ngay_cu As Date = Nothing

    Public Sub New()
        InitializeComponent()
    End Sub
    '----------------------------------------------------------------------------------------------------
    Public Sub New(ByVal aNoiNgoaiTru As Entity.NoiNgoaiTru)
        ' Only the student fields are copied here. mTu_ngay_cu stays Nothing, so a form built this
        ' way always saves as a new period.
        mNoiNgoaiTru = aNoiNgoaiTru
        mID_sv = aNoiNgoaiTru.ID_sv
        mHo_ten = aNoiNgoaiTru.Ho_ten
        InitializeComponent()
    End Sub
    '----------------------------------------------------------------------------------------------------
    Public Overloads Sub ShowDialog(ByVal ID_sv As Integer, ByVal Ho_ten As String, ByVal objNoiNgoaiTru As Entity.NoiNgoaiTru)
        mID_sv = ID_sv
        mHo_ten = Ho_ten
        mNoiNgoaiTru = objNoiNgoaiTru
        ' Opened to edit a dorm period: Save changes that period instead of starting a new one.
        mTu_ngay_cu = objNoiNgoaiTru.Tu_ngay
        ' Checking the picker lets Check_Inputvalues pass its first test unless the user unchecks
        ' it.
        dtmTu_ngay.Value = objNoiNgoaiTru.Tu_ngay
        dtmTu_ngay.Checked = True
        ' Calls the inherited parameterless ShowDialog, because this overload differs only by its
        ' parameters.
        Me.ShowDialog()
    End Sub
    '----------------------------------------------------------------------------------------------------
    '----------------------------------------------------------------------------------------------------
    Private Sub frmESS_NoiTru_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' Ma_sv is read from the entity, but the name comes from mHo_ten. After the
            ' parameterless constructor both are empty defaults.
            lblTen.Text = "Mã Sinh Viên : " & mNoiNgoaiTru.Ma_sv & ", Họ và Tên : " & mHo_ten
            Fill_combo()
            SetQuyenTruyCap(cmdSave, Nothing, Nothing, Nothing)
            Loaded = True
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    '----------------------------------------------------------------------------------------------------
    Private Sub frmESS_NoiTru_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim rect As New Rectangle(0, 0, Me.Width, Me.Height)
        Dim gBrush As Brush

        'Background color
        gBrush = New System.Drawing.Drawing2D.LinearGradientBrush(rect, gBgColor1, gBgColor2, 90.0F)
        e.Graphics.FillRectangle(gBrush, 0, 0, Me.Width, Me.Height)
        gBrush.Dispose()
    End Sub
    '----------------------------------------------------------------------------------------------------
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Try
            If Check_Inputvalues() = False Then
                Exit Sub
            End If
            ' Check_Inputvalues has already required non-empty room text before this conversion
            ' runs.
            mNoiNgoaiTru.ID_phong_ktx = CInt(cmbSo_phong.SelectedValue)
            ' A blank note leaves whatever Ghi_chu the entity already held, so it is not cleared.
            If txtGhi_chu.Text.Trim() <> "" Then
                mNoiNgoaiTru.Ghi_chu = txtGhi_chu.Text.Trim()
            End If
            mNoiNgoaiTru.Tu_ngay = dtmTu_ngay.Value
            ' Edit mode identifies the row by student and the original start date, so the start
            ' date itself can be changed. It returns before the insert path.
            If mTu_ngay_cu <> Nothing Then
                clsNoiNgoaiTru.Update_NoiTru(mNoiNgoaiTru, mID_sv, mTu_ngay_cu)
                Me.Close()
                Exit Sub
            End If
            ' Insert mode: existing records for the student are updated with the new start date
            ' and status 1 before the new row is added.
            If clsNoiNgoaiTru.CheckExist_svNoiNgoaiTru(mID_sv) Then
                clsNoiNgoaiTru.Update_NoiNgoaiTru_DenNgay(mID_sv, dtmTu_ngay.Value)
                clsNoiNgoaiTru.Update_NoiNgoaiTru_TrangThaiAll(mID_sv, 1)
            End If

            clsNoiNgoaiTru.Insert_NoiTru(mNoiNgoaiTru)

            Me.Close()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    '----------------------------------------------------------------------------------------------------
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
    '----------------------------------------------------------------------------------------------------
    Private Sub Fill_combo()
        Dim dt As DataView
        Dim clsDanhmuc As New DanhMuc_BLL
        dt = clsDanhmuc.DanhMuc_Load("STU_ToaNhaKyTucXa", "ID_nha_KTX", "Ten_nha").DefaultView
        FillCombo(cmbToa_nha, dt)
    End Sub
    '----------------------------------------------------------------------------------------------------
    Private Sub hienthiTang(idToaNha As Integer)
        Try
            Dim dt As DataView
            Dim clsDanhMuc As New DanhMuc_BLL
            ' DISTINCT collapses the many rooms on one floor into a single entry. The inner join
            ' lists only floors that have rooms in the building. Passing 0 selects rows with
            ' building ID 0, which normally leaves the list empty.
            dt = clsDanhMuc.DanhMuc_Load("SELECT DISTINCT PLAN_TANG.ID_TANG,Ten_tang FROM PLAN_TANG INNER JOIN STU_PhongKyTucXa ON PLAN_TANG.ID_TANG = STU_PhongKyTucXa.ID_tang_KTX WHERE ID_nha_KTX=" & idToaNha.ToString() & "").DefaultView
            FillCombo(cmbTang, dt)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    '----------------------------------------------------------------------------------------------------
    Private Sub hienthiPhong(ByVal idTang As Integer, ByVal idToaNha As Integer)
        Try
            Dim dt As DataView
            Dim clsDanhMuc As New DanhMuc_BLL
            ' Rooms are filtered by both building and floor. The first column is the room ID that
            ' Save reads back as SelectedValue.
            dt = clsDanhMuc.DanhMuc_Load("SELECT ID_phong_KTX,So_phong_KTX FROM STU_PhongKyTucXa WHERE ID_nha_KTX = " & idToaNha.ToString() & " AND ID_tang_KTX =" & idTang.ToString() & "").DefaultView
            FillCombo(cmbSo_phong, dt)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    '----------------------------------------------------------------------------------------------------
    ' check rang buoc
    Private Function Check_Inputvalues() As Boolean
        Try
            ' Each Exit Function here returns the Boolean default, False, which makes
            ' cmdSave_Click abort without saving.
            If Not dtmTu_ngay.Checked Then
                Thongbao("Bạn phải chọn từ ngày đã !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Function
            End If

            If dtmTu_ngay.Checked Then
                ' This date check runs only in insert mode. If CheckExist reports the chosen start
                ' date for this student, the user must pick a later date. In edit mode the
                ' student's existing period would otherwise always match.
                If mTu_ngay_cu = Nothing AndAlso clsNoiNgoaiTru.CheckExist_svNoiNgoaiTru(mID_sv, dtmTu_ngay.Value) Then
                    Thongbao("Bạn phải chọn từ ngày sau muộn hơn !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                    Exit Function
                End If
            End If

            ' These checks test the displayed text, not SelectedValue.
            If cmbToa_nha.Text.Trim() = "" Then
                Thongbao("Bạn phải chọn tòa nhà đã !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Function
            End If
            If cmbTang.Text.Trim() = "" Then
                Thongbao("Bạn phải chọn tầng đã !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Function
            End If
            If cmbSo_phong.Text.Trim() = "" Then
                Thongbao("Bạn phải chọn phòng đã !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Function
            End If

            Return True
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    '----------------------------------------------------------------------------------------------------
    Private Sub cmbToa_nha_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbToa_nha.SelectedValueChanged
        ' The comparison relies on late binding of SelectedValue. Any value that is not positive
        ' reloads floors with 0, which empties the dependent lists.
        If cmbToa_nha.SelectedValue > 0 Then
            hienthiTang(CInt(Convert.ToUInt32(cmbToa_nha.SelectedValue)))
        Else
            hienthiTang(0)
        End If
    End Sub
    '----------------------------------------------------------------------------------------------------
    '----------------------------------------------------------------------------------------------------
    Private Sub cmbTang_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTang.SelectedValueChanged
        Try
            ' The room query also uses the current building value. The else branch loads with (0,
            ' 0) to clear the rooms when no floor is chosen.
            If cmbTang.SelectedValue > 0 Then
                hienthiPhong(Convert.ToInt32(cmbTang.SelectedValue), Convert.ToInt32(cmbToa_nha.SelectedValue))
            Else
                hienthiPhong(0, 0)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
End Class
