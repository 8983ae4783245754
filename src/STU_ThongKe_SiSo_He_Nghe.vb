Imports DevExpress.XtraReports.UI

''' <summary>
''' The same report as STU_ThongKe_SiSo_He_Khoa_Nghe, one row per trade (Nghề) instead of per
''' faculty.
''' </summary>
Public Class STU_ThongKe_SiSo_He_Nghe
    Inherits STU_ThongKe_SiSo_He_Khoa_Nghe

    Public Sub New(ByVal dv As DataView, ByVal dvBelow As DataView, ByVal Tieu_de1 As String, ByVal groupFieldTop As String, ByVal groupFieldBelow As String, ByRef topCaption As String, ByVal belowCaption As String)
        MyBase.New(dv, dvBelow, Tieu_de1, groupFieldTop, groupFieldBelow, topCaption, belowCaption)
        XrTableCell2.Text = "Nghề "
        Ten_khoa.DataBindings.Clear()
        Ten_khoa.DataBindings.Add(New XRBinding("Text", DataSource, "Ten_nghe"))
    End Sub
End Class
