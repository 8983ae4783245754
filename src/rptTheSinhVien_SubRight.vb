' Fills one side of a student card: Binding ties five controls to fields of the DataSource, and
' setTieuDe chooses the title and, for ID_he 16, shows an extra label and moves seven labels down.
#Region "Imports"
Imports DevExpress.XtraReports.UI
Imports ESS.Entity
#End Region

#Region "Code"
Public Class rptTheSinhVien_SubRight
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Sub Binding()
        ' Each binding takes Me.DataSource at the moment it is added, so DataSource must be
        ' assigned before this runs.
        Me.Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        Me.picAnh.DataBindings.Add("Image", Me.DataSource, "Anh")
        Me.Ma_sv.DataBindings.Add("Text", Me.DataSource, "Ma_sv")
        Me.Ten_lop.DataBindings.Add("Text", Me.DataSource, "Ten_lop")
        Me.Nien_khoa.DataBindings.Add("Text", Me.DataSource, "Nien_khoa")
    End Sub

    Sub setTieuDe(ByVal ID_he As Integer)
        ' The defaults are reset first, so the title and label visibility depend only on this
        ' call's ID_he.
        Me.lbTheSV.Text = "THẺ SINH VIÊN"
        Me.lbChatLuongCao.Visible = False

        If ID_he = 21 Or ID_he = 9 Then
            Me.lbTheSV.Text = "THẺ HỌC SINH"
        End If
        If ID_he = 16 Then
            Me.lbChatLuongCao.Visible = True
            Dim arrLabel As DevExpress.XtraReports.UI.XRLabel() = New DevExpress.XtraReports.UI.XRLabel() {Me.Ma_sv, Me.Ten_lop, Me.Nien_khoa, Me.lbMa_sv, Me.lbTen_lop, Me.lbKhoa_hoc, Me.Ho_ten}
            ChangeLocation(arrLabel)

        End If

    End Sub

    Sub ChangeLocation(ByVal lable As DevExpress.XtraReports.UI.XRLabel())
        For i = 0 To lable.Length - 1
            ' Point takes integers, so both coordinates are rounded before widening back to
            ' PointF: a Y of 10.4 becomes 33.
            lable(i).LocationF = New Point(lable(i).LocationF.X, lable(i).LocationF.Y + 23)
        Next
    End Sub
End Class
#End Region
