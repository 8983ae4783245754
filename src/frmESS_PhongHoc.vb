Imports ESS.BLL.BLL
Imports ESS.Entity.Entity

''' <summary>Add / edit dialog of a dorm room, opened by frmESS_PhongHocList. The list reads the room
''' back with getValueFromUI and saves it; Thoat is True when the dialog was left without "Lưu".</summary>
Public Class frmESS_PhongHoc
    Dim mPhong As New PhongKyTucXa
    Dim mLoaded As Boolean = False
    Dim dvNha As DataView
    Public Property Thoat As Boolean = True

    Private Sub frmESS_PhongHoc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim cls As New DanhMuc_BLL
        FillCombo(cmbCo_so, cls.DanhMuc_Load("PLAN_CoSo", "ID_co_so", "Ten_co_so"))
        dvNha = cls.DanhMuc_Load("SELECT ID_nha_KTX, Ten_nha, IFNULL(ID_co_so, 0) AS ID_co_so FROM STU_ToaNhaKyTucXa ORDER BY Ten_nha").DefaultView
        FillCombo(cmbNha, dvNha)
        FillCombo(cmbTang, cls.DanhMuc_Load("PLAN_TANG", "ID_TANG", "Ten_tang"))
        mLoaded = True
        ShowValues()
    End Sub

    Private Sub frmESS_PhongHoc_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim rect As New Rectangle(0, 0, Me.Width, Me.Height)
        Dim b As Brush = New System.Drawing.Drawing2D.LinearGradientBrush(rect, gBgColor1, gBgColor2, 90.0F)
        e.Graphics.FillRectangle(b, 0, 0, Me.Width, Me.Height)
        b.Dispose()
    End Sub

    Private Sub frmESS_PhongHoc_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Thoat = True
    End Sub

    ''' <summary>Shows a room (or the campus/building/floor of a new one) in the boxes.</summary>
    Public Sub setValueToUI(ByVal objPhong As PhongKyTucXa)
        mPhong = objPhong
        Thoat = True
        If mLoaded Then ShowValues()
    End Sub

    Public Function getValueFromUI() As PhongKyTucXa
        Dim o As New PhongKyTucXa
        o.ID_phong_ktx = mPhong.ID_phong_ktx
        o.ID_co_so = If(cmbCo_so.SelectedValue Is Nothing, 0, CInt(cmbCo_so.SelectedValue))
        o.ID_nha_ktx = CInt(cmbNha.SelectedValue)
        o.ID_tang = CInt(cmbTang.SelectedValue)
        o.So_phong_ktx = txtSo_phong.Text.Trim
        o.Suc_chua = CInt(Val(txtSuc_chua.Text))
        o.Thiet_bi = txtThiet_bi.Text.Trim
        Return o
    End Function

    Private Sub ShowValues()
        If mPhong.ID_co_so > 0 Then cmbCo_so.SelectedValue = mPhong.ID_co_so
        If mPhong.ID_nha_ktx > 0 Then cmbNha.SelectedValue = mPhong.ID_nha_ktx
        If mPhong.ID_tang > 0 Then cmbTang.SelectedValue = mPhong.ID_tang
        txtSo_phong.Text = mPhong.So_phong_ktx
        txtSuc_chua.Text = mPhong.Suc_chua.ToString
        txtThiet_bi.Text = mPhong.Thiet_bi
    End Sub

    ' Only the buildings of the chosen campus are offered.
    Private Sub cmbCo_so_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCo_so.SelectedIndexChanged
        If dvNha Is Nothing OrElse cmbCo_so.SelectedValue Is Nothing OrElse TypeOf cmbCo_so.SelectedValue Is DataRowView Then Exit Sub
        dvNha.RowFilter = "ID_co_so = " & CInt(cmbCo_so.SelectedValue)
    End Sub

    Private Sub txtSuc_chua_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSuc_chua.KeyPress
        e.Handled = HandleNumberKey(e.KeyChar, "")
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        If cmbNha.SelectedValue Is Nothing Then
            Thongbao("Bạn phải chọn nhà đã !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
            Exit Sub
        End If
        If cmbTang.SelectedValue Is Nothing Then
            Thongbao("Bạn phải chọn tầng đã !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
            Exit Sub
        End If
        If txtSo_phong.Text.Trim = "" Then
            Thongbao("Bạn phải nhập số phòng !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
            txtSo_phong.Focus()
            Exit Sub
        End If
        Thoat = False
        Me.Close()
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Thoat = True
        Me.Close()
    End Sub
End Class
