' DevExpress report that prints an admission notice for the applicant data it is given. The
' constructor stores two time strings, sets the data source, binds labels to its fields and stamps
' today's date as the signing date. Each of the two subreports gets its data bound just before it
' prints, and the first loads every row of STU_LoaiGiayTo.
Imports DevExpress.XtraReports.UI
Imports ESS.Machine
Public Class rptSTUDENT_GoiNhapHoc
    Dim mTime_nhap As String = ""
    Dim mTime_het_han As String = ""

    Public Sub New(ByVal Time_nhap As String, ByVal Time_het_han As String, Optional ByVal data As Object = Nothing)
        MyBase.New()
        mTime_het_han = Time_het_han
        mTime_nhap = Time_nhap
        Me.InitializeComponent()
        Me.DataSource = data
        ' This must follow the DataSource assignment, because each binding takes Me.DataSource as
        ' it stands when added.
        binding()

        ' Parts are not zero-padded, so day 5 of month 3 prints as "ngày 5 tháng 3".
        Tieu_de_ngay_ky.Text = ", ngày " & System.DateTime.Now.Day.ToString & " tháng " & System.DateTime.Now.Month.ToString & " năm " & System.DateTime.Now.Year.ToString
    End Sub

    Private Sub XrSubreport1_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles XrSubreport1.BeforePrint
        ' This runs on each print of the subreport and queries the table afresh.
        Dim dt1 As DataTable = UDB.SelectTable("Select * from STU_LoaiGiayTo")
        Dim rp As rptGoiNhapHoc_GiayTo = CType(XrSubreport1.ReportSource, rptGoiNhapHoc_GiayTo)
        rp.DataSource = dt1
        rp.binding()
    End Sub
    Private Sub XrSubreport2_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles XrSubreport2.BeforePrint
        Dim rp As rptGoiNhapHoc_Tien = CType(XrSubreport2.ReportSource, rptGoiNhapHoc_Tien)
        rp.binding()
    End Sub

    Public Sub binding()
        Nam_TS.DataBindings.Add("Text", Me.DataSource, "Nam_nhap_hoc")
        Nam_TS1.DataBindings.Add("Text", Me.DataSource, "Nam_nhap_hoc")
        Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        Ho_khau_tt.DataBindings.Add("Text", Me.DataSource, "Ho_khau_tt")
        ' The birth date is formatted as day/month/four-digit year.
        Ngay_sinh.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Trung_tuyen_vao.DataBindings.Add("Text", Me.DataSource, "Trung_tuyen_vao")
        Ten_nghe.DataBindings.Add("Text", Me.DataSource, "Ten_nghe")
        Ma_HS.DataBindings.Add("Text", Me.DataSource, "Ma_ho_so")
        Time_het_han.Text = mTime_het_han
        Time_nhap.Text = mTime_nhap
    End Sub
End Class
