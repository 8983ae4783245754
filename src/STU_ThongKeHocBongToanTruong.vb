''' <summary>
''' Builds a report over a DataView of per-faculty rows. The constructor fills the header labels
''' from global values, the current user's name and today's date, then Binding ties each cell to a
''' column. As summary rows advance, two handlers add So_luong into PTong and Tong into pHB. The
''' ratio cell reads both totals just before it prints. The counters are never reset, so they count
''' from zero only once per instance.
''' </summary>
Public Class STU_ThongKeHocBongToanTruong
    ''' <summary>
    ''' Running sum of So_luong over summarized rows; it is the ratio's denominator.
    ''' </summary>
    Dim PTong As Int32 = 0
    ''' <summary>
    ''' Running sum of Tong; it is the ratio's numerator.
    ''' </summary>
    Dim pHB As Int32 = 0
    Public Sub New(ByVal dv As DataView, Optional ByVal tieuDe As String = "", Optional ByVal mHocKyNamHoc As String = "")
        InitializeComponent()
        Me.DataSource = dv
        Me.Tieu_de_ten_bo.Text = gTieu_de_ten_bo.ToUpper
        Me.Tieu_de_ten_truong.Text = gTieu_de_ten_truong.ToUpper
        Me.nguoi_ky4.Text = gobjUser.FullName.ToUpper
        '***** Total row count *****
        Me.XS.Text = "Tổng số: " & dv.Count
        'Set reporting date.
        Me.tableCell2.Text = gTieu_de_noi_ki & ", ngày " & DateTime.Now.Day.ToString & " tháng " & DateTime.Now.Month.ToString & " năm " & DateTime.Now.Year

        Me.XrLabel3.Text = "− Căn cứ vào bảng tổng hợp rèn luyện từng Khoa." & vbCrLf & _
                           "Phòng công tác HSSV tổng hợp kết quả rèn luyện HSSV theo từng khoa -  " & mHocKyNamHoc & " trình hội đồng xét rèn luyện như sau:"
        Me.HocKy_NamHoc.Text = mHocKyNamHoc
        Me.Tieu_de_bao_cao.Text = tieuDe
        ' Runs last because every binding reads Me.DataSource, which must already hold dv.
        Binding()
    End Sub
    Public Sub Binding()
        Ten_khoa.DataBindings.Add("Text", Me.DataSource, "Ten_khoa")
        So_luong.DataBindings.Add("Text", Me.DataSource, "So_luong")
        Gioi.DataBindings.Add("Text", Me.DataSource, "Gioi")
        XS.DataBindings.Add("Text", Me.DataSource, "XS")
        Tong_khoa.DataBindings.Add("Text", Me.DataSource, "Tong")
        Ty_le.DataBindings.Add("Text", Me.DataSource, "Ty_le")
        Kha.DataBindings.Add("Text", Me.DataSource, "Kha")


        ' Summary cells (S prefix) bind the same columns as the detail cells above.
        SSo_luong.DataBindings.Add("Text", Me.DataSource, "So_luong")
        SGioi.DataBindings.Add("Text", Me.DataSource, "Gioi")
        SXS.DataBindings.Add("Text", Me.DataSource, "XS")
        STong_truong.DataBindings.Add("Text", Me.DataSource, "Tong")
        STy_le.DataBindings.Add("Text", Me.DataSource, "Tong")
        SKha.DataBindings.Add("Text", Me.DataSource, "Kha")


    End Sub

    Private Sub SSo_luong_SummaryRowChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SSo_luong.SummaryRowChanged
        ' Parse throws if the current value is empty or not an integer.
        PTong += Int32.Parse(Me.GetCurrentColumnValue("So_luong"))
    End Sub

    Private Sub STong_truong_SummaryRowChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles STong_truong.SummaryRowChanged
        pHB += Int32.Parse(Me.GetCurrentColumnValue("Tong"))
    End Sub

    Private Sub STy_le_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles STy_le.BeforePrint
        ' Share of awarded students over all students, from the totals the summary handlers built.
        ' For example, pHB 45 and PTong 300 give 0.15, shown as 15. With no summed rows PTong
        ' stays 0 and the cell is left blank.
        If PTong = 0 Then
            STy_le.Text = ""
        Else
            ' Rounding to four places before scaling keeps two decimals, e.g. 1/3 gives 0.3333,
            ' shown as 33.33.
            STy_le.Text = Math.Round(pHB / PTong, 4, MidpointRounding.AwayFromZero) * 100
        End If
    End Sub
End Class
