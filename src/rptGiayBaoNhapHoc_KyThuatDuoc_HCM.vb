' Fills a printed admission notice for a set of students. The constructor sets the header labels,
' signing date, fixed document list and enrolment year text, then adds a Khoan_nop column to the
' table behind the given view, looking up one fee entry per row by Nganh_tuyen_sinh and ID_he.
' That table's default view becomes the report's DataSource, and only then is Binding called to
' attach labels to its columns. XrLabel13_BeforePrint finally wraps the bound Ngay_nhap_hoc value
' in a sentence at print time.
Imports ESS.Library
Imports ESS.Catalogue
Imports ESS.Entity
Imports ESS.Machine

Imports ESS.BLL.BLL

Public Class rptGiayBaoNhapHoc_KyThuatDuoc_HCM
    ''' <summary>
    ''' dv, dtGiayTo and dtKhoanNop are dereferenced below, so callers must pass all three despite
    ''' the Nothing defaults.
    ''' </summary>
    Public Sub New(ByVal ID_he As Integer, Optional ByVal dv As DataView = Nothing, Optional ByVal dtGiayTo As DataTable = Nothing, Optional ByVal dtKhoanNop As DataTable = Nothing, _
                   Optional ByVal Hoc_phi As String = "", Optional ByVal Ngay_nhap_hoc As String = "", Optional ByVal Ten_he As String = "")
        Me.InitializeComponent()
        Me.Ten_he.Text = Ten_he.ToString()
        Me.Khoan_nop_nhap_hoc.Text = Hoc_phi.ToString()
        Me.XrLabel1.Text = gTieu_de_ten_bo
        Me.XrLabel2.Text = gTieu_de_ten_truong
        Dim objBLL As New DanhMuc_BLL
        ' Day and month are zero-padded and the year is not, so 5 March 2024 gives "ngày 05 tháng
        ' 03 năm 2024".
        Me.Tieu_de_noi_ky.Text = gTieu_de_noi_ki + ", ngày " & IIf(System.DateTime.Now.Day < 10, "0" + System.DateTime.Now.Day.ToString(), System.DateTime.Now.Day.ToString()) & " tháng " & IIf(System.DateTime.Now.Month < 10, "0" + System.DateTime.Now.Month.ToString(), System.DateTime.Now.Month.ToString()) & " năm " & System.DateTime.Now.Year
        Dim text As String = ""
        For i As Integer = 0 To dtGiayTo.Rows.Count - 1
            If i = 0 Then
                text = (i + 1).ToString() + ".  " + text + dtGiayTo.Rows(i)("Ten_giay_to").ToString + vbNewLine
            Else
                text += (i + 1).ToString() + ".  " + dtGiayTo.Rows(i)("Ten_giay_to").ToString + vbNewLine
            End If
        Next

        ' This fixed four-item list is what the label shows, regardless of dtGiayTo.
        Me.Giay_to_nhap_hoc.Text = "1.Giấy báo nhập học." + vbNewLine + _
                                   "2.Học bạ bản chính; Bằng tốt nghiệp THPT; BTVH; Chứng nhận tốt nghiệp tạm thời (để đối chiếu)." + vbNewLine + _
                                   "3.Chuyển sinh hoạt Đảng ; chuyển sinh hoạt Đoàn (nếu có)." + vbNewLine + _
                                   "4.Nếu là đối tượng được miễn; giảm học phí. Nộp đầy đủ hồ sơ đối tượng được hưởng đúng theo quy định."

        Dim text1 As String = ""

        ' Each fee name goes on its own line, in table row order.
        For i As Integer = 0 To dtKhoanNop.Rows.Count - 1
            text1 += dtKhoanNop.Rows(i)("Ten_khoan_nop").ToString + vbNewLine
        Next

        ' From September onward the notice names the next year, so October 2024 gives 2025 and
        ' August 2024 gives 2024.
        If Date.Today.Month >= 9 Then
            Me.XrLabel7.Text = "     Căn cứ quyết quả xét tuyển năm học " + (Date.Today.Year + 1).ToString + " của Hội đồng tuyển sinh Học viện Mẫu"
        Else
            Me.XrLabel7.Text = "     Căn cứ quyết quả xét tuyển năm học " + Date.Today.Year.ToString + " của Hội đồng tuyển sinh Học viện Mẫu"
        End If
        Dim data_text As DataTable = objBLL.DanhMuc_Load("SELECT SUBSTRING((SELECT TOP 1 Ten_lop FROM STU_Lop WHERE ID_he=9 AND Nien_khoa='2013-2015'),1,3)")


        Me.Khoan_nop_nhap_hoc.Text = text1.ToString()

        Dim tbl As DataTable = dv.Table

        ' Adding a column that already exists throws, and the exception is ignored, so a table
        ' prepared earlier can be passed again.
        Try
            tbl.Columns.Add(New DataColumn("Khoan_nop", GetType(System.String)))
        Catch ex As Exception
        End Try
        For r As Integer = 0 To tbl.Rows.Count - 1
            Dim nganhTuyenSinh As String = ""
            ' If the row has no Nganh_tuyen_sinh column, the lookup below runs with an empty
            ' string.
            Try
                nganhTuyenSinh = tbl.Rows(r)("Nganh_tuyen_sinh").ToString()
            Catch ex As Exception

            End Try
            Dim Gia_triKN As String = ""
            ' Single quotes are doubled before the value is placed in the N'...' literal.
            Dim dt1 As DataTable = UDB.SelectTable("Select Ten_khoan_nop FROM STU_KhoanNop_NhapHoc WHERE Nganh_tuyen_sinh = N'" + nganhTuyenSinh.Replace("'", "''") + "' AND ID_he=" & ID_he)
            ' Only the first cell of the first match is kept, and no match leaves an empty string.
            If dt1.Rows.Count > 0 Then
                Gia_triKN = dt1.Rows(0).Item(0).ToString()
            End If
            tbl.Rows(r)("Khoan_nop") = Gia_triKN
        Next
        Me.DataSource = tbl.DefaultView
        Binding()
    End Sub
    ''' <summary>
    ''' The bindings name columns of the current DataSource, so this must run after it is set, as
    ''' the constructor does.
    ''' </summary>
    Public Sub Binding()
        Me.Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        Me.Ngay_sinh.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Me.Ten_nganh.DataBindings.Add("Text", Me.DataSource, "Chuyen_nganh")
        SBD.DataBindings.Add("Text", Me.DataSource, "Ma_ho_so1")
        Me.Khoan_nop_nhap_hoc.DataBindings.Add("Text", Me.DataSource, "Khoan_nop")
        XrLabel13.DataBindings.Add("Text", DataSource, "Ngay_nhap_hoc")
        Me.Tieu_de_noi_ky.DataBindings.Add("Text", Me.DataSource, "Ngay_ky")
        Ten_he.DataBindings.Add("Text", DataSource, "Ten_he")
    End Sub
    Private Sub XrLabel13_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles XrLabel13.BeforePrint
        ' The bound Ngay_nhap_hoc value is already in the label's text when this runs, so the
        ' sentence is built around it.
        XrLabel13.Text = "Thí sinh làm thủ tục nhập học từ ngày nhận được giấy báo đến hết ngày " + XrLabel13.Text + " tại Học viện Mẫu - Địa chỉ: 1 Đường Mẫu, Quận Mẫu"
    End Sub
End Class
