Imports DevExpress.XtraPrinting

''' <summary>
''' School-wide list of the students of a level and intake year who still miss some of the chosen
''' documents (frmESS_TongHopGiayTo).
''' </summary>
Public Class rpt_DanhSachThieuGiayTo_ToanTruong
    Inherits rptDanhSachBang

    ''' <param name="Ten_giay_to">The chosen documents as ",name1,name2".</param>
    Public Sub New(ByVal dv As DataView, ByVal Ten_giay_to As String, ByVal Ten_he As String, ByVal Nam As String)
        MyBase.New(False, True, 0.155844)
        lblTieu_de.Text = "DANH SÁCH SINH VIÊN CÒN THIẾU GIẤY TỜ"
        lblTieu_de1.Text = "Hệ: " & Ten_he & " - Năm nhập học: " & Nam
        lblTieu_de2.Text = "Giấy tờ: " & Ten_giay_to.TrimStart(","c).Replace(",", ", ")
        Me.DataSource = dv
        Cot("Mã SV", 0.350649, TextAlignment.MiddleLeft, "Ma_sv")
        Cot("Họ và tên", 0.623377, TextAlignment.MiddleLeft, "Ho_ten")
        Cot("Ngày sinh", 0.331169, TextAlignment.MiddleCenter, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Cot("Lớp", 0.331169, TextAlignment.MiddleLeft, "Ten_lop")
        Cot("Giấy tờ còn thiếu", 1.207792, TextAlignment.MiddleLeft, "Giay_to_thieu")
    End Sub
End Class
