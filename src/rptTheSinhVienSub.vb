' Binds the report's fields to its DataSource, so Binding should run after DataSource is set,
' because each Add uses the value DataSource has at that moment.
Imports DevExpress.XtraReports.UI

Public Class rptTheSinhVienSub

    Public Sub Binding()
        Ho_ten.DataBindings.Add("Text", DataSource, "Ho_ten")
        ' The format shows dates as day/month/year, e.g. 05/03/2001.
        Ngay_sinh.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Dia_chi_tt.DataBindings.Add("Text", DataSource, "Dia_chi_tt")
        Ten_lop.DataBindings.Add("Text", DataSource, "Ten_lop")
        Khoa_hoc.DataBindings.Add("Text", DataSource, "Khoa_hoc_nien_khoa")
        Ten_he.DataBindings.Add("Text", DataSource, "Ten_he")
        picAnh.DataBindings.Add("Image", DataSource, "Anh")

        ' Binds the seven labels Ma_sv_0 to Ma_sv_6 to the fields with the same names, searching
        ' nested controls; a missing label would make the Add call throw.
        For i As Integer = 0 To 6
            CType(Detail.FindControl("Ma_sv_" & i.ToString, True), XRLabel).DataBindings.Add("Text", DataSource, "Ma_sv_" & i.ToString)
        Next

    End Sub
End Class
