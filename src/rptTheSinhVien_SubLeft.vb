''' <summary>
''' Binds the name, photo, code, class and year controls to same-named DataSource fields, and sets
''' the card title by ID_he, where 16 also shows lbChatLuongCao and moves seven labels down 23
''' units.
''' </summary>
Public Class rptTheSinhVien_SubLeft

	Public Sub Binding()
		Me.Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")

		Me.picAnh.DataBindings.Add("Image", Me.DataSource, "Anh")

		Me.Ma_sv.DataBindings.Add("Text", Me.DataSource, "Ma_sv")

		Me.Ten_lop.DataBindings.Add("Text", Me.DataSource, "Ten_lop")

		Me.Nien_khoa.DataBindings.Add("Text", Me.DataSource, "Nien_khoa")
	End Sub

	Public Sub setTieuDe(ByVal ID_he As Integer)
		Me.lbTheSV.Text = "THẺ SINH VIÊN"
		Me.lbChatLuongCao.Visible = False
		If ID_he = 21 Or ID_he = 9 Then
			Me.lbTheSV.Text = "THẺ HỌC SINH"
		End If
		' The shifts add up, so calling this twice with 16 moves the labels 46 units.
		If ID_he = 16 Then
			Me.lbChatLuongCao.Visible = True
			Me.ChangeLocation(New DevExpress.XtraReports.UI.XRLabel() {Me.Ma_sv, Me.Ten_lop, Me.Nien_khoa, Me.lbMa_sv, Me.lbTen_lop, Me.lbKhoa_hoc, Me.Ho_ten})

		End If
	End Sub
	Public Sub ChangeLocation(ByVal lable() As DevExpress.XtraReports.UI.XRLabel)
		For i = 0 To lable.Length - 1
			' CInt rounds the new position, so a label at Y 10.6 ends at 34.
			lable(i).LocationF = New Point(CInt(lable(i).LocationF.X), CInt(lable(i).LocationF.Y + 23))
		Next


	End Sub
End Class
