''' <summary>
''' Admission-letter report that binds one DataTable's name, file code, birth date, address and date
''' fields to labels, then fills a rich-text sentence with each row's major as it prints.
''' </summary>
Public Class rptGoiNhapHoc_HY_TrungCap

    Sub New(ByVal dt As DataTable)

        ' This call is required by the Report Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.DataSource = dt
        Binding(dt)
    End Sub

    Public Sub Binding(ByVal dt As DataTable)
        Me.DataSource = dt
        Ngay_thang_nam.DataBindings.Add("Text", Me.DataSource, "Ngay_thang_nam")
        Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        Ma_ho_so.DataBindings.Add("Text", Me.DataSource, "Ma_ho_so")
        ' Birth date prints as day/month/year, for example 05/09/2008.
        Ngay_sinh.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Dia_chi_tt.DataBindings.Add("Text", Me.DataSource, "Dia_chi_tt")
    End Sub

    Private Sub XrRichText2_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles XrRichText2.BeforePrint
        Try
            ' If the column is missing or null, CStr throws, the catch ignores it, and the rich
            ' text keeps its designer content.
            Dim chuyen_nganh As String = CStr(Me.GetCurrentColumnValue("Chuyen_nganh"))
            ' The major is inserted in bold into a fixed admission sentence at 18px.
            XrRichText2.Html = "<a style='font-size: 18px'>Đã trúng tuyển và Học viện Ánh Dương hệ <b>Trung học phổ thông</b> và hệ chính quy trung cấp nghề <b>" & chuyen_nganh & "<b/></a>"
        Catch ex As Exception

        End Try
    End Sub
End Class
