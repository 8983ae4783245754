' Stand-in for DevExpress reporting: the chart control of reports. The reports give it no series,
' so it prints as its frame only.

Namespace DevExpress.XtraCharts

    Public Class Series
    End Class

End Namespace

Namespace DevExpress.XtraReports.UI

    Public Class XRChart
        Inherits XRControl

        Public Property SeriesSerializable As DevExpress.XtraCharts.Series() = New DevExpress.XtraCharts.Series() {}

        Friend Overrides Sub Render(ByVal run As ReportRun, ByVal bounds As RectangleF, ByVal chunk As BandChunk)
            Dim item As PageItem = run.NewItem(Me, PageItemKind.Text, bounds)
            item.Text = ""
            chunk.Items.Add(item)
        End Sub
    End Class

End Namespace
