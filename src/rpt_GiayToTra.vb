Imports DevExpress.XtraPrinting

''' <summary>
''' The documents of one student and which of them were given back (frmESS_GiayToTra). The
''' student's name, birth date and class are read from the first row.
''' </summary>
Public Class rpt_GiayToTra
    Inherits rptDanhSachBang

    Public Sub New(ByVal dt As DataTable)
        MyBase.New(False, True, 0.155844)
        lblTieu_de.Text = "DANH SÁCH GIẤY TỜ TRẢ SINH VIÊN"
        lblTieu_de1.Text = "Họ và tên: " & dt.Rows(0)("Ho_ten").ToString & "     Ngày sinh: " & dt.Rows(0)("Ngay_sinh").ToString
        lblTieu_de2.Text = "Lớp: " & dt.Rows(0)("Ten_lop").ToString
        Me.DataSource = dt
        Cot("Tên giấy tờ", 1.246753, TextAlignment.MiddleLeft, "Ten_giay_to")
        Cot("Đã trả", 0.272727, TextAlignment.MiddleCenter, "Da_tra1")
        Cot("Ngày trả", 0.38961, TextAlignment.MiddleCenter, "Ngay_tra", "{0:dd/MM/yyyy}")
        Cot("Ghi chú", 0.935065, TextAlignment.MiddleLeft, "Ghi_chu_tra")
    End Sub
End Class
