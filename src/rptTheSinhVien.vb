' Splits a DataTable's rows round-robin into five tables of the same schema and gives each to its
' own subreport just before that subreport prints. The constructor fills the five partitions and
' gives each subreport control a new rptTheSinhVienSub. Each BeforePrint handler then assigns the
' matching partition and calls Binding. The main report keeps the full table as its data source.
Imports DevExpress.XtraReports
Imports DevExpress.XtraReports.UI

Public Class rptTheSinhVien
    Public Sub New(ByVal dt As DataTable)
        MyBase.New()
        InitializeComponent()
        ' Clone copies only the schema, so ImportRow can add rows whose columns match.
        dtSub1 = dt.Clone
        dtSub2 = dt.Clone
        dtSub3 = dt.Clone
        dtSub4 = dt.Clone
        dtSub5 = dt.Clone
        Me.DataSource = dt
        ' With 12 rows, dtSub1 gets indices 0, 5 and 10, dtSub2 gets 1, 6 and 11, and dtSub3 to
        ' dtSub5 get two each; an empty table leaves all five empty.
        For i = 0 To dt.Rows.Count - 1
            If (i + 1) Mod 5 = 1 Then
                dtSub1.ImportRow(dt.Rows(i))
            ElseIf (i + 1) Mod 5 = 2 Then
                dtSub2.ImportRow(dt.Rows(i))
            ElseIf (i + 1) Mod 5 = 3 Then
                dtSub3.ImportRow(dt.Rows(i))
            ElseIf (i + 1) Mod 5 = 4 Then
                dtSub4.ImportRow(dt.Rows(i))
            ElseIf (i + 1) Mod 5 = 0 Then
                dtSub5.ImportRow(dt.Rows(i))
            End If
        Next

        ' Each control needs a separate instance so that each can hold a different DataSource.
        XrSubreport1.ReportSource = New rptTheSinhVienSub()
        XrSubreport2.ReportSource = New rptTheSinhVienSub()
        XrSubreport3.ReportSource = New rptTheSinhVienSub()
        XrSubreport4.ReportSource = New rptTheSinhVienSub()
        XrSubreport5.ReportSource = New rptTheSinhVienSub()

    End Sub

    ''' <summary>
    ''' These empty tables are replaced by the clones in the constructor.
    ''' </summary>
    Private dtSub1 As DataTable = New DataTable()
    Private dtSub2 As DataTable = New DataTable()
    Private dtSub3 As DataTable = New DataTable()
    Private dtSub4 As DataTable = New DataTable()
    Private dtSub5 As DataTable = New DataTable()
    ''' <summary>
    ''' The cast relies on the constructor having set ReportSource to rptTheSinhVienSub.
    ''' </summary>
    Private Sub XrSubreport1_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles XrSubreport1.BeforePrint
        Dim sr As rptTheSinhVienSub = CType(XrSubreport1.ReportSource, rptTheSinhVienSub)
        sr.DataSource = dtSub1
        sr.Binding()
    End Sub

    ''' <summary>
    ''' Same pattern as XrSubreport1, with the second partition.
    ''' </summary>
    Private Sub XrSubreport2_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles XrSubreport2.BeforePrint
        Dim sr As rptTheSinhVienSub = CType(XrSubreport2.ReportSource, rptTheSinhVienSub)
        sr.DataSource = dtSub2
        sr.Binding()
    End Sub

    Private Sub XrSubreport3_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles XrSubreport3.BeforePrint
        Dim sr As rptTheSinhVienSub = CType(XrSubreport3.ReportSource, rptTheSinhVienSub)
        sr.DataSource = dtSub3
        sr.Binding()
    End Sub
    Private Sub XrSubreport4_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles XrSubreport4.BeforePrint
        Dim sr As rptTheSinhVienSub = CType(XrSubreport4.ReportSource, rptTheSinhVienSub)
        sr.DataSource = dtSub4
        sr.Binding()
    End Sub

    ''' <summary>
    ''' Gets rows 5, 10, 15 and so on, counting from one.
    ''' </summary>
    Private Sub XrSubreport5_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles XrSubreport5.BeforePrint
        Dim sr As rptTheSinhVienSub = CType(XrSubreport5.ReportSource, rptTheSinhVienSub)
        sr.DataSource = dtSub5
        sr.Binding()
    End Sub
End Class
