' Builds a report over the caller's DataTable: it sets a school-year title, adds a numbered
' So_ho_so column, binds the labels and groups rows by Trinh_do.
Imports ESS.Library.CommonLib

Public Class rpt_DanhSachHeBoTucNghe
    Public Sub New(dt As DataTable)
        MyBase.New()
        Call InitializeComponent()
        Me.DataSource = dt
        ' The title spans the current year and the next, so year Y shows "Y - Y+1".
        Tieu_de_nam_hoc.Text = "NĂM HỌC " & DateTime.Now.Year.ToString & " - " & CStr(CDbl(DateTime.Now.Year.ToString) + 1)
        ' This changes the caller's table, which must not already have a So_ho_so column.
        dt.Columns.Add("So_ho_so", GetType(String))
        For Each row As DataRow In dt.Rows
            ' Row index i gets i+1 padded to three digits, then a slash and the current year, so
            ' row 0 gets "001/" and the year.
            For i As Integer = 0 To dt.Rows.Count - 1
                dt.Rows(i).Item("So_ho_so") = Format(i + 1, "000") & "/" & DateTime.Now.Year.ToString
            Next
        Next
        ' Binding comes after the column is filled, since So_ho_so binds to it.
        Binding()
        Me.GroupHeader1.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("Trinh_do"))

    End Sub
    Public Sub Binding()
        So_ho_so.DataBindings.Add("Text", Me.DataSource, "So_ho_so")
        Ho_dem.DataBindings.Add("Text", Me.DataSource, "Ho_dem")
        Ten.DataBindings.Add("Text", Me.DataSource, "Ten")
        Nam_sinh.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Que_quan.DataBindings.Add("Text", Me.DataSource, "Dia_chi_tt")
        Gioi_tinh.DataBindings.Add("Text", Me.DataSource, "Gioi_tinh")
        Dan_toc.DataBindings.Add("Text", Me.DataSource, "Dan_toc")
        Tinh_tt.DataBindings.Add("Text", Me.DataSource, "Ten_tinh")
        Ten_lop.DataBindings.Add("Text", Me.DataSource, "Ten_lop")
        Gruop_lop.DataBindings.Add("Text", Me.DataSource, "Trinh_do")

    End Sub

End Class
