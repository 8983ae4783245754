Imports DevExpress.XtraReports.UI

''' <summary>
''' Summary head count: one row per faculty (classes, of them Cao đẳng and Trung cấp, students, men,
''' women, then per level "ID_he_SoLop/_SoHSSV/_Nam/_Nu"), followed by the same table per intake.
''' The counterpart STU_ThongKe_SiSo_He_Khoa_Nghe prints its second table as a sub-report too.
''' </summary>
Public Class STU_ThongKe_SiSo_New_TomTat
    Inherits rptBangThongKe

    Public Sub New(ByVal dvKhoa As DataView, ByVal dvKhoaHoc As DataView, ByVal Tieu_de1 As String, ByVal groupFieldTop As String, ByVal groupFieldBelow As String, ByVal topCaption As String, ByVal subnote As String)
        MyBase.New(dvKhoa, "THỐNG KÊ SỐ LIỆU HỌC SINH SINH VIÊN THEO KHOA", Tieu_de1 & IIf(subnote = "", "", " - " & subnote), groupFieldTop, topCaption, Cot(dvKhoa.Table, "KHOA"))
        Dim sub1 As New XRSubreport
        sub1.LocationFloat = New DevExpress.Utils.PointFloat(0, 0)
        sub1.SizeF = New SizeF(1000, 100)
        sub1.ReportSource = New rptBangThongKe(dvKhoaHoc, "THEO KHÓA HỌC", Tieu_de1, groupFieldBelow, "", Cot(dvKhoaHoc.Table, "KHÓA"))
        For Each b As Band In Bands
            If TypeOf b Is ReportFooterBand Then
                b.HeightF += 110
                sub1.LocationFloat = New DevExpress.Utils.PointFloat(0, b.HeightF - 105)
                b.Controls.Add(sub1)
            End If
        Next
    End Sub

    ''' <summary>The columns of a summary table: the fixed ones, then four per level.</summary>
    Private Shared Function Cot(ByVal dt As DataTable, ByVal caption As String) As String()
        Dim l As New List(Of String) From {"Ten_lop|" & caption & "|160", "Lop_tong|Số lớp|50|S", "Lop_CD|Lớp CĐ|50|S", "Lop_TC|Lớp TC|50|S", _
                                           "HSSV_TS|Tổng HSSV|60|S", "HSS_Nam|Nam|50|S", "HSSV_Nu|Nữ|50|S"}
        For Each c As DataColumn In dt.Columns
            If c.ColumnName.EndsWith("_SoLop") Then
                Dim he As String = c.ColumnName.Replace("_SoLop", "")
                l.Add(he & "_SoLop|Hệ " & he & " lớp|50|S")
                l.Add(he & "_SoHSSV|Hệ " & he & " HSSV|50|S")
                l.Add(he & "_Nam|Hệ " & he & " nam|50|S")
                l.Add(he & "_Nu|Hệ " & he & " nữ|50|S")
            End If
        Next
        Return l.ToArray
    End Function
End Class
