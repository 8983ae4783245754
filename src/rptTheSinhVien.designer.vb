<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class rptTheSinhVien
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the ReportDesigner
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the ReportDesigner
    'It can be modified using the ReportDesigner.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrSubreport5 = New DevExpress.XtraReports.UI.XRSubreport()
        Me.XrSubreport4 = New DevExpress.XtraReports.UI.XRSubreport()
        Me.XrSubreport3 = New DevExpress.XtraReports.UI.XRSubreport()
        Me.XrSubreport2 = New DevExpress.XtraReports.UI.XRSubreport()
        Me.XrSubreport1 = New DevExpress.XtraReports.UI.XRSubreport()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Dpi = 254.0!
        Me.Detail.HeightF = 0.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'TopMargin
        '
        Me.TopMargin.Dpi = 254.0!
        Me.TopMargin.HeightF = 0.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.Dpi = 254.0!
        Me.BottomMargin.HeightF = 0.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrSubreport5, Me.XrSubreport4, Me.XrSubreport3, Me.XrSubreport2, Me.XrSubreport1})
        Me.ReportHeader.Dpi = 254.0!
        Me.ReportHeader.HeightF = 119.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrSubreport5
        '
        Me.XrSubreport5.Dpi = 254.0!
        Me.XrSubreport5.LocationFloat = New DevExpress.Utils.PointFloat(2339.0!, 25.00001!)
        Me.XrSubreport5.Name = "XrSubreport5"
        Me.XrSubreport5.ReportSource = New DrariRex.rptTheSinhVien_SubRight()
        Me.XrSubreport5.SizeF = New System.Drawing.SizeF(580.0!, 58.42!)
        '
        'XrSubreport4
        '
        Me.XrSubreport4.Dpi = 254.0!
        Me.XrSubreport4.LocationFloat = New DevExpress.Utils.PointFloat(1754.25!, 25.00001!)
        Me.XrSubreport4.Name = "XrSubreport4"
        Me.XrSubreport4.ReportSource = New DrariRex.rptTheSinhVien_SubRight()
        Me.XrSubreport4.SizeF = New System.Drawing.SizeF(580.0!, 58.42!)
        '
        'XrSubreport3
        '
        Me.XrSubreport3.Dpi = 254.0!
        Me.XrSubreport3.LocationFloat = New DevExpress.Utils.PointFloat(1169.5!, 25.00001!)
        Me.XrSubreport3.Name = "XrSubreport3"
        Me.XrSubreport3.ReportSource = New DrariRex.rptTheSinhVien_SubRight()
        Me.XrSubreport3.SizeF = New System.Drawing.SizeF(580.0!, 58.42!)
        '
        'XrSubreport2
        '
        Me.XrSubreport2.Dpi = 254.0!
        Me.XrSubreport2.LocationFloat = New DevExpress.Utils.PointFloat(584.75!, 25.00001!)
        Me.XrSubreport2.Name = "XrSubreport2"
        Me.XrSubreport2.ReportSource = New DrariRex.rptTheSinhVien_SubRight()
        Me.XrSubreport2.SizeF = New System.Drawing.SizeF(580.0!, 58.42!)
        '
        'XrSubreport1
        '
        Me.XrSubreport1.Dpi = 254.0!
        Me.XrSubreport1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 25.00001!)
        Me.XrSubreport1.Name = "XrSubreport1"
        Me.XrSubreport1.ReportSource = New DrariRex.rptTheSinhVien_SubLeft()
        Me.XrSubreport1.SizeF = New System.Drawing.SizeF(580.0!, 58.42!)
        '
        'rptTheSinhVien
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader})
        Me.Dpi = 254.0!
        Me.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(24, 26, 0, 0)
        Me.PageHeight = 2100
        Me.PageWidth = 2970
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.SnapGridSize = 31.75!
        Me.Version = "15.1"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents XrSubreport2 As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents XrSubreport1 As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrSubreport3 As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents XrSubreport5 As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents XrSubreport4 As DevExpress.XtraReports.UI.XRSubreport
End Class
