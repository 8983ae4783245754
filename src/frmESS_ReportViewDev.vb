''' <summary>
''' Shows a list as a plain table of all its columns in the print preview, under the non-empty
''' titles among the twelve given (same layout as frmESS_ReportView).
''' </summary>
Public Class frmESS_ReportViewDev

    Public Sub New(ByVal reportName As String, ByVal data As DataView,
                   ByVal tieuDe1 As String, ByVal tieuDe2 As String, ByVal tieuDe3 As String, ByVal tieuDe4 As String,
                   ByVal tieuDe5 As String, ByVal tieuDe6 As String, ByVal tieuDe7 As String, ByVal tieuDe8 As String,
                   ByVal tieuDe9 As String, ByVal tieuDe10 As String, ByVal tieuDe11 As String, ByVal tieuDe12 As String)
        InitializeComponent()
        Me.Report = frmESS_ReportView.BuildTableReport(reportName, data, New String() {tieuDe1, tieuDe2, tieuDe3, tieuDe4, tieuDe5, tieuDe6, tieuDe7, tieuDe8, tieuDe9, tieuDe10, tieuDe11, tieuDe12})
    End Sub
End Class
