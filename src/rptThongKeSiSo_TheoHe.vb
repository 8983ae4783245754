''' <summary>Head count (sĩ số theo hệ đào tạo): the classes still studying grouped by Ten_he, with their count, men and women.</summary>
Public Class rptThongKeSiSo_TheoHe
    Inherits rptBangThongKe

    Public Sub New(ByVal dv As DataView, ByVal title As String, ByVal subtitle As String)
        MyBase.New(dv, title, subtitle, "Ten_he", "HỆ ĐÀO TẠO: ", _
                   "STT|STT|40", "Ten_lop|Lớp|150", "Ten_he|Hệ đào tạo|150", "Ten_khoa|Khoa|180", "Khoa_hoc|Khóa|60", _
                   "Chuyen_nganh|Nghề|180", "Si_so|Sĩ số|60|S", "Nam|Nam|60|S", "Nu|Nữ|60|S")
    End Sub
End Class
