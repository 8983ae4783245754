' A dialog for adding or editing a class record (Lop). When built with an existing Lop it opens in
' edit mode: Load fills the combos first, then copies the record into the controls, and Save sends
' an update keyed by that record's ID. Without a record, each Save checks for a duplicate and then
' inserts. Each insert appends the new ID to mID_lop, and the form stays open for the next entry.
' Validation, the year-pair combos and the cascading specialization list all work on the same
' controls.
Imports ESS.Entity
Imports ESS.BLL.BLL
Imports ESS.Machine
Public Class frmESS_Lop
    ''' <summary>
    ''' Stays False while the combos are first filled, so the start-year handler does not move the
    ''' end year during setup.
    ''' </summary>
    Private Loader As Boolean = False
    Dim mLop As Entity.Lop = Nothing
    ''' <summary>
    ''' Holds the IDs inserted in this session, comma-separated after the initial "0"; after inserts
    ''' returning 12 and 15 it reads "0,12,15".
    ''' </summary>
    Public mID_lop As String = "0"
    Public Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Passing a record puts the form in edit mode, because mLop being non-Nothing is what Load and
    ''' Save test.
    ''' </summary>
    Public Sub New(ByVal obj As Entity.Lop)
        mLop = New Entity.Lop
        mLop = obj
        InitializeComponent()
    End Sub

    Private Sub frmESS_Lop_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Combos must be filled before Fill_Data, otherwise the SelectedValue assignments there
        ' would find no matching items.
        Call Fill_Combo()
        If Not mLop Is Nothing Then
            Loader = True
            Call Fill_Data()
        End If

        ' Only the save button is passed for access control; the other slots are Nothing.
        Call SetQuyenTruyCap(cmdSave, Nothing, Nothing, Nothing)
        Loader = True
    End Sub

    Private Sub frmESS_Lop_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        Dim rect As New Rectangle(0, 0, Width, Height)
        ' At 90 degrees the gradient runs vertically from gBgColor1 to gBgColor2 across the whole
        ' form.
        Using m_brush As Brush = New System.Drawing.Drawing2D.LinearGradientBrush(rect, gBgColor1, gBgColor2, 90.0F)
            e.Graphics.FillRectangle(m_brush, 0, 0, Width, Height)
        End Using
    End Sub

    Private Sub txtKhoa_hoc_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtKhoa_hoc.KeyPress, txtSo_SV.KeyPress
        ' Shared by the course and student-count boxes; whatever HandleNumberKey returns decides
        ' whether the key is dropped.
        e.Handled = HandleNumberKey(e.KeyChar, "")
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Try
            If Not CheckInputData() Then Exit Sub
            Dim lopBLL As New Lop_BLL
            Dim lopObj As New Entity.Lop

            With lopObj
                .ID_he = cmbID_he.SelectedValue
                .ID_khoa = cmbID_khoa.SelectedValue
                .Khoa_hoc = txtKhoa_hoc.Text
                ' An empty count leaves So_sv at the default of a new Lop.
                If txtSo_SV.Text <> "" Then
                    .So_sv = txtSo_SV.Text
                End If
                .ID_chuyen_nganh = cmbID_chuyen_nganh.SelectedValue
                ' The academic period is stored as "start-end", and Fill_Data splits it back on
                ' the same dash.
                .Nien_khoa = cmbNien_khoa.SelectedValue & "-" & cmbNien_khoa1.SelectedValue
                .Ten_lop = txtTen_lop.Text
                ' Radio and check states become 1 or 0; Fill_Data maps 1 back to checked.
                .Tinh_chat = IIf(radLHC.Checked = True, 1, 0)
                .Lop_chuyen_nganh = IIf(chkLopCN.Checked = True, 1, 0)
                .Lop_hanh_chinh = IIf(chkLopHC.Checked = True, 1, 0)
                .Ho_ten_gv = txtGVCN.Text
                .Dien_thoai = txtDien_thoai.Text
                .Email = txtEmail.Text
                .Dienthoai_khoa = txtDien_thoai_khoa.Text
                .Tu_thang = txtTuThang.Text.Trim
                .Den_thang = txtDenThang.Text.Trim
            End With

            ' The entity is always rebuilt from the controls; in edit mode only the ID comes from
            ' the original record.
            If Not mLop Is Nothing Then
                'Cập nhật
                lopBLL.Update_Lop(lopObj, mLop.ID_lop)
                Thongbao("Đã cập nhật thành công !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
            Else
                'Thêm mới
                If Not lopBLL.Check_Exits(lopObj.Ten_lop, lopObj.ID_khoa, lopObj.Khoa_hoc, lopObj.ID_chuyen_nganh) Then
                    mID_lop = mID_lop & "," & lopBLL.Insert_Lop(lopObj)
                    ' The current user is reloaded after an insert, and only replaced when at
                    ' least one user comes back.
                    Dim usersBLL As New Users_BLL(PersonType.Sinh_vien, gobjUser.UserName)
                    If usersBLL.Count > 0 Then
                        gobjUser = usersBLL.Users(0)
                    End If

                    txtKhoa_hoc.Text = ""
                    txtTen_lop.Text = ""
                    txtSo_SV.Text = ""
                    ' -1 clears the selection, and CheckInputData treats it as missing. Fields not
                    ' cleared keep their values for the next entry.
                    cmbID_he.SelectedValue = -1
                    cmbID_khoa.SelectedValue = -1
                    cmbID_chuyen_nganh.SelectedValue = -1
                    Thongbao("Bạn đã thêm thành công một lớp !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                Else
                    Thongbao("Tên lớp trong khóa học này đã tồn tại bạn không thể thêm mới !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                End If
            End If
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    Private Sub cmbNien_khoa_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbNien_khoa.SelectedIndexChanged
        If Not Loader Then Exit Sub
        ' The end year is always three items after the start year; choosing index 2 selects index
        ' 5.
        cmbNien_khoa1.SelectedIndex = cmbNien_khoa.SelectedIndex + 3
    End Sub

    Private Sub Fill_Data()
        Try
            txtKhoa_hoc.Text = mLop.Khoa_hoc
            cmbID_he.SelectedValue = mLop.ID_he
            cmbID_khoa.SelectedValue = mLop.ID_khoa
            cmbID_chuyen_nganh.SelectedValue = mLop.ID_chuyen_nganh
            txtGVCN.Text = mLop.Ho_ten_gv
            txtDien_thoai.Text = mLop.Dien_thoai
            txtDien_thoai_khoa.Text = mLop.Dienthoai_khoa
            txtEmail.Text = mLop.Email
            ' "2010-2014" yields s(0)="2010" and s(1)="2014". A value without a dash makes s(1)
            ' fail, and the catch shows that message.
            Dim s() As String = mLop.Nien_khoa.Split("-"c)
            cmbNien_khoa.Text = s(0).ToString
            cmbNien_khoa1.Text = s(1).ToString
            txtTen_lop.Text = mLop.Ten_lop
            txtSo_SV.Text = mLop.So_sv
            If mLop.Tinh_chat = 1 Then
                radLHC.Checked = True
            Else
                radLHC.Checked = False
            End If
            If mLop.Lop_chuyen_nganh = 1 Then
                chkLopCN.Checked = True
            Else
                chkLopCN.Checked = False
            End If
            If mLop.Lop_hanh_chinh = 1 Then
                chkLopHC.Checked = True
            Else
                chkLopHC.Checked = False
            End If

            txtTuThang.Text = mLop.Tu_thang.ToString
            txtDenThang.Text = mLop.Den_thang.ToString

        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub Fill_Combo()
        Dim dmBll As New DanhMuc_BLL
        Dim dtTable As New DataTable
        FillCombo(cmbID_he, "SELECT ID_he,Ten_he FROM STU_he ORDER BY Sap_xep")
        FillCombo(cmbID_khoa, "SELECT ID_khoa,Ten_khoa FROM STU_Khoa ORDER BY Ten_Khoa ASC")
        FillCombo(cmbID_chuyen_nganh, "SELECT ID_chuyen_nganh , Chuyen_nganh FROM STU_ChuyenNganh ORDER BY Chuyen_nganh")
        Add_Nam(cmbNien_khoa)
        Add_Nam_NienKhoa(cmbNien_khoa1)
        ' Sets the default three-item gap once, because the change handler is inactive while
        ' Loader is False.
        cmbNien_khoa1.SelectedIndex = cmbNien_khoa.SelectedIndex + 3
    End Sub

    ''' <summary>
    ''' Checks every field instead of stopping at the first error, so all bad fields get a marker;
    ''' obj keeps the first one in check order so focus lands there.
    ''' </summary>
    Private Function CheckInputData() As Boolean
        Dim obj As Control = Nothing
        ' The provider is disposed first, which discards the icons left by the previous check.
        If Not ErrorProvider1 Is Nothing Then ErrorProvider1.Dispose()

        If cmbID_he.SelectedValue Is Nothing Then
            SetErrPro(cmbID_he, ErrorProvider1, "Bạn hãy chọn hệ đào tạo !", ErrorIconAlignment.MiddleLeft)
            If obj Is Nothing Then obj = cmbID_he
        Else
            ' A negative value is the cleared state set after an insert, so it counts as not
            ' chosen.
            If cmbID_he.SelectedValue < 0 Then
                SetErrPro(cmbID_he, ErrorProvider1, "Bạn hãy chọn hệ đào tạo !", ErrorIconAlignment.MiddleLeft)
                If obj Is Nothing Then obj = cmbID_he
            End If
        End If

        If cmbID_khoa.SelectedValue Is Nothing Then
            SetErrPro(cmbID_khoa, ErrorProvider1, "Bạn hãy chọn khoa !", ErrorIconAlignment.MiddleLeft)
            If obj Is Nothing Then obj = cmbID_khoa
        Else
            If cmbID_khoa.SelectedValue < 0 Then
                SetErrPro(cmbID_khoa, ErrorProvider1, "Bạn hãy chọn khoa !", ErrorIconAlignment.MiddleLeft)
                If obj Is Nothing Then obj = cmbID_khoa
            End If
        End If


        If cmbID_chuyen_nganh.SelectedValue Is Nothing Then
            SetErrPro(cmbID_chuyen_nganh, ErrorProvider1, "Bạn hãy chọn chuyên ngành đào tạo !", ErrorIconAlignment.MiddleLeft)
            If obj Is Nothing Then obj = cmbID_chuyen_nganh
        Else
            If cmbID_chuyen_nganh.SelectedValue < 0 Then
                SetErrPro(cmbID_chuyen_nganh, ErrorProvider1, "Bạn hãy chọn chuyên ngành đào tạo !", ErrorIconAlignment.MiddleLeft)
                If obj Is Nothing Then obj = cmbID_chuyen_nganh
            End If
        End If

        If cmbNien_khoa.SelectedValue Is Nothing Then
            SetErrPro(cmbNien_khoa, ErrorProvider1, "Bạn hãy chọn năm đầu niên khóa !", ErrorIconAlignment.MiddleLeft)
            If obj Is Nothing Then obj = cmbNien_khoa
        Else
            If cmbNien_khoa.SelectedValue < 0 Then
                SetErrPro(cmbNien_khoa, ErrorProvider1, "Bạn hãy chọn năm đầu niên khóa !", ErrorIconAlignment.MiddleLeft)
                If obj Is Nothing Then obj = cmbNien_khoa
            End If
        End If


        If cmbNien_khoa1.SelectedValue Is Nothing Then
            SetErrPro(cmbNien_khoa1, ErrorProvider1, "Bạn hãy chọn năm đầu niên khóa !", ErrorIconAlignment.MiddleLeft)
            If obj Is Nothing Then obj = cmbNien_khoa1
        Else
            If cmbNien_khoa1.SelectedValue < 0 Then
                SetErrPro(cmbNien_khoa1, ErrorProvider1, "Bạn hãy chọn năm đầu niên khóa !", ErrorIconAlignment.MiddleLeft)
                If obj Is Nothing Then obj = cmbNien_khoa1
            End If
        End If


        If txtTen_lop.Text = "" Then
            SetErrPro(txtTen_lop, ErrorProvider1, "Bạn hãy nhập tên lớp !", ErrorIconAlignment.MiddleLeft)
            If obj Is Nothing Then obj = txtTen_lop
        End If

        If txtKhoa_hoc.Text = "" Then
            SetErrPro(txtKhoa_hoc, ErrorProvider1, "Bạn hãy nhập khóa học !", ErrorIconAlignment.MiddleLeft)
            If obj Is Nothing Then obj = txtKhoa_hoc
        Else
            ' An empty entry is reported before the numeric test, so each field gets at most one
            ' message.
            If Not IsNumeric(txtKhoa_hoc.Text.Trim) Then
                SetErrPro(txtKhoa_hoc, ErrorProvider1, "Bạn hãy nhập khóa học dạng số !", ErrorIconAlignment.MiddleLeft)
                If obj Is Nothing Then obj = txtKhoa_hoc
            End If
        End If

        If Not obj Is Nothing Then
            Beep()
            Thongbao("Hãy nhập lại các thông tin trong hộp có dấu đỏ bên cạnh", MsgBoxStyle.Critical, "Thông báo", ContentAlignment.MiddleCenter)
            CheckInputData = False
            obj.Focus()
        Else
            CheckInputData = True
        End If
    End Function

    Private Sub cmbID_khoa_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbID_khoa.SelectedIndexChanged
        Try
            ' The specialization list depends on both faculty and training system, so the query
            ' filters on both.
            Dim itemKhoa As Int32 = cmbID_khoa.SelectedValue
            Dim iID_he As Integer = cmbID_he.SelectedValue
            Dim dt As DataTable = UDB.SelectTable("Select cn.ID_chuyen_nganh , cn.Chuyen_nganh From STU_ChuyenNganh cn , STU_Khoa_ChuyenNganh kcn Where cn.ID_chuyen_nganh = kcn.ID_chuyen_nganh And kcn.ID_khoa =" & itemKhoa & " And kcn.ID_he = " & iID_he & " ORDER BY cn.Chuyen_nganh")
            ' The specialization combo is refilled from this filtered result instead of the full
            ' list loaded by Fill_Combo. Any error leaves the list as it was.
            FillCombo(cmbID_chuyen_nganh, dt)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub cmbID_he_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbID_he.SelectedIndexChanged
        ' A change of training system reuses the faculty handler, so either change reloads the
        ' specialization list.
        cmbID_khoa_SelectedIndexChanged(sender, e)

    End Sub
End Class
