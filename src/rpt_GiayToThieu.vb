''' <summary>
''' The same report as rpt_GiayToDaNop, titled for the documents still missing.
''' </summary>
Public Class rpt_GiayToThieu
    Inherits rpt_GiayToDaNop

    Public Sub New(ByVal dt As DataTable)
        MyBase.New(dt)
        XrLabel3.Text = "DANH SÁCH SINH VIÊN CÒN THIẾU GIẤY TỜ"
    End Sub
End Class
