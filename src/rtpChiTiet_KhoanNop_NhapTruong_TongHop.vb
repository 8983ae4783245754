Imports DevExpress.XtraPrinting

''' <summary>
''' Check-list of the documents handed in by the candidates of a level and year: one line per
''' candidate, one column per document type of that level ("X" in the column T&lt;ID_giay_to&gt;
''' when handed in), and the number of candidates at the end.
''' </summary>
Public Class rtpChiTiet_KhoanNop_NhapTruong_TongHop
    Inherits rptDanhSachBang

    ''' <param name="dvSV">Candidates, with the columns T&lt;ID_giay_to&gt;.</param>
    ''' <param name="dvGiayTo">Document types (ID_giay_to, Ma_giay_to, Ten_giay_to, ID_he).</param>
    ''' <param name="Tieu_de">Line under the title ("HỆ : ... NĂM ...").</param>
    ''' <param name="ID_he">Level of the candidates: the document types of other levels get no column.</param>
    Public Sub New(ByVal dvSV As DataView, ByVal dvGiayTo As DataView, ByVal Ghi_chu As String, ByVal Tong_so As Integer, ByVal Tieu_de As String, ByVal ID_he As Object)
        MyBase.New(True, True, 0.311688)
        lblTieu_de.Text = "DANH SÁCH HỒ SƠ NỘP"
        lblTieu_de1.Text = Tieu_de
        lblTieu_de2.Text = Ghi_chu
        ngay_thang.Text = "Tổng số: " & Tong_so
        Me.DataSource = dvSV

        Cot("Mã hồ sơ", 0.701299, TextAlignment.MiddleLeft, "Ma_ho_so")
        Cot("Họ và tên", 1.324675, TextAlignment.MiddleLeft, "Ho_ten")
        Cot("Ngày sinh", 0.662338, TextAlignment.MiddleCenter, "Ngay_sinh", "{0:dd/MM/yyyy}")
        For Each r As DataRowView In dvGiayTo
            If Not IsDBNull(r("ID_he")) AndAlso ID_he IsNot Nothing AndAlso CStr(r("ID_he")) <> CStr(ID_he) Then Continue For
            Cot(IIf(r("Ma_giay_to").ToString = "", r("Ten_giay_to").ToString, r("Ma_giay_to").ToString), 0.662338 * 0.6, TextAlignment.MiddleCenter, "T" & r("ID_giay_to").ToString)
        Next
    End Sub
End Class
