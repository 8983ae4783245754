''' <summary>
''' Enrolment notice with the fees to pay (frmESS_GoiNhapHoc_NopTien, "In phiếu thu"): the student
''' (first row of InPhieu_NhapTruong), the ticked fees that are not "other fees" printed through
''' frmGiayGoiNhapHoc_Sub with their total in figures and words, then the documents to hand in.
''' </summary>
Public Class rpt_GiayGoiNhapHoc_TaiChinh

    ''' <param name="dv">The student (InPhieu_NhapTruong).</param>
    ''' <param name="dtKhoanNop">Ticked fees: Ten_thu_chi, So_tien ("###,###"), Khoan_thu_khac_nhap_hoc.</param>
    ''' <param name="dtGiayTo">Documents to hand in (Ten_giay_to).</param>
    Public Sub New(ByVal dv As DataView, ByVal dtKhoanNop As DataTable, ByVal dtGiayTo As DataTable)
        Me.New(dv, dtKhoanNop, dtGiayTo, False)
    End Sub

    ''' <param name="Khoan_khac">True prints the "other fees" (Khoan_thu_khac_nhap_hoc) instead.</param>
    Protected Sub New(ByVal dv As DataView, ByVal dtKhoanNop As DataTable, ByVal dtGiayTo As DataTable, ByVal Khoan_khac As Boolean)
        InitializeComponent()
        Tieu_de_ten_bo.Text = gTieu_de_ten_bo
        Tieu_de_ten_truong.Text = gTieu_de_ten_truong
        lblTieu_de.Text = IIf(Khoan_khac, "PHIẾU THU CÁC KHOẢN KHÁC KHI NHẬP HỌC", "GIẤY GỌI NHẬP HỌC")
        ngay_thang.Text = gTieu_de_noi_ki & ", ngày " & Date.Now.Day & " tháng " & Date.Now.Month & " năm " & Date.Now.Year
        Tieu_de_chuc_danh.Text = gTieu_de_chuc_danh2
        Tieu_de_nguoi_ky.Text = gTieu_de_nguoi_ki2
        Me.DataSource = dv
        If dv.Count > 0 Then
            lblHo_ten.Text = "Họ và tên: " & dv(0)("Ho_ten").ToString & "          Giới tính: " & dv(0)("Gioi_tinh").ToString
            lblNgay_sinh.Text = "Ngày sinh: " & Format(dv(0)("Ngay_sinh"), "dd/MM/yyyy") & "          Dân tộc: " & dv(0)("Dan_toc").ToString
            lblNghe.Text = "Hệ: " & dv(0)("Ten_he").ToString & "          Nghề: " & dv(0)("Chuyen_nganh").ToString
            lblMa_sv.Text = "Mã hồ sơ: " & dv(0)("Ma_ho_so").ToString & "          Mã sinh viên: " & dv(0)("Ma_sv").ToString
            lblNgay_nhap_hoc.Text = "Ngày nhập học: " & Format(dv(0)("Ngay_nhap_hoc"), "dd/MM/yyyy") & "          Lớp: " & dv(0)("Ten_lop").ToString
        End If

        ' The fees of this notice, with their total.
        Dim dtTien As DataTable = dtKhoanNop.Clone
        Dim Tong As Long = 0
        For Each r As DataRow In dtKhoanNop.Rows
            If CBool(IIf(IsDBNull(r("Khoan_thu_khac_nhap_hoc")), False, r("Khoan_thu_khac_nhap_hoc"))) = Khoan_khac Then
                dtTien.ImportRow(r)
                Tong += CLng(Val(r("So_tien").ToString.Replace(",", "").Replace(".", "")))
            End If
        Next
        Dim rptTien As New frmGiayGoiNhapHoc_Sub
        rptTien.DataSource = dtTien
        rptTien.Binding(CInt(Tong), DocSoTien(Tong))
        XrSubreport1.ReportSource = rptTien

        ' One line per document to hand in.
        Dim y As Single = lblGiay_to.LocationFloat.Y + lblGiay_to.SizeF.Height
        For Each r As DataRow In dtGiayTo.Rows
            Dim lbl As New DevExpress.XtraReports.UI.XRLabel
            lbl.Font = lblHo_ten.Font
            lbl.LocationFloat = New DevExpress.Utils.PointFloat(lblGiay_to.LocationFloat.X + 20, y)
            lbl.SizeF = New System.Drawing.SizeF(lblGiay_to.SizeF.Width - 20, 23)
            lbl.Text = "- " & r("Ten_giay_to").ToString
            ReportFooter.Controls.Add(lbl)
            y += 23
        Next
        For Each c As DevExpress.XtraReports.UI.XRControl In New DevExpress.XtraReports.UI.XRControl() {ngay_thang, Tieu_de_chuc_danh, Tieu_de_nguoi_ky}
            c.LocationFloat = New DevExpress.Utils.PointFloat(c.LocationFloat.X, c.LocationFloat.Y + y)
        Next
        ReportFooter.HeightF += y
    End Sub

    ''' <summary>An amount in Vietnamese words, e.g. 1500000 gives "Một triệu năm trăm nghìn đồng".</summary>
    Public Shared Function DocSoTien(ByVal So_tien As Long) As String
        Dim chu() As String = {"không", "một", "hai", "ba", "bốn", "năm", "sáu", "bảy", "tám", "chín"}
        Dim hang() As String = {"", " nghìn", " triệu", " tỷ"}
        If So_tien <= 0 Then Return "Không đồng"
        Dim nhom As New List(Of Integer)
        Dim n As Long = So_tien
        While n > 0
            nhom.Add(CInt(n Mod 1000))
            n \= 1000
        End While
        Dim kq As New List(Of String)
        For i As Integer = nhom.Count - 1 To 0 Step -1
            Dim g As Integer = nhom(i)
            If g = 0 Then Continue For
            Dim du As Boolean = i < nhom.Count - 1
            Dim tram As Integer = g \ 100, chuc As Integer = (g \ 10) Mod 10, dv As Integer = g Mod 10
            Dim doc As New List(Of String)
            If du OrElse tram > 0 Then doc.Add(chu(tram) & " trăm")
            If chuc = 0 Then
                If dv > 0 AndAlso (du OrElse tram > 0) Then doc.Add("linh")
            ElseIf chuc = 1 Then
                doc.Add("mười")
            Else
                doc.Add(chu(chuc) & " mươi")
            End If
            If dv = 1 AndAlso chuc > 1 Then
                doc.Add("mốt")
            ElseIf dv = 5 AndAlso chuc > 0 Then
                doc.Add("lăm")
            ElseIf dv > 0 Then
                doc.Add(chu(dv))
            End If
            kq.Add(String.Join(" ", doc) & hang(Math.Min(i, 3)))
        Next
        Dim s As String = String.Join(" ", kq) & " đồng"
        Return Char.ToUpper(s(0)) & s.Substring(1)
    End Function
End Class
