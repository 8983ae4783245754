''' <summary>
''' Check-list of the documents handed in by the candidates of a level and year: one line per
''' candidate, one column per document type of that level ("X" in the column T&lt;ID_giay_to&gt;
''' when handed in), and the number of candidates at the end.
''' </summary>
Public Class rtpChiTiet_KhoanNop_NhapTruong_TongHop
    Private mSTT As Integer = 0

    ''' <param name="dvSV">Candidates, with the columns T&lt;ID_giay_to&gt;.</param>
    ''' <param name="dvGiayTo">Document types (ID_giay_to, Ma_giay_to, Ten_giay_to, ID_he).</param>
    ''' <param name="Tieu_de">Line under the title ("HỆ : ... NĂM ...").</param>
    ''' <param name="ID_he">Level of the candidates: the document types of other levels get no column.</param>
    Public Sub New(ByVal dvSV As DataView, ByVal dvGiayTo As DataView, ByVal Ghi_chu As String, ByVal Tong_so As Integer, ByVal Tieu_de As String, ByVal ID_he As Object)
        InitializeComponent()
        Tieu_de_ten_bo.Text = gTieu_de_ten_bo
        Tieu_de_ten_truong.Text = gTieu_de_ten_truong
        lblTieu_de.Text = "DANH SÁCH HỒ SƠ NỘP"
        lblTieu_de1.Text = Tieu_de
        lblTieu_de2.Text = Ghi_chu
        ngay_thang.Text = "Tổng số: " & Tong_so
        Tieu_de_chuc_danh.Text = gTieu_de_chuc_danh2
        Tieu_de_nguoi_ky.Text = gTieu_de_nguoi_ki2
        Me.DataSource = dvSV

        cMa_ho_so.DataBindings.Add("Text", DataSource, "Ma_ho_so")
        cHo_ten.DataBindings.Add("Text", DataSource, "Ho_ten")
        cNgay_sinh.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        For Each r As DataRowView In dvGiayTo
            If Not IsDBNull(r("ID_he")) AndAlso ID_he IsNot Nothing AndAlso CStr(r("ID_he")) <> CStr(ID_he) Then Continue For
            Dim h As New DevExpress.XtraReports.UI.XRTableCell
            h.Text = IIf(r("Ma_giay_to").ToString = "", r("Ten_giay_to").ToString, r("Ma_giay_to").ToString)
            h.Font = hdrcHo_ten.Font
            h.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
            h.Weight = hdrcNgay_sinh.Weight * 0.6
            rowHeader.Cells.Add(h)
            Dim c As New DevExpress.XtraReports.UI.XRTableCell
            c.Font = cHo_ten.Font
            c.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
            c.Weight = h.Weight
            c.DataBindings.Add("Text", DataSource, "T" & r("ID_giay_to").ToString)
            rowDetail.Cells.Add(c)
        Next
    End Sub

    Private Sub Detail_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        mSTT += 1
        cSTT.Text = mSTT.ToString
    End Sub
End Class
