Imports DevExpress.XtraPrinting

''' <summary>
''' List of the students who paid the enrolment fees but have no class yet
''' (frmDSSVNopTienChuaPhanLopTheoNam).
''' </summary>
Public Class STU_DSSV_NopTienChuaPhanLop
    Inherits rptDanhSachBang

    Public Sub New(ByVal dv As DataView)
        MyBase.New(False, False, 0.155844)
        lblTieu_de.Text = "DANH SÁCH SINH VIÊN ĐÃ NỘP TIỀN CHƯA PHÂN LỚP"
        lblTieu_de1.Text = "Tổng số: " & dv.Count
        Me.DataSource = dv
        Cot("Mã SV", 0.350649, TextAlignment.MiddleLeft, "Ma_sv")
        Cot("Họ và tên", 0.701299, TextAlignment.MiddleLeft, "Ho_ten")
        Cot("Ngày sinh", 0.350649, TextAlignment.MiddleCenter, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Cot("Giới tính", 0.272727, TextAlignment.MiddleCenter, "Gioi_tinh")
        Cot("Ngành tuyển sinh", 1.168831, TextAlignment.MiddleLeft, "Nganh_tuyen_sinh")
    End Sub
End Class
