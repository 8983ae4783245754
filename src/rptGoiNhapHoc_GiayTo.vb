' DevExpress report that lists document names from its data source, with each detail row numbered
' by a counter the report-level BeforePrint handler resets.
Imports DevExpress.XtraReports.UI

Public Class rptGoiNhapHoc_GiayTo
    Dim i As Integer = 0
#Region " Member variables "

#End Region
#Region " Constructor "

    Public Sub New()
        InitializeComponent()
    End Sub

#End Region
#Region " Class methods "

    Public Sub binding()
        ' Captures whatever DataSource is set when this runs, so assign the data source before
        ' calling it.
        Ten_giay_to.DataBindings.Add("Text", Me.DataSource, "Ten_giay_to")
    End Sub


#End Region
#Region " Report Event handlers "
    Private Sub Detail_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        ' Numbers each printed detail row 1), 2) and so on; the count restarts with each rendering.
        i = i + 1
        Id_loai_giay_to.Text = i.ToString & ") "
    End Sub

    Private Sub rptGoiNhapHoc_GiayTo_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        ' Fires before any detail row prints.
        i = 0
    End Sub


#End Region

End Class
