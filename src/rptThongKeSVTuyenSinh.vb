Imports DevExpress.XtraPrinting

Public Class rptThongKeSVTuyenSinh
    Inherits rptDanhSachBang

    ''' <summary>Number of applicants of each trade or major of the list.</summary>
    Public Sub New(ByVal dvDetail As DataView, ByVal dtNhom As DataTable, ByVal Tieu_de1 As String)
        MyBase.New(False, False, 0.35)
        lblTieu_de.Text = Tieu_de1
        lblTieu_de1.Text = "Tổng số: " & dvDetail.Count
        ' The groups come by trade name (Chuyen_nganh) or by major code with its name (Ten_nganh).
        Dim tbl As DataTable = dtNhom.Copy
        If Not tbl.Columns.Contains("Ten_nganh") Then
            tbl.Columns.Add("Ten_nganh", GetType(String))
            For Each r As DataRow In tbl.Rows
                r("Ten_nganh") = r("Chuyen_nganh")
            Next
        End If
        Me.DataSource = tbl
        Cot("Ngành/Nghề", 2.5, TextAlignment.MiddleLeft, "Ten_nganh")
        Cot("Số HSSV", 0.8, TextAlignment.MiddleCenter, "Tong_so_sv")
    End Sub
End Class
