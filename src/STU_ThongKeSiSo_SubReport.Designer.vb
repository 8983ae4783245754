<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class STU_ThongKeSiSo_SubReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim XrSummary7 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary14 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary21 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary28 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary35 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary42 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary49 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary56 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary63 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary4 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary5 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary6 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary8 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary9 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary10 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary11 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary12 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell49 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell50 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell51 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell52 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell53 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell54 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell55 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell56 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell57 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell58 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell59 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell60 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell61 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell62 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell63 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell64 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell65 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell66 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell67 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell68 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ten_khoa = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Khoa_tong = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Khoa_CD = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Khoa_TC = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Khoa_HSSV_Tong = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Khoa_HSSV_Nam = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Khoa_HSSV_Nu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Khoa_CDN_SoLop = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Khoa_CDN_SoHSSV = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Khoa_CDN_Nam = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Khoa_CDN_Nu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Khoa_LTLK_SoLop = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Khoa_LTLK_SoHSSV = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Khoa_LTLK_Nam = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Khoa_LTLK_Nu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Khoa_TC_SoLop = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Khoa_TC_SoHSSV = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Khoa_TC_Nam = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Khoa_TC_nu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        Me.Detail.HeightF = 25.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable3
        '
        Me.XrTable3.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable3.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.XrTable3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.XrTable3.SizeF = New System.Drawing.SizeF(1128.0!, 25.0!)
        Me.XrTable3.StylePriority.UseBorders = False
        Me.XrTable3.StylePriority.UseFont = False
        Me.XrTable3.StylePriority.UsePadding = False
        Me.XrTable3.StylePriority.UseTextAlignment = False
        Me.XrTable3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell49, Me.XrTableCell50, Me.XrTableCell51, Me.XrTableCell52, Me.XrTableCell53, Me.XrTableCell54, Me.XrTableCell55, Me.XrTableCell56, Me.XrTableCell57, Me.XrTableCell58, Me.XrTableCell59, Me.XrTableCell60, Me.XrTableCell61, Me.XrTableCell62, Me.XrTableCell63, Me.XrTableCell64, Me.XrTableCell65, Me.XrTableCell66, Me.XrTableCell67, Me.XrTableCell68})
        Me.XrTableRow3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.StylePriority.UseFont = False
        Me.XrTableRow3.StylePriority.UseTextAlignment = False
        Me.XrTableRow3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableRow3.Weight = 1.0R
        '
        'XrTableCell49
        '
        Me.XrTableCell49.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.XrTableCell49.Name = "XrTableCell49"
        Me.XrTableCell49.StylePriority.UseFont = False
        Me.XrTableCell49.StylePriority.UseTextAlignment = False
        XrSummary7.Func = DevExpress.XtraReports.UI.SummaryFunc.RunningSum
        XrSummary7.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell49.Summary = XrSummary7
        Me.XrTableCell49.Text = "1"
        Me.XrTableCell49.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell49.Weight = 0.20563007347638341R
        '
        'XrTableCell50
        '
        Me.XrTableCell50.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell50.Name = "XrTableCell50"
        Me.XrTableCell50.StylePriority.UseFont = False
        Me.XrTableCell50.StylePriority.UseTextAlignment = False
        Me.XrTableCell50.Text = "TỔNG SỐ"
        Me.XrTableCell50.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell50.Weight = 0.57067645899899293R
        '
        'XrTableCell51
        '
        Me.XrTableCell51.Font = New System.Drawing.Font("Times New Roman", 9.0!)
        Me.XrTableCell51.Name = "XrTableCell51"
        Me.XrTableCell51.StylePriority.UseFont = False
        Me.XrTableCell51.StylePriority.UseTextAlignment = False
        XrSummary14.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell51.Summary = XrSummary14
        Me.XrTableCell51.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell51.Weight = 0.19587595356127221R
        '
        'XrTableCell52
        '
        Me.XrTableCell52.Font = New System.Drawing.Font("Times New Roman", 9.0!)
        Me.XrTableCell52.Name = "XrTableCell52"
        Me.XrTableCell52.StylePriority.UseFont = False
        Me.XrTableCell52.StylePriority.UseTextAlignment = False
        XrSummary21.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell52.Summary = XrSummary21
        Me.XrTableCell52.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell52.Weight = 0.14571903081523319R
        '
        'XrTableCell53
        '
        Me.XrTableCell53.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell53.Name = "XrTableCell53"
        Me.XrTableCell53.StylePriority.UseFont = False
        Me.XrTableCell53.StylePriority.UseTextAlignment = False
        XrSummary28.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell53.Summary = XrSummary28
        Me.XrTableCell53.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell53.Weight = 0.12979216834098611R
        '
        'XrTableCell54
        '
        Me.XrTableCell54.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell54.Name = "XrTableCell54"
        Me.XrTableCell54.StylePriority.UseFont = False
        Me.XrTableCell54.StylePriority.UseTextAlignment = False
        XrSummary35.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell54.Summary = XrSummary35
        Me.XrTableCell54.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell54.Weight = 0.18141869100919256R
        '
        'XrTableCell55
        '
        Me.XrTableCell55.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell55.Multiline = True
        Me.XrTableCell55.Name = "XrTableCell55"
        Me.XrTableCell55.StylePriority.UseFont = False
        Me.XrTableCell55.StylePriority.UseTextAlignment = False
        XrSummary42.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell55.Summary = XrSummary42
        Me.XrTableCell55.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell55.Weight = 0.17115066009738675R
        '
        'XrTableCell56
        '
        Me.XrTableCell56.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell56.Name = "XrTableCell56"
        Me.XrTableCell56.StylePriority.UseFont = False
        Me.XrTableCell56.StylePriority.UseTextAlignment = False
        XrSummary49.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell56.Summary = XrSummary49
        Me.XrTableCell56.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell56.Weight = 0.17548350200252777R
        '
        'XrTableCell57
        '
        Me.XrTableCell57.Font = New System.Drawing.Font("Times New Roman", 9.0!)
        Me.XrTableCell57.Name = "XrTableCell57"
        Me.XrTableCell57.StylePriority.UseFont = False
        Me.XrTableCell57.StylePriority.UseTextAlignment = False
        XrSummary56.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell57.Summary = XrSummary56
        Me.XrTableCell57.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell57.Weight = 0.19510493986120986R
        '
        'XrTableCell58
        '
        Me.XrTableCell58.Font = New System.Drawing.Font("Times New Roman", 9.0!)
        Me.XrTableCell58.Name = "XrTableCell58"
        Me.XrTableCell58.StylePriority.UseFont = False
        Me.XrTableCell58.StylePriority.UseTextAlignment = False
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell58.Summary = XrSummary1
        Me.XrTableCell58.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell58.Weight = 0.23262537416606552R
        '
        'XrTableCell59
        '
        Me.XrTableCell59.Font = New System.Drawing.Font("Times New Roman", 9.0!)
        Me.XrTableCell59.Name = "XrTableCell59"
        Me.XrTableCell59.StylePriority.UseFont = False
        Me.XrTableCell59.StylePriority.UseTextAlignment = False
        XrSummary63.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell59.Summary = XrSummary63
        Me.XrTableCell59.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell59.Weight = 0.21669851169181841R
        '
        'XrTableCell60
        '
        Me.XrTableCell60.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell60.Name = "XrTableCell60"
        Me.XrTableCell60.StylePriority.UseFont = False
        Me.XrTableCell60.StylePriority.UseTextAlignment = False
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell60.Summary = XrSummary2
        Me.XrTableCell60.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell60.Weight = 0.17856354957286547R
        '
        'XrTableCell61
        '
        Me.XrTableCell61.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell61.Name = "XrTableCell61"
        Me.XrTableCell61.StylePriority.UseFont = False
        Me.XrTableCell61.StylePriority.UseTextAlignment = False
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell61.Summary = XrSummary3
        Me.XrTableCell61.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell61.Weight = 0.25635238047231756R
        '
        'XrTableCell62
        '
        Me.XrTableCell62.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell62.Name = "XrTableCell62"
        Me.XrTableCell62.StylePriority.UseFont = False
        Me.XrTableCell62.StylePriority.UseTextAlignment = False
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell62.Summary = XrSummary4
        Me.XrTableCell62.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell62.Weight = 0.22837896345153946R
        '
        'XrTableCell63
        '
        Me.XrTableCell63.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell63.Name = "XrTableCell63"
        Me.XrTableCell63.StylePriority.UseFont = False
        Me.XrTableCell63.StylePriority.UseTextAlignment = False
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell63.Summary = XrSummary5
        Me.XrTableCell63.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell63.Weight = 0.21786573910382881R
        '
        'XrTableCell64
        '
        Me.XrTableCell64.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell64.Name = "XrTableCell64"
        Me.XrTableCell64.StylePriority.UseFont = False
        Me.XrTableCell64.StylePriority.UseTextAlignment = False
        XrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell64.Summary = XrSummary6
        Me.XrTableCell64.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell64.Weight = 0.19112445979683484R
        '
        'XrTableCell65
        '
        Me.XrTableCell65.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell65.Name = "XrTableCell65"
        Me.XrTableCell65.StylePriority.UseFont = False
        Me.XrTableCell65.StylePriority.UseTextAlignment = False
        XrSummary8.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell65.Summary = XrSummary8
        Me.XrTableCell65.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell65.Weight = 0.20084302887464822R
        '
        'XrTableCell66
        '
        Me.XrTableCell66.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell66.Name = "XrTableCell66"
        Me.XrTableCell66.StylePriority.UseFont = False
        Me.XrTableCell66.StylePriority.UseTextAlignment = False
        XrSummary9.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell66.Summary = XrSummary9
        Me.XrTableCell66.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell66.Weight = 0.25328017808337544R
        '
        'XrTableCell67
        '
        Me.XrTableCell67.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell67.Name = "XrTableCell67"
        Me.XrTableCell67.StylePriority.UseFont = False
        Me.XrTableCell67.StylePriority.UseTextAlignment = False
        XrSummary10.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell67.Summary = XrSummary10
        Me.XrTableCell67.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell67.Weight = 0.19440822684811088R
        '
        'XrTableCell68
        '
        Me.XrTableCell68.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell68.Name = "XrTableCell68"
        Me.XrTableCell68.StylePriority.UseFont = False
        Me.XrTableCell68.StylePriority.UseTextAlignment = False
        XrSummary11.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell68.Summary = XrSummary11
        Me.XrTableCell68.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell68.Weight = 0.17077042585745403R
        '
        'XrTable2
        '
        Me.XrTable2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable2.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(1128.0!, 25.0!)
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseFont = False
        Me.XrTable2.StylePriority.UsePadding = False
        Me.XrTable2.StylePriority.UseTextAlignment = False
        Me.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell17, Me.Ten_khoa, Me.Khoa_tong, Me.Khoa_CD, Me.Khoa_TC, Me.Khoa_HSSV_Tong, Me.Khoa_HSSV_Nam, Me.Khoa_HSSV_Nu, Me.Khoa_CDN_SoLop, Me.Khoa_CDN_SoHSSV, Me.Khoa_CDN_Nam, Me.Khoa_CDN_Nu, Me.Khoa_LTLK_SoLop, Me.Khoa_LTLK_SoHSSV, Me.Khoa_LTLK_Nam, Me.Khoa_LTLK_Nu, Me.Khoa_TC_SoLop, Me.Khoa_TC_SoHSSV, Me.Khoa_TC_Nam, Me.Khoa_TC_nu})
        Me.XrTableRow2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.StylePriority.UseFont = False
        Me.XrTableRow2.StylePriority.UseTextAlignment = False
        Me.XrTableRow2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableRow2.Weight = 1.0R
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell17.Font = New System.Drawing.Font("Times New Roman", 9.0!)
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.StylePriority.UseBorders = False
        Me.XrTableCell17.StylePriority.UseFont = False
        Me.XrTableCell17.StylePriority.UseTextAlignment = False
        XrSummary12.Func = DevExpress.XtraReports.UI.SummaryFunc.RunningSum
        XrSummary12.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrTableCell17.Summary = XrSummary12
        Me.XrTableCell17.Text = "1"
        Me.XrTableCell17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell17.Weight = 0.20563007347638341R
        '
        'Ten_khoa
        '
        Me.Ten_khoa.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.Ten_khoa.Font = New System.Drawing.Font("Times New Roman", 9.0!)
        Me.Ten_khoa.Name = "Ten_khoa"
        Me.Ten_khoa.StylePriority.UseBorders = False
        Me.Ten_khoa.StylePriority.UseFont = False
        Me.Ten_khoa.StylePriority.UseTextAlignment = False
        Me.Ten_khoa.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Ten_khoa.Weight = 0.57067645899899293R
        '
        'Khoa_tong
        '
        Me.Khoa_tong.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.Khoa_tong.Font = New System.Drawing.Font("Times New Roman", 9.0!)
        Me.Khoa_tong.Name = "Khoa_tong"
        Me.Khoa_tong.StylePriority.UseBorders = False
        Me.Khoa_tong.StylePriority.UseFont = False
        Me.Khoa_tong.StylePriority.UseTextAlignment = False
        Me.Khoa_tong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Khoa_tong.Weight = 0.19587595356127221R
        '
        'Khoa_CD
        '
        Me.Khoa_CD.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.Khoa_CD.Font = New System.Drawing.Font("Times New Roman", 9.0!)
        Me.Khoa_CD.Name = "Khoa_CD"
        Me.Khoa_CD.StylePriority.UseBorders = False
        Me.Khoa_CD.StylePriority.UseFont = False
        Me.Khoa_CD.StylePriority.UseTextAlignment = False
        Me.Khoa_CD.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Khoa_CD.Weight = 0.14571903081523319R
        '
        'Khoa_TC
        '
        Me.Khoa_TC.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.Khoa_TC.Font = New System.Drawing.Font("Times New Roman", 9.0!)
        Me.Khoa_TC.Name = "Khoa_TC"
        Me.Khoa_TC.StylePriority.UseBorders = False
        Me.Khoa_TC.StylePriority.UseFont = False
        Me.Khoa_TC.StylePriority.UseTextAlignment = False
        Me.Khoa_TC.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Khoa_TC.Weight = 0.12979216834098611R
        '
        'Khoa_HSSV_Tong
        '
        Me.Khoa_HSSV_Tong.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.Khoa_HSSV_Tong.Font = New System.Drawing.Font("Times New Roman", 9.0!)
        Me.Khoa_HSSV_Tong.Name = "Khoa_HSSV_Tong"
        Me.Khoa_HSSV_Tong.StylePriority.UseBorders = False
        Me.Khoa_HSSV_Tong.StylePriority.UseFont = False
        Me.Khoa_HSSV_Tong.StylePriority.UseTextAlignment = False
        Me.Khoa_HSSV_Tong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Khoa_HSSV_Tong.Weight = 0.18141867642757203R
        '
        'Khoa_HSSV_Nam
        '
        Me.Khoa_HSSV_Nam.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.Khoa_HSSV_Nam.Font = New System.Drawing.Font("Times New Roman", 9.0!)
        Me.Khoa_HSSV_Nam.Multiline = True
        Me.Khoa_HSSV_Nam.Name = "Khoa_HSSV_Nam"
        Me.Khoa_HSSV_Nam.StylePriority.UseBorders = False
        Me.Khoa_HSSV_Nam.StylePriority.UseFont = False
        Me.Khoa_HSSV_Nam.StylePriority.UseTextAlignment = False
        Me.Khoa_HSSV_Nam.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Khoa_HSSV_Nam.Weight = 0.17115054344442276R
        '
        'Khoa_HSSV_Nu
        '
        Me.Khoa_HSSV_Nu.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.Khoa_HSSV_Nu.Font = New System.Drawing.Font("Times New Roman", 9.0!)
        Me.Khoa_HSSV_Nu.Name = "Khoa_HSSV_Nu"
        Me.Khoa_HSSV_Nu.StylePriority.UseBorders = False
        Me.Khoa_HSSV_Nu.StylePriority.UseFont = False
        Me.Khoa_HSSV_Nu.StylePriority.UseTextAlignment = False
        Me.Khoa_HSSV_Nu.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Khoa_HSSV_Nu.Weight = 0.17548338534956387R
        '
        'Khoa_CDN_SoLop
        '
        Me.Khoa_CDN_SoLop.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.Khoa_CDN_SoLop.Font = New System.Drawing.Font("Times New Roman", 9.0!)
        Me.Khoa_CDN_SoLop.Name = "Khoa_CDN_SoLop"
        Me.Khoa_CDN_SoLop.StylePriority.UseBorders = False
        Me.Khoa_CDN_SoLop.StylePriority.UseFont = False
        Me.Khoa_CDN_SoLop.StylePriority.UseTextAlignment = False
        Me.Khoa_CDN_SoLop.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Khoa_CDN_SoLop.Weight = 0.19510493621580477R
        '
        'Khoa_CDN_SoHSSV
        '
        Me.Khoa_CDN_SoHSSV.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.Khoa_CDN_SoHSSV.Font = New System.Drawing.Font("Times New Roman", 9.0!)
        Me.Khoa_CDN_SoHSSV.Name = "Khoa_CDN_SoHSSV"
        Me.Khoa_CDN_SoHSSV.StylePriority.UseBorders = False
        Me.Khoa_CDN_SoHSSV.StylePriority.UseFont = False
        Me.Khoa_CDN_SoHSSV.StylePriority.UseTextAlignment = False
        Me.Khoa_CDN_SoHSSV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Khoa_CDN_SoHSSV.Weight = 0.23262560382658826R
        '
        'Khoa_CDN_Nam
        '
        Me.Khoa_CDN_Nam.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.Khoa_CDN_Nam.Font = New System.Drawing.Font("Times New Roman", 9.0!)
        Me.Khoa_CDN_Nam.Name = "Khoa_CDN_Nam"
        Me.Khoa_CDN_Nam.StylePriority.UseBorders = False
        Me.Khoa_CDN_Nam.StylePriority.UseFont = False
        Me.Khoa_CDN_Nam.StylePriority.UseTextAlignment = False
        Me.Khoa_CDN_Nam.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Khoa_CDN_Nam.Weight = 0.21669874135234118R
        '
        'Khoa_CDN_Nu
        '
        Me.Khoa_CDN_Nu.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.Khoa_CDN_Nu.Font = New System.Drawing.Font("Times New Roman", 9.0!)
        Me.Khoa_CDN_Nu.Name = "Khoa_CDN_Nu"
        Me.Khoa_CDN_Nu.StylePriority.UseBorders = False
        Me.Khoa_CDN_Nu.StylePriority.UseFont = False
        Me.Khoa_CDN_Nu.StylePriority.UseTextAlignment = False
        Me.Khoa_CDN_Nu.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Khoa_CDN_Nu.Weight = 0.17856307931560456R
        '
        'Khoa_LTLK_SoLop
        '
        Me.Khoa_LTLK_SoLop.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.Khoa_LTLK_SoLop.Font = New System.Drawing.Font("Times New Roman", 9.0!)
        Me.Khoa_LTLK_SoLop.Name = "Khoa_LTLK_SoLop"
        Me.Khoa_LTLK_SoLop.StylePriority.UseBorders = False
        Me.Khoa_LTLK_SoLop.StylePriority.UseFont = False
        Me.Khoa_LTLK_SoLop.StylePriority.UseTextAlignment = False
        Me.Khoa_LTLK_SoLop.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Khoa_LTLK_SoLop.Weight = 0.25635238047231773R
        '
        'Khoa_LTLK_SoHSSV
        '
        Me.Khoa_LTLK_SoHSSV.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.Khoa_LTLK_SoHSSV.Font = New System.Drawing.Font("Times New Roman", 9.0!)
        Me.Khoa_LTLK_SoHSSV.Name = "Khoa_LTLK_SoHSSV"
        Me.Khoa_LTLK_SoHSSV.StylePriority.UseBorders = False
        Me.Khoa_LTLK_SoHSSV.StylePriority.UseFont = False
        Me.Khoa_LTLK_SoHSSV.StylePriority.UseTextAlignment = False
        Me.Khoa_LTLK_SoHSSV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Khoa_LTLK_SoHSSV.Weight = 0.22837873014561144R
        '
        'Khoa_LTLK_Nam
        '
        Me.Khoa_LTLK_Nam.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.Khoa_LTLK_Nam.Font = New System.Drawing.Font("Times New Roman", 9.0!)
        Me.Khoa_LTLK_Nam.Name = "Khoa_LTLK_Nam"
        Me.Khoa_LTLK_Nam.StylePriority.UseBorders = False
        Me.Khoa_LTLK_Nam.StylePriority.UseFont = False
        Me.Khoa_LTLK_Nam.StylePriority.UseTextAlignment = False
        Me.Khoa_LTLK_Nam.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Khoa_LTLK_Nam.Weight = 0.21786620571568444R
        '
        'Khoa_LTLK_Nu
        '
        Me.Khoa_LTLK_Nu.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.Khoa_LTLK_Nu.Font = New System.Drawing.Font("Times New Roman", 9.0!)
        Me.Khoa_LTLK_Nu.Name = "Khoa_LTLK_Nu"
        Me.Khoa_LTLK_Nu.StylePriority.UseBorders = False
        Me.Khoa_LTLK_Nu.StylePriority.UseFont = False
        Me.Khoa_LTLK_Nu.StylePriority.UseTextAlignment = False
        Me.Khoa_LTLK_Nu.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Khoa_LTLK_Nu.Weight = 0.19112445979683484R
        '
        'Khoa_TC_SoLop
        '
        Me.Khoa_TC_SoLop.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.Khoa_TC_SoLop.Font = New System.Drawing.Font("Times New Roman", 9.0!)
        Me.Khoa_TC_SoLop.Name = "Khoa_TC_SoLop"
        Me.Khoa_TC_SoLop.StylePriority.UseBorders = False
        Me.Khoa_TC_SoLop.StylePriority.UseFont = False
        Me.Khoa_TC_SoLop.StylePriority.UseTextAlignment = False
        Me.Khoa_TC_SoLop.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Khoa_TC_SoLop.Weight = 0.20084327630635418R
        '
        'Khoa_TC_SoHSSV
        '
        Me.Khoa_TC_SoHSSV.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.Khoa_TC_SoHSSV.Font = New System.Drawing.Font("Times New Roman", 9.0!)
        Me.Khoa_TC_SoHSSV.Name = "Khoa_TC_SoHSSV"
        Me.Khoa_TC_SoHSSV.StylePriority.UseBorders = False
        Me.Khoa_TC_SoHSSV.StylePriority.UseFont = False
        Me.Khoa_TC_SoHSSV.StylePriority.UseTextAlignment = False
        Me.Khoa_TC_SoHSSV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Khoa_TC_SoHSSV.Weight = 0.2532799341831139R
        '
        'Khoa_TC_Nam
        '
        Me.Khoa_TC_Nam.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.Khoa_TC_Nam.Font = New System.Drawing.Font("Times New Roman", 9.0!)
        Me.Khoa_TC_Nam.Name = "Khoa_TC_Nam"
        Me.Khoa_TC_Nam.StylePriority.UseBorders = False
        Me.Khoa_TC_Nam.StylePriority.UseFont = False
        Me.Khoa_TC_Nam.StylePriority.UseTextAlignment = False
        Me.Khoa_TC_Nam.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Khoa_TC_Nam.Weight = 0.19440822331666632R
        '
        'Khoa_TC_nu
        '
        Me.Khoa_TC_nu.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.Khoa_TC_nu.Font = New System.Drawing.Font("Times New Roman", 9.0!)
        Me.Khoa_TC_nu.Name = "Khoa_TC_nu"
        Me.Khoa_TC_nu.StylePriority.UseBorders = False
        Me.Khoa_TC_nu.StylePriority.UseFont = False
        Me.Khoa_TC_nu.StylePriority.UseTextAlignment = False
        Me.Khoa_TC_nu.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Khoa_TC_nu.Weight = 0.17077045502069516R
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 0.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 0.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3})
        Me.GroupFooter1.HeightF = 25.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'STU_ThongKeSiSo_SubReport
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.GroupFooter1})
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(21, 20, 0, 0)
        Me.PageHeight = 827
        Me.PageWidth = 1169
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Version = "10.1"
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell49 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell50 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell51 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell52 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell53 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell54 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell55 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell56 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell57 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell58 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell59 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell60 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell61 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell62 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell63 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell64 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell65 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell66 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell67 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell68 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ten_khoa As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Khoa_tong As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Khoa_CD As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Khoa_TC As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Khoa_HSSV_Tong As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Khoa_HSSV_Nam As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Khoa_HSSV_Nu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Khoa_CDN_SoLop As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Khoa_CDN_SoHSSV As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Khoa_CDN_Nam As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Khoa_CDN_Nu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Khoa_LTLK_SoLop As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Khoa_LTLK_SoHSSV As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Khoa_LTLK_Nam As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Khoa_LTLK_Nu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Khoa_TC_SoLop As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Khoa_TC_SoHSSV As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Khoa_TC_Nam As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Khoa_TC_nu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
End Class
