''' <summary>Class officers of every class still studying (SP STU_ThongKeCanBoLop), grouped by class.</summary>
Public Class rpt_ThongKeCanBoLop
    Inherits rptBangThongKe

    Public Sub New(ByVal dt As DataTable)
        MyBase.New(dt.DefaultView, "THỐNG KÊ CÁN BỘ LỚP", "", "Ten_lop", "LỚP: ", _
                   "STT|STT|40", "Ma_sv|Mã SV|90", "Ho_ten|Họ và tên|190", "Ngay_sinh|Ngày sinh|90", _
                   "Chuc_danh|Chức danh|150", "Chuc_danh_kiem|Kiêm nhiệm|150", "Nam_bat_dau|Từ năm|70")
    End Sub
End Class
