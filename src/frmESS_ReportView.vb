Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting

''' <summary>
''' Shows a list as a plain table of all its columns under the given titles, in the print
''' preview. The report name only names the window and the printed files.
''' </summary>
Public Class frmESS_ReportView

    Public Overloads Function ShowDialog(ByVal reportName As String, ByVal data As DataTable, ByVal tieuDe1 As String, ByVal tieuDe2 As String, ByVal tieuDe3 As String, ByVal tieuDe4 As String) As DialogResult
        Me.Report = BuildTableReport(reportName, data.DefaultView, New String() {tieuDe1, tieuDe2, tieuDe3, tieuDe4})
        Return MyBase.ShowDialog()
    End Function

    ''' <summary>
    ''' Builds the table report: the non-empty titles centred at the top, a header row with the
    ''' column names on every page and one bordered row per data row. Dates print as dd/MM/yyyy;
    ''' more than six columns turn the page to landscape.
    ''' </summary>
    Friend Shared Function BuildTableReport(ByVal reportName As String, ByVal data As DataView, ByVal titles As String()) As XtraReport
        Dim rpt As New XtraReport()
        rpt.Name = reportName
        rpt.DataSource = data
        rpt.PaperKind = System.Drawing.Printing.PaperKind.A4
        rpt.Landscape = data.Table.Columns.Count > 6
        rpt.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        rpt.Font = New Font("Times New Roman", 10.0!)
        Dim width As Single = If(rpt.Landscape, 1169, 827) - 80

        Dim header As New ReportHeaderBand()
        Dim y As Single = 0
        For Each t As String In titles
            If String.IsNullOrEmpty(t) Then Continue For
            Dim lbl As New XRLabel()
            lbl.Text = t
            lbl.Font = New Font("Times New Roman", 13.0!, FontStyle.Bold)
            lbl.TextAlignment = TextAlignment.MiddleCenter
            lbl.LocationFloat = New DevExpress.Utils.PointFloat(0, y)
            lbl.SizeF = New SizeF(width, 28)
            header.Controls.Add(lbl)
            y += 28
        Next
        header.HeightF = If(y > 0, y + 12, 0)

        Dim pageHeader As New PageHeaderBand()
        pageHeader.HeightF = 30
        Dim detail As New DetailBand()
        detail.HeightF = 25
        Dim headRow As New XRTableRow()
        Dim dataRow As New XRTableRow()
        For Each col As DataColumn In data.Table.Columns
            Dim headCell As New XRTableCell()
            headCell.Text = col.ColumnName
            headCell.Font = New Font("Times New Roman", 10.0!, FontStyle.Bold)
            headCell.TextAlignment = TextAlignment.MiddleCenter
            headRow.Cells.Add(headCell)
            Dim cell As New XRTableCell()
            cell.Padding = New PaddingInfo(3, 3, 0, 0, 100.0!)
            cell.TextAlignment = TextAlignment.MiddleLeft
            If col.DataType Is GetType(DateTime) Then
                cell.DataBindings.Add("Text", data, col.ColumnName, "{0:dd/MM/yyyy}")
            Else
                cell.DataBindings.Add("Text", data, col.ColumnName)
            End If
            dataRow.Cells.Add(cell)
        Next
        pageHeader.Controls.Add(NewTable(headRow, width, 30))
        detail.Controls.Add(NewTable(dataRow, width, 25))

        rpt.Bands.AddRange(New Band() {header, pageHeader, detail})
        Return rpt
    End Function

    Private Shared Function NewTable(ByVal row As XRTableRow, ByVal width As Single, ByVal height As Single) As XRTable
        Dim tbl As New XRTable()
        tbl.Borders = BorderSide.All
        tbl.LocationFloat = New DevExpress.Utils.PointFloat(0, 0)
        tbl.SizeF = New SizeF(width, height)
        tbl.Rows.Add(row)
        Return tbl
    End Function
End Class
