Imports ESS.BLL.BLL

''' <summary>
''' Gives the ticked students of frmESS_CanBoLopList a class-officer role (role, extra role, start
''' year). Opened for adding (isEdit False: one more role each) or for editing (isEdit True: the
''' role replaces the students' former roles).
''' </summary>
Public Class frmESS_CanBoLop
    Private mID_svs As String
    Private mID_lops As String
    Private mIsEdit As Boolean
    Private mID_sv As ArrayList

    Public Sub New(ByVal ID_svs As String, ByVal ID_lops As String, ByVal isEdit As Boolean, ByVal ID_sv As ArrayList)
        InitializeComponent()
        mID_svs = ID_svs
        mID_lops = ID_lops
        mIsEdit = isEdit
        mID_sv = ID_sv
    End Sub

    Private Sub frmESS_CanBoLop_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim objBLL As New CanBoLop_BLL(mID_lops)
        FillCombo(cmbChuc_danh, objBLL.Load_ChucDanh())
        Dim dtKiem As DataTable = objBLL.Load_ChucDanh()
        Dim dr As DataRow = dtKiem.NewRow
        dr(0) = 0
        dr(1) = ""
        dtKiem.Rows.InsertAt(dr, 0)
        FillCombo(cmbChuc_danh_kiem, dtKiem)
        Add_Nam(cmbNam_bat_dau)
        cmbChuc_danh.SelectedIndex = -1
        cmbChuc_danh_kiem.SelectedIndex = 0

        ' The ticked students of the chosen classes.
        Dim dv As DataView = New DanhSachSinhVien_BLL(mID_lops, False).Danh_sach_sinh_vien().DefaultView
        dv.RowFilter = "ID_sv IN (" & mID_svs & ")"
        grdSinhVien.DataSource = dv
        lblSo_sv.Text = dv.Count

        If mIsEdit AndAlso mID_sv.Count > 0 Then
            Me.Text = "SỬA CHỨC DANH CÁN BỘ LỚP"
            Dim dvCB As DataView = objBLL.Load_CanBoLop_List().DefaultView
            dvCB.RowFilter = "ID_sv = " & mID_sv(0)
            If dvCB.Count > 0 Then
                cmbChuc_danh.SelectedValue = dvCB(0)("ID_chuc_danh")
                cmbChuc_danh_kiem.SelectedValue = CInt(dvCB(0)("ID_chuc_danh_kiem"))
                cmbNam_bat_dau.SelectedValue = dvCB(0)("Nam_bat_dau")
            End If
        End If
        SetQuyenTruyCap(cmdSave, Nothing, Nothing, Nothing)
    End Sub

    Private Sub frmESS_CanBoLop_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim rect As New Rectangle(0, 0, Me.Width, Me.Height)
        Dim brush As Brush = New System.Drawing.Drawing2D.LinearGradientBrush(rect, gBgColor1, gBgColor2, 90.0F)
        e.Graphics.FillRectangle(brush, 0, 0, Me.Width, Me.Height)
        brush.Dispose()
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Try
            If Not CheckInputData() Then Exit Sub
            Dim objBLL As New CanBoLop_BLL()
            For Each id As Object In mID_sv
                If mIsEdit Then
                    objBLL.Update_CanBoLop(CInt(id), cmbNam_bat_dau.SelectedValue, cmbChuc_danh.SelectedValue, cmbChuc_danh_kiem.SelectedValue)
                Else
                    objBLL.Insert_CanBoLop(CInt(id), cmbNam_bat_dau.SelectedValue, cmbChuc_danh.SelectedValue, cmbChuc_danh_kiem.SelectedValue)
                End If
            Next
            Thongbao("Đã cập nhật thành công !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
            Me.Close()
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Function CheckInputData() As Boolean
        Dim obj As Control = Nothing
        ErrorProvider1.Clear()
        If mID_sv Is Nothing OrElse mID_sv.Count = 0 Then
            Thongbao("Bạn hãy chọn sinh viên trên danh sách !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
            Return False
        End If
        If cmbChuc_danh.SelectedValue Is Nothing Then
            SetErrPro(cmbChuc_danh, ErrorProvider1, "Bạn hãy chọn chức danh !", ErrorIconAlignment.MiddleLeft)
            If obj Is Nothing Then obj = cmbChuc_danh
        End If
        If cmbNam_bat_dau.SelectedValue Is Nothing Then
            SetErrPro(cmbNam_bat_dau, ErrorProvider1, "Bạn hãy chọn năm bắt đầu !", ErrorIconAlignment.MiddleLeft)
            If obj Is Nothing Then obj = cmbNam_bat_dau
        End If
        If Not obj Is Nothing Then
            Beep()
            Thongbao("Hãy nhập lại các thông tin trong hộp có dấu đỏ bên cạnh", MsgBoxStyle.Critical, "Thông báo", ContentAlignment.MiddleCenter)
            obj.Focus()
            Return False
        End If
        Return True
    End Function

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
End Class
