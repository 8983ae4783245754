''' <summary>
''' Prints the back side of student cards by splitting the rows of one DataView between two
''' subreports. The constructor stores the view and a signing-date text. Each subreport's
''' BeforePrint handler copies its share of rows into a new DataTable of string columns, renaming
''' Dia_chi_tt to Ho_khau and Chuyen_nganh to Nganh_hoc. It then hands that table to the subreport.
''' The right subreport gets the first ceil(n/2) rows and the left one the rest, so every row
''' appears exactly once.
''' </summary>
Public Class rptTheSinhVien_MatSau
    ''' <summary>
    ''' Read by both BeforePrint handlers; the same view is also this report's own DataSource.
    ''' </summary>
    Dim dvSub As DataView
    Dim ngayKy As String
    Public Sub New(ByVal dv As DataView)
        InitializeComponent()
        dvSub = dv
        Me.DataSource = dv

        ' Built once from the local clock when the report is constructed, so printing later still
        ' shows the construction day as day, month and year text.
        ngayKy = "Ngày " & DateTime.Now.Day & " tháng " & DateTime.Now.Month & " năm " & DateTime.Now.Year
    End Sub
    Private Sub XrSubreport1_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles XrSubreport1.BeforePrint
        ' The subreport's ReportSource must already be a rptTheSinhVien_SubLeft_MatSau, or
        ' DirectCast throws InvalidCastException.
        Dim rpt = DirectCast(XrSubreport1.ReportSource, rptTheSinhVien_SubLeft_MatSau)
        ' Every column is String, so the formatted date text fits. Cells that are never assigned
        ' stay DBNull.
        Dim dt As New DataTable()
        dt.Columns.Add("Ho_ten", GetType(String))
        dt.Columns.Add("Ngay_sinh", GetType(String))
        dt.Columns.Add("Ten_lop", GetType(String))
        dt.Columns.Add("Nien_khoa", GetType(String))
        dt.Columns.Add("Ho_khau", GetType(String))
        dt.Columns.Add("Nganh_hoc", GetType(String))
        dt.Columns.Add("Ma_sv", GetType(String))

        Dim dr As DataRow
        Dim iRowCount As Int32 = 0

        Dim n As Int32 = dvSub.Count
        If n Mod 2 = 0 Then
            ' The tiny offset pushes an exact .5 past the midpoint, so Math.Round's default
            ' round-half-to-even cannot round down. For example, n = 5 gives 2.50000001, which
            ' rounds to 3, and n = 4 gives 2.00000001, which rounds to 2; the result is ceil(n/2).
            iRowCount = CInt(Math.Round((n / 2) + 0.00000001, 0))
        Else
            iRowCount = CInt(Math.Round((n / 2) + 0.00000001, 0))

        End If

        If dvSub.Count > 0 Then
            ' The left subreport takes the second half, from index iRowCount to the end. For n = 5
            ' that is rows 3 and 4; for n = 1 it gets no rows.
            For iCount As Int32 = iRowCount To n - 1
                dr = dt.NewRow()

                dr.Item("Ho_ten") = dvSub.Item(iCount).Item("Ho_ten").ToString()
                ' A source value whose string form is empty, including DBNull, leaves the target
                ' cell DBNull instead of storing text.
                If dvSub.Item(iCount).Item("Ngay_sinh").ToString() <> "" Then
                    dr.Item("Ngay_sinh") = Format(dvSub.Item(iCount).Item("Ngay_sinh"), "dd/MM/yyyy")
                End If
                If dvSub.Item(iCount).Item("Ten_lop").ToString() <> "" Then
                    dr.Item("Ten_lop") = dvSub.Item(iCount).Item("Ten_lop").ToString()
                End If
                If dvSub.Item(iCount).Item("Nien_khoa").ToString() <> "" Then
                    dr.Item("Nien_khoa") = dvSub.Item(iCount).Item("Nien_khoa")
                End If
                If dvSub.Item(iCount).Item("Dia_chi_tt").ToString() <> "" Then
                    dr.Item("Ho_khau") = dvSub.Item(iCount).Item("Dia_chi_tt")
                End If
                If dvSub.Item(iCount).Item("Chuyen_nganh").ToString() <> "" Then
                    dr.Item("Nganh_hoc") = dvSub.Item(iCount).Item("Chuyen_nganh")
                End If
                If dvSub.Item(iCount).Item("Ma_sv").ToString() <> "" Then
                    dr.Item("Ma_sv") = dvSub.Item(iCount).Item("Ma_sv")
                End If
                dt.Rows.Add(dr)

            Next
        End If
        ' The data source is set before Binding is called, and the signing date is passed in last.
        rpt.DataSource = dt.DefaultView
        rpt.Binding()
        rpt.setNgayKi(ngayKy)
    End Sub

    Private Sub XrSubreport2_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles XrSubreport2.BeforePrint
        ' The subreport's ReportSource must be a rptTheSinhVien_SubRight_MatSau for this cast to
        ' succeed.
        Dim rpt = DirectCast(XrSubreport2.ReportSource, rptTheSinhVien_SubRight_MatSau)
        Dim dt As New DataTable()
        dt.Columns.Add("Ho_ten", GetType(String))
        dt.Columns.Add("Ngay_sinh", GetType(String))
        dt.Columns.Add("Ten_lop", GetType(String))
        dt.Columns.Add("Nien_khoa", GetType(String))
        dt.Columns.Add("Ho_khau", GetType(String))
        dt.Columns.Add("Nganh_hoc", GetType(String))
        dt.Columns.Add("Ma_sv", GetType(String))

        Dim dr As DataRow
        Dim iRowCount As Int32 = 0

        Dim n As Int32 = dvSub.Count
        If n Mod 2 = 0 Then
            iRowCount = CInt(Math.Round((n / 2) + 0.00000001, 0))
        Else
            iRowCount = CInt(Math.Round((n / 2) + 0.00000001, 0))

        End If

        ' With an empty view, no rows are copied, and the subreport still receives a table that
        ' has the columns but no rows.
        If dvSub.Count > 0 Then
            ' The right subreport takes indices 0 to iRowCount - 1, the larger half when n is odd.
            ' For n = 5 that is rows 0 to 2.
            For iCount As Int32 = 0 To iRowCount - 1
                dr = dt.NewRow()

                dr.Item("Ho_ten") = dvSub.Item(iCount).Item("Ho_ten").ToString()
                If dvSub.Item(iCount).Item("Ngay_sinh").ToString() <> "" Then
                    dr.Item("Ngay_sinh") = Format(dvSub.Item(iCount).Item("Ngay_sinh"), "dd/MM/yyyy")
                End If
                If dvSub.Item(iCount).Item("Ten_lop").ToString() <> "" Then
                    dr.Item("Ten_lop") = dvSub.Item(iCount).Item("Ten_lop").ToString()
                End If
                If dvSub.Item(iCount).Item("Nien_khoa").ToString() <> "" Then
                    dr.Item("Nien_khoa") = dvSub.Item(iCount).Item("Nien_khoa")
                End If
                If dvSub.Item(iCount).Item("Dia_chi_tt").ToString() <> "" Then
                    dr.Item("Ho_khau") = dvSub.Item(iCount).Item("Dia_chi_tt")
                End If
                If dvSub.Item(iCount).Item("Chuyen_nganh").ToString() <> "" Then
                    dr.Item("Nganh_hoc") = dvSub.Item(iCount).Item("Chuyen_nganh")
                End If
                If dvSub.Item(iCount).Item("Ma_sv").ToString() <> "" Then
                    dr.Item("Ma_sv") = dvSub.Item(iCount).Item("Ma_sv")
                End If
                dt.Rows.Add(dr)

            Next
        End If
        rpt.DataSource = dt.DefaultView
        rpt.Binding()
        rpt.setNgayKi(ngayKy)
    End Sub
End Class
