<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptGoiNhapHoc_HY_TrungCap
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptGoiNhapHoc_HY_TrungCap))
        Me.tableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.XrLabel30 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel32 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.tableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.label8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.tableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ngay_sinh = New DevExpress.XtraReports.UI.XRLabel()
        Me.Ma_ho_so = New DevExpress.XtraReports.UI.XRLabel()
        Me.tableRow8 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.tableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.tableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.tableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_Qd = New DevExpress.XtraReports.UI.XRLabel()
        Me.table9 = New DevExpress.XtraReports.UI.XRTable()
        Me.tableRow9 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.tableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.table8 = New DevExpress.XtraReports.UI.XRTable()
        Me.Dia_chi_tt = New DevExpress.XtraReports.UI.XRLabel()
        Me.table5 = New DevExpress.XtraReports.UI.XRTable()
        Me.tableRow5 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.tableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ngay_thang_nam = New DevExpress.XtraReports.UI.XRLabel()
        Me.tableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.label16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.label18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.label9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.label14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.table1 = New DevExpress.XtraReports.UI.XRTable()
        Me.tableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.table7 = New DevExpress.XtraReports.UI.XRTable()
        Me.tableRow7 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.tableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.label15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.label2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.label12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.tableRow6 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.tableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.table2 = New DevExpress.XtraReports.UI.XRTable()
        Me.tableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.label1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.label17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.label3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel26 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Khoan_nop = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.label13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.label20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.label23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.label6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.label19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.table6 = New DevExpress.XtraReports.UI.XRTable()
        Me.label11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.label10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrRichText1 = New DevExpress.XtraReports.UI.XRRichText()
        Me.label22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.label21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.table4 = New DevExpress.XtraReports.UI.XRTable()
        Me.table3 = New DevExpress.XtraReports.UI.XRTable()
        Me.label7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageBreak1 = New DevExpress.XtraReports.UI.XRPageBreak()
        Me.Ho_ten = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.XrRichText2 = New DevExpress.XtraReports.UI.XRRichText()
        CType(Me.table9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.table8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.table5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.table1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.table7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.table2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.table6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrRichText1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.table4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.table3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrRichText2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'tableCell1
        '
        Me.tableCell1.Dpi = 100.0!
        Me.tableCell1.Name = "tableCell1"
        Me.tableCell1.Weight = 3.0R
        '
        'TopMargin
        '
        Me.TopMargin.Dpi = 100.0!
        Me.TopMargin.HeightF = 28.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel30
        '
        Me.XrLabel30.Dpi = 100.0!
        Me.XrLabel30.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.XrLabel30.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 302.8334!)
        Me.XrLabel30.Name = "XrLabel30"
        Me.XrLabel30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel30.SizeF = New System.Drawing.SizeF(84.50005!, 26.0!)
        Me.XrLabel30.StylePriority.UseFont = False
        Me.XrLabel30.StylePriority.UseTextAlignment = False
        Me.XrLabel30.Text = "Quê quán:"
        Me.XrLabel30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel32
        '
        Me.XrLabel32.Dpi = 100.0!
        Me.XrLabel32.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.XrLabel32.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 276.8333!)
        Me.XrLabel32.Name = "XrLabel32"
        Me.XrLabel32.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel32.SizeF = New System.Drawing.SizeF(84.50002!, 26.0!)
        Me.XrLabel32.StylePriority.UseFont = False
        Me.XrLabel32.StylePriority.UseTextAlignment = False
        Me.XrLabel32.Text = "Sinh ngày:"
        Me.XrLabel32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel11
        '
        Me.XrLabel11.Dpi = 100.0!
        Me.XrLabel11.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(2.124818!, 403.9584!)
        Me.XrLabel11.Multiline = True
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(406.5819!, 26.0!)
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        Me.XrLabel11.Text = "Khi đến anh (chị) cần chuẩn bị đầy đủ các yêu cầu sau:"
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'tableCell3
        '
        Me.tableCell3.Dpi = 100.0!
        Me.tableCell3.Name = "tableCell3"
        Me.tableCell3.Weight = 3.0R
        '
        'label8
        '
        Me.label8.Dpi = 100.0!
        Me.label8.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.label8.LocationFloat = New DevExpress.Utils.PointFloat(2.124818!, 481.9583!)
        Me.label8.Multiline = True
        Me.label8.Name = "label8"
        Me.label8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.label8.SizeF = New System.Drawing.SizeF(340.9569!, 26.0!)
        Me.label8.StylePriority.UseFont = False
        Me.label8.StylePriority.UseTextAlignment = False
        Me.label8.Text = "3. Bằng hoặc Chứng nhận tốt nghiệp(bản gốc)"
        Me.label8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel22
        '
        Me.XrLabel22.Dpi = 100.0!
        Me.XrLabel22.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel22.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 23.00002!)
        Me.XrLabel22.Multiline = True
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel22.SizeF = New System.Drawing.SizeF(359.33!, 22.99998!)
        Me.XrLabel22.StylePriority.UseFont = False
        Me.XrLabel22.StylePriority.UseTextAlignment = False
        Me.XrLabel22.Text = "HỌC VIỆN ÁNH DƯƠNG"
        Me.XrLabel22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'tableCell2
        '
        Me.tableCell2.Dpi = 100.0!
        Me.tableCell2.Name = "tableCell2"
        Me.tableCell2.Weight = 3.0R
        '
        'Ngay_sinh
        '
        Me.Ngay_sinh.Dpi = 100.0!
        Me.Ngay_sinh.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Ngay_sinh.LocationFloat = New DevExpress.Utils.PointFloat(84.50003!, 276.8334!)
        Me.Ngay_sinh.Name = "Ngay_sinh"
        Me.Ngay_sinh.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ngay_sinh.SizeF = New System.Drawing.SizeF(274.83!, 26.0!)
        Me.Ngay_sinh.StylePriority.UseFont = False
        Me.Ngay_sinh.StylePriority.UseTextAlignment = False
        Me.Ngay_sinh.Text = "Ngay_sinh"
        Me.Ngay_sinh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Ma_ho_so
        '
        Me.Ma_ho_so.Dpi = 100.0!
        Me.Ma_ho_so.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Ma_ho_so.LocationFloat = New DevExpress.Utils.PointFloat(529.8747!, 250.8334!)
        Me.Ma_ho_so.Name = "Ma_ho_so"
        Me.Ma_ho_so.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ma_ho_so.SizeF = New System.Drawing.SizeF(227.0001!, 26.0!)
        Me.Ma_ho_so.StylePriority.UseFont = False
        Me.Ma_ho_so.StylePriority.UseTextAlignment = False
        Me.Ma_ho_so.Text = "Ma_ho_so"
        Me.Ma_ho_so.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'tableRow8
        '
        Me.tableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.tableCell8})
        Me.tableRow8.Dpi = 100.0!
        Me.tableRow8.Name = "tableRow8"
        Me.tableRow8.Weight = 1.0R
        '
        'tableCell8
        '
        Me.tableCell8.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.tableCell8.Dpi = 100.0!
        Me.tableCell8.Name = "tableCell8"
        Me.tableCell8.StylePriority.UseBorders = False
        Me.tableCell8.Weight = 3.0R
        '
        'tableRow4
        '
        Me.tableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.tableCell4})
        Me.tableRow4.Dpi = 100.0!
        Me.tableRow4.Name = "tableRow4"
        Me.tableRow4.Weight = 1.0R
        '
        'tableCell4
        '
        Me.tableCell4.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.tableCell4.Dpi = 100.0!
        Me.tableCell4.Name = "tableCell4"
        Me.tableCell4.StylePriority.UseBorders = False
        Me.tableCell4.Weight = 3.0R
        '
        'So_Qd
        '
        Me.So_Qd.Dpi = 100.0!
        Me.So_Qd.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.So_Qd.LocationFloat = New DevExpress.Utils.PointFloat(45.83333!, 55.00005!)
        Me.So_Qd.Name = "So_Qd"
        Me.So_Qd.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.So_Qd.SizeF = New System.Drawing.SizeF(261.7083!, 23.0!)
        Me.So_Qd.StylePriority.UseFont = False
        Me.So_Qd.StylePriority.UseTextAlignment = False
        Me.So_Qd.Text = " Số:       /GBNH"
        Me.So_Qd.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'table9
        '
        Me.table9.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.table9.Dpi = 100.0!
        Me.table9.LocationFloat = New DevExpress.Utils.PointFloat(742.5002!, 613.9584!)
        Me.table9.Name = "table9"
        Me.table9.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.tableRow9})
        Me.table9.SizeF = New System.Drawing.SizeF(22.0!, 21.99994!)
        Me.table9.StylePriority.UseBorders = False
        '
        'tableRow9
        '
        Me.tableRow9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.tableCell9})
        Me.tableRow9.Dpi = 100.0!
        Me.tableRow9.Name = "tableRow9"
        Me.tableRow9.Weight = 1.0R
        '
        'tableCell9
        '
        Me.tableCell9.Dpi = 100.0!
        Me.tableCell9.Name = "tableCell9"
        Me.tableCell9.Weight = 3.0R
        '
        'table8
        '
        Me.table8.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.table8.Dpi = 100.0!
        Me.table8.LocationFloat = New DevExpress.Utils.PointFloat(742.5002!, 539.9584!)
        Me.table8.Name = "table8"
        Me.table8.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.tableRow8})
        Me.table8.SizeF = New System.Drawing.SizeF(22.0!, 22.0!)
        Me.table8.StylePriority.UseBorders = False
        '
        'Dia_chi_tt
        '
        Me.Dia_chi_tt.Dpi = 100.0!
        Me.Dia_chi_tt.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Dia_chi_tt.LocationFloat = New DevExpress.Utils.PointFloat(84.50006!, 302.8334!)
        Me.Dia_chi_tt.Multiline = True
        Me.Dia_chi_tt.Name = "Dia_chi_tt"
        Me.Dia_chi_tt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Dia_chi_tt.SizeF = New System.Drawing.SizeF(672.3746!, 26.0!)
        Me.Dia_chi_tt.StylePriority.UseFont = False
        Me.Dia_chi_tt.StylePriority.UseTextAlignment = False
        Me.Dia_chi_tt.Text = "Dia_chi_tt"
        Me.Dia_chi_tt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'table5
        '
        Me.table5.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.table5.Dpi = 100.0!
        Me.table5.LocationFloat = New DevExpress.Utils.PointFloat(742.5002!, 459.9584!)
        Me.table5.Name = "table5"
        Me.table5.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.tableRow5})
        Me.table5.SizeF = New System.Drawing.SizeF(22.0!, 22.0!)
        Me.table5.StylePriority.UseBorders = False
        '
        'tableRow5
        '
        Me.tableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.tableCell5})
        Me.tableRow5.Dpi = 100.0!
        Me.tableRow5.Name = "tableRow5"
        Me.tableRow5.Weight = 1.0R
        '
        'tableCell5
        '
        Me.tableCell5.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.tableCell5.Dpi = 100.0!
        Me.tableCell5.Name = "tableCell5"
        Me.tableCell5.StylePriority.UseBorders = False
        Me.tableCell5.Weight = 3.0R
        '
        'Ngay_thang_nam
        '
        Me.Ngay_thang_nam.Dpi = 100.0!
        Me.Ngay_thang_nam.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Ngay_thang_nam.LocationFloat = New DevExpress.Utils.PointFloat(443.6667!, 60.00004!)
        Me.Ngay_thang_nam.Name = "Ngay_thang_nam"
        Me.Ngay_thang_nam.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ngay_thang_nam.SizeF = New System.Drawing.SizeF(320.8335!, 23.0!)
        Me.Ngay_thang_nam.StylePriority.UseFont = False
        Me.Ngay_thang_nam.StylePriority.UseTextAlignment = False
        Me.Ngay_thang_nam.Text = "Ngay_thang_nam"
        Me.Ngay_thang_nam.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'tableRow3
        '
        Me.tableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.tableCell3})
        Me.tableRow3.Dpi = 100.0!
        Me.tableRow3.Name = "tableRow3"
        Me.tableRow3.Weight = 1.0R
        '
        'label16
        '
        Me.label16.Dpi = 100.0!
        Me.label16.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.label16.LocationFloat = New DevExpress.Utils.PointFloat(384.8718!, 713.9584!)
        Me.label16.Multiline = True
        Me.label16.Name = "label16"
        Me.label16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.label16.SizeF = New System.Drawing.SizeF(386.1282!, 26.0!)
        Me.label16.StylePriority.UseFont = False
        Me.label16.StylePriority.UseTextAlignment = False
        Me.label16.Text = "- Tiền nước uống: 90.000đ/khóa học"
        Me.label16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'label18
        '
        Me.label18.Dpi = 100.0!
        Me.label18.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.label18.LocationFloat = New DevExpress.Utils.PointFloat(1.624878!, 765.9584!)
        Me.label18.Multiline = True
        Me.label18.Name = "label18"
        Me.label18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.label18.SizeF = New System.Drawing.SizeF(764.6666!, 26.00006!)
        Me.label18.StylePriority.UseFont = False
        Me.label18.StylePriority.UseTextAlignment = False
        Me.label18.Text = "Ngoài ra học sinh cần mang theo tiền ăn, đồ dùng cá nhân phục vụ cho học tập và s" & _
            "inh hoạt."
        Me.label18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'label9
        '
        Me.label9.Dpi = 100.0!
        Me.label9.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.label9.LocationFloat = New DevExpress.Utils.PointFloat(373.29!, 429.9584!)
        Me.label9.Multiline = True
        Me.label9.Name = "label9"
        Me.label9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.label9.SizeF = New System.Drawing.SizeF(365.3762!, 26.0!)
        Me.label9.StylePriority.UseFont = False
        Me.label9.StylePriority.UseTextAlignment = False
        Me.label9.Text = "4. Giấy khai sinh(bản sao)"
        Me.label9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'label14
        '
        Me.label14.Dpi = 100.0!
        Me.label14.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.label14.LocationFloat = New DevExpress.Utils.PointFloat(2.124818!, 739.9584!)
        Me.label14.Multiline = True
        Me.label14.Name = "label14"
        Me.label14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.label14.SizeF = New System.Drawing.SizeF(382.747!, 26.00006!)
        Me.label14.StylePriority.UseFont = False
        Me.label14.StylePriority.UseTextAlignment = False
        Me.label14.Text = "- Bảo hiểm y tế : 615.000đ/15 tháng(theo quy định)"
        Me.label14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLine1
        '
        Me.XrLine1.Dpi = 100.0!
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(488.5833!, 46.00003!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(199.0!, 2.0!)
        '
        'XrLabel5
        '
        Me.XrLabel5.Dpi = 100.0!
        Me.XrLabel5.Font = New System.Drawing.Font("Times New Roman", 16.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(1.625!, 94.5!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(765.2498!, 27.83334!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "GIẤY BÁO NHẬP HỌC"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'table1
        '
        Me.table1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.table1.Dpi = 100.0!
        Me.table1.LocationFloat = New DevExpress.Utils.PointFloat(346.0817!, 429.9584!)
        Me.table1.Name = "table1"
        Me.table1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.tableRow1})
        Me.table1.SizeF = New System.Drawing.SizeF(22.0!, 22.0!)
        Me.table1.StylePriority.UseBorders = False
        '
        'tableRow1
        '
        Me.tableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.tableCell1})
        Me.tableRow1.Dpi = 100.0!
        Me.tableRow1.Name = "tableRow1"
        Me.tableRow1.Weight = 1.0R
        '
        'table7
        '
        Me.table7.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.table7.Dpi = 100.0!
        Me.table7.LocationFloat = New DevExpress.Utils.PointFloat(742.5002!, 583.9584!)
        Me.table7.Name = "table7"
        Me.table7.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.tableRow7})
        Me.table7.SizeF = New System.Drawing.SizeF(22.0!, 21.99994!)
        Me.table7.StylePriority.UseBorders = False
        '
        'tableRow7
        '
        Me.tableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.tableCell7})
        Me.tableRow7.Dpi = 100.0!
        Me.tableRow7.Name = "tableRow7"
        Me.tableRow7.Weight = 1.0R
        '
        'tableCell7
        '
        Me.tableCell7.Dpi = 100.0!
        Me.tableCell7.Name = "tableCell7"
        Me.tableCell7.Weight = 3.0R
        '
        'label15
        '
        Me.label15.Dpi = 100.0!
        Me.label15.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.label15.LocationFloat = New DevExpress.Utils.PointFloat(385.3716!, 687.9584!)
        Me.label15.Multiline = True
        Me.label15.Name = "label15"
        Me.label15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.label15.SizeF = New System.Drawing.SizeF(385.6284!, 26.0!)
        Me.label15.StylePriority.UseFont = False
        Me.label15.StylePriority.UseTextAlignment = False
        Me.label15.Text = "- Trang bị BHLĐ học thực hành: 250.000đ/khóa học"
        Me.label15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'label2
        '
        Me.label2.Dpi = 100.0!
        Me.label2.Font = New System.Drawing.Font("Arial", 16.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.label2.LocationFloat = New DevExpress.Utils.PointFloat(0.2080123!, 206.5417!)
        Me.label2.Name = "label2"
        Me.label2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.label2.SizeF = New System.Drawing.SizeF(765.0418!, 35.29167!)
        Me.label2.StylePriority.UseFont = False
        Me.label2.StylePriority.UseTextAlignment = False
        Me.label2.Text = "Học viện Ánh Dương"
        Me.label2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'label12
        '
        Me.label12.Dpi = 100.0!
        Me.label12.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.label12.LocationFloat = New DevExpress.Utils.PointFloat(2.124818!, 609.9584!)
        Me.label12.Multiline = True
        Me.label12.Name = "label12"
        Me.label12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.label12.SizeF = New System.Drawing.SizeF(736.5413!, 26.0!)
        Me.label12.StylePriority.UseFont = False
        Me.label12.StylePriority.UseTextAlignment = False
        Me.label12.Text = "9. Giấy di chuyển quân sự dự bị ( với học sinh nam từ 18 tuổi trở lên) do BCH quâ" & _
            "n sự xã cấp"
        Me.label12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'tableRow6
        '
        Me.tableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.tableCell6})
        Me.tableRow6.Dpi = 100.0!
        Me.tableRow6.Name = "tableRow6"
        Me.tableRow6.Weight = 1.0R
        '
        'tableCell6
        '
        Me.tableCell6.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.tableCell6.Dpi = 100.0!
        Me.tableCell6.Name = "tableCell6"
        Me.tableCell6.StylePriority.UseBorders = False
        Me.tableCell6.Weight = 3.0R
        '
        'table2
        '
        Me.table2.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.table2.Dpi = 100.0!
        Me.table2.LocationFloat = New DevExpress.Utils.PointFloat(346.0817!, 459.9583!)
        Me.table2.Name = "table2"
        Me.table2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.tableRow2})
        Me.table2.SizeF = New System.Drawing.SizeF(22.0!, 22.0!)
        Me.table2.StylePriority.UseBorders = False
        '
        'tableRow2
        '
        Me.tableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.tableCell2})
        Me.tableRow2.Dpi = 100.0!
        Me.tableRow2.Name = "tableRow2"
        Me.tableRow2.Weight = 1.0R
        '
        'label1
        '
        Me.label1.Dpi = 100.0!
        Me.label1.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.label1.LocationFloat = New DevExpress.Utils.PointFloat(6.357829E-05!, 175.5417!)
        Me.label1.Name = "label1"
        Me.label1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.label1.SizeF = New System.Drawing.SizeF(765.2498!, 26.0!)
        Me.label1.StylePriority.UseFont = False
        Me.label1.StylePriority.UseTextAlignment = False
        Me.label1.Text = "- Căn cứ vào kết quả xét tuyển của Hội đồng tuyển sinh Nhà trường."
        Me.label1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'label17
        '
        Me.label17.Dpi = 100.0!
        Me.label17.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.label17.LocationFloat = New DevExpress.Utils.PointFloat(384.8718!, 739.9584!)
        Me.label17.Multiline = True
        Me.label17.Name = "label17"
        Me.label17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.label17.SizeF = New System.Drawing.SizeF(386.1282!, 26.0!)
        Me.label17.StylePriority.UseFont = False
        Me.label17.StylePriority.UseTextAlignment = False
        Me.label17.Text = "- Tiền nhà ở KTX: 50.000/tháng, nộp 4 tháng trước"
        Me.label17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'label3
        '
        Me.label3.Dpi = 100.0!
        Me.label3.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.label3.LocationFloat = New DevExpress.Utils.PointFloat(445.333!, 250.8334!)
        Me.label3.Name = "label3"
        Me.label3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.label3.SizeF = New System.Drawing.SizeF(84.54166!, 26.0!)
        Me.label3.StylePriority.UseFont = False
        Me.label3.StylePriority.UseTextAlignment = False
        Me.label3.Text = "Mã hồ sơ : "
        Me.label3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel26
        '
        Me.XrLabel26.Dpi = 100.0!
        Me.XrLabel26.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel26.LocationFloat = New DevExpress.Utils.PointFloat(468.958!, 842.7915!)
        Me.XrLabel26.Name = "XrLabel26"
        Me.XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel26.SizeF = New System.Drawing.SizeF(289.1667!, 23.00006!)
        Me.XrLabel26.StylePriority.UseFont = False
        Me.XrLabel26.StylePriority.UseTextAlignment = False
        Me.XrLabel26.Text = "HIỆU TRƯỞNG "
        Me.XrLabel26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel6
        '
        Me.XrLabel6.Dpi = 100.0!
        Me.XrLabel6.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(0.0001271566!, 128.7917!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(765.2498!, 46.75001!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "- Căn cứ vào chỉ tiêu Nhà nước giao tuyển sinh đào tạo năm 2017 cho Học viện Ánh" & _
            " Dương."
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel1
        '
        Me.XrLabel1.Dpi = 100.0!
        Me.XrLabel1.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(359.3333!, 23.0!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "BỘ NÔNG NGHIỆP & PTNT"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Khoan_nop
        '
        Me.Khoan_nop.Dpi = 100.0!
        Me.Khoan_nop.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.Khoan_nop.LocationFloat = New DevExpress.Utils.PointFloat(2.124818!, 661.9584!)
        Me.Khoan_nop.Multiline = True
        Me.Khoan_nop.Name = "Khoan_nop"
        Me.Khoan_nop.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Khoan_nop.SizeF = New System.Drawing.SizeF(172.2883!, 26.0!)
        Me.Khoan_nop.StylePriority.UseFont = False
        Me.Khoan_nop.StylePriority.UseTextAlignment = False
        Me.Khoan_nop.Text = "- Học phí học nghề : "
        Me.Khoan_nop.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel4
        '
        Me.XrLabel4.Dpi = 100.0!
        Me.XrLabel4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(407.3333!, 23.00002!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(360.6667!, 23.0!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "Độc lập - Tự do - Hạnh phúc"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel12
        '
        Me.XrLabel12.Dpi = 100.0!
        Me.XrLabel12.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(2.124818!, 635.9584!)
        Me.XrLabel12.Multiline = True
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(736.5413!, 26.0!)
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.StylePriority.UseTextAlignment = False
        Me.XrLabel12.Text = "10. Các khoản tiền phải nộp:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel15
        '
        Me.XrLabel15.Dpi = 100.0!
        Me.XrLabel15.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(90.25012!, 791.9585!)
        Me.XrLabel15.Multiline = True
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(680.7499!, 50.83301!)
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.StylePriority.UseTextAlignment = False
        Me.XrLabel15.Text = "Học viện ở cạnh quốc lộ 1, km10 hướng thành phố A đi thành phố B" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Điện thoại: 0200 000 001" & _
            " – 0200 000 002 – 0200 000 003."
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLine2
        '
        Me.XrLine2.Dpi = 100.0!
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(79.66666!, 46.00003!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(200.0!, 2.0!)
        '
        'label13
        '
        Me.label13.Dpi = 100.0!
        Me.label13.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.label13.LocationFloat = New DevExpress.Utils.PointFloat(2.124818!, 713.9584!)
        Me.label13.Multiline = True
        Me.label13.Name = "label13"
        Me.label13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.label13.SizeF = New System.Drawing.SizeF(382.747!, 26.0!)
        Me.label13.StylePriority.UseFont = False
        Me.label13.StylePriority.UseTextAlignment = False
        Me.label13.Text = "- Giáo trình chuyên môn: 200.000đ/khóa học"
        Me.label13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'label20
        '
        Me.label20.Dpi = 100.0!
        Me.label20.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.label20.LocationFloat = New DevExpress.Utils.PointFloat(2.125057!, 583.9584!)
        Me.label20.Multiline = True
        Me.label20.Name = "label20"
        Me.label20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.label20.SizeF = New System.Drawing.SizeF(736.5412!, 26.0!)
        Me.label20.StylePriority.UseFont = False
        Me.label20.StylePriority.UseTextAlignment = False
        Me.label20.Text = "8. Giấy giới thiệu sinh hoạt Đảng, Đoàn (nếu có) chuyển về Đảng bộ, Đoàn trường." & _
            ""
        Me.label20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'label23
        '
        Me.label23.Dpi = 100.0!
        Me.label23.Font = New System.Drawing.Font("Times New Roman", 13.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.label23.LocationFloat = New DevExpress.Utils.PointFloat(174.4131!, 661.9584!)
        Me.label23.Multiline = True
        Me.label23.Name = "label23"
        Me.label23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.label23.SizeF = New System.Drawing.SizeF(451.455!, 26.0!)
        Me.label23.StylePriority.UseFont = False
        Me.label23.StylePriority.UseTextAlignment = False
        Me.label23.Text = "Nhà trường miễn học phí cho học sinh tốt nghiệp THCS."
        Me.label23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'label6
        '
        Me.label6.Dpi = 100.0!
        Me.label6.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.label6.LocationFloat = New DevExpress.Utils.PointFloat(2.124818!, 429.9584!)
        Me.label6.Multiline = True
        Me.label6.Name = "label6"
        Me.label6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.label6.SizeF = New System.Drawing.SizeF(340.9569!, 25.99997!)
        Me.label6.StylePriority.UseFont = False
        Me.label6.StylePriority.UseTextAlignment = False
        Me.label6.Text = "1. Giấy báo nhập học."
        Me.label6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'label19
        '
        Me.label19.Dpi = 100.0!
        Me.label19.Font = New System.Drawing.Font("Times New Roman", 13.0!, CType(((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) _
                    Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.label19.LocationFloat = New DevExpress.Utils.PointFloat(1.624878!, 791.9585!)
        Me.label19.Multiline = True
        Me.label19.Name = "label19"
        Me.label19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.label19.SizeF = New System.Drawing.SizeF(84.50005!, 26.00006!)
        Me.label19.StylePriority.UseFont = False
        Me.label19.StylePriority.UseTextAlignment = False
        Me.label19.Text = "Ghi chú:"
        Me.label19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'table6
        '
        Me.table6.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.table6.Dpi = 100.0!
        Me.table6.LocationFloat = New DevExpress.Utils.PointFloat(742.5002!, 485.9584!)
        Me.table6.Name = "table6"
        Me.table6.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.tableRow6})
        Me.table6.SizeF = New System.Drawing.SizeF(22.0!, 22.0!)
        Me.table6.StylePriority.UseBorders = False
        '
        'label11
        '
        Me.label11.Dpi = 100.0!
        Me.label11.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.label11.LocationFloat = New DevExpress.Utils.PointFloat(373.29!, 481.9584!)
        Me.label11.Multiline = True
        Me.label11.Name = "label11"
        Me.label11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.label11.SizeF = New System.Drawing.SizeF(365.3762!, 26.0!)
        Me.label11.StylePriority.UseFont = False
        Me.label11.StylePriority.UseTextAlignment = False
        Me.label11.Text = "6. Phiếu đăng kí học nghề"
        Me.label11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'label10
        '
        Me.label10.Dpi = 100.0!
        Me.label10.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.label10.LocationFloat = New DevExpress.Utils.PointFloat(373.29!, 455.9584!)
        Me.label10.Multiline = True
        Me.label10.Name = "label10"
        Me.label10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.label10.SizeF = New System.Drawing.SizeF(365.3762!, 26.0!)
        Me.label10.StylePriority.UseFont = False
        Me.label10.StylePriority.UseTextAlignment = False
        Me.label10.Text = "5. Sơ yếu lý lịch"
        Me.label10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrRichText2, Me.XrRichText1, Me.label23, Me.label22, Me.table9, Me.table8, Me.label21, Me.label20, Me.table7, Me.table6, Me.table5, Me.table4, Me.table3, Me.table2, Me.table1, Me.label19, Me.label18, Me.label17, Me.label16, Me.label15, Me.label14, Me.label13, Me.label12, Me.label11, Me.label10, Me.label9, Me.label8, Me.label7, Me.label6, Me.Ma_ho_so, Me.label3, Me.label2, Me.label1, Me.Khoan_nop, Me.So_Qd, Me.XrLabel15, Me.XrLabel12, Me.XrLabel11, Me.Dia_chi_tt, Me.XrLine2, Me.XrLabel22, Me.Ngay_sinh, Me.XrLabel32, Me.XrLabel30, Me.XrLabel18, Me.XrPageBreak1, Me.XrLabel26, Me.Ho_ten, Me.XrLabel6, Me.XrLabel5, Me.Ngay_thang_nam, Me.XrLine1, Me.XrLabel4, Me.XrLabel3, Me.XrLabel1})
        Me.Detail.Dpi = 100.0!
        Me.Detail.HeightF = 1044.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrRichText1
        '
        Me.XrRichText1.Dpi = 100.0!
        Me.XrRichText1.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrRichText1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 356.8334!)
        Me.XrRichText1.Name = "XrRichText1"
        Me.XrRichText1.SerializableRtfString = resources.GetString("XrRichText1.SerializableRtfString")
        Me.XrRichText1.SizeF = New System.Drawing.SizeF(762.0834!, 47.125!)
        Me.XrRichText1.StylePriority.UseFont = False
        '
        'label22
        '
        Me.label22.Dpi = 100.0!
        Me.label22.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.label22.LocationFloat = New DevExpress.Utils.PointFloat(2.124802!, 687.9584!)
        Me.label22.Multiline = True
        Me.label22.Name = "label22"
        Me.label22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.label22.SizeF = New System.Drawing.SizeF(383.2468!, 26.0!)
        Me.label22.StylePriority.UseFont = False
        Me.label22.StylePriority.UseTextAlignment = False
        Me.label22.Text = "- Học phí học văn hóa:70.000/tháng (10 tháng/năm)"
        Me.label22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'label21
        '
        Me.label21.Dpi = 100.0!
        Me.label21.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.label21.LocationFloat = New DevExpress.Utils.PointFloat(2.125057!, 515.9583!)
        Me.label21.Multiline = True
        Me.label21.Name = "label21"
        Me.label21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.label21.SizeF = New System.Drawing.SizeF(736.5412!, 68.00006!)
        Me.label21.StylePriority.UseFont = False
        Me.label21.StylePriority.UseTextAlignment = False
        Me.label21.Text = resources.GetString("label21.Text")
        Me.label21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'table4
        '
        Me.table4.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.table4.Dpi = 100.0!
        Me.table4.LocationFloat = New DevExpress.Utils.PointFloat(742.5002!, 429.9584!)
        Me.table4.Name = "table4"
        Me.table4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.tableRow4})
        Me.table4.SizeF = New System.Drawing.SizeF(22.0!, 22.0!)
        Me.table4.StylePriority.UseBorders = False
        '
        'table3
        '
        Me.table3.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.table3.Dpi = 100.0!
        Me.table3.LocationFloat = New DevExpress.Utils.PointFloat(346.0817!, 485.9583!)
        Me.table3.Name = "table3"
        Me.table3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.tableRow3})
        Me.table3.SizeF = New System.Drawing.SizeF(22.0!, 22.0!)
        Me.table3.StylePriority.UseBorders = False
        '
        'label7
        '
        Me.label7.Dpi = 100.0!
        Me.label7.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.label7.LocationFloat = New DevExpress.Utils.PointFloat(2.124818!, 455.9584!)
        Me.label7.Multiline = True
        Me.label7.Name = "label7"
        Me.label7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.label7.SizeF = New System.Drawing.SizeF(340.9569!, 25.99997!)
        Me.label7.StylePriority.UseFont = False
        Me.label7.StylePriority.UseTextAlignment = False
        Me.label7.Text = "2. Học bạ(bản gốc)."
        Me.label7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel18
        '
        Me.XrLabel18.Dpi = 100.0!
        Me.XrLabel18.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 250.8333!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(144.9583!, 26.0!)
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.StylePriority.UseTextAlignment = False
        Me.XrLabel18.Text = "Báo cho anh (chị): "
        Me.XrLabel18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrPageBreak1
        '
        Me.XrPageBreak1.Dpi = 100.0!
        Me.XrPageBreak1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 1009.833!)
        Me.XrPageBreak1.Name = "XrPageBreak1"
        '
        'Ho_ten
        '
        Me.Ho_ten.Dpi = 100.0!
        Me.Ho_ten.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Ho_ten.LocationFloat = New DevExpress.Utils.PointFloat(144.9584!, 250.8333!)
        Me.Ho_ten.Name = "Ho_ten"
        Me.Ho_ten.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ho_ten.SizeF = New System.Drawing.SizeF(263.2485!, 26.0!)
        Me.Ho_ten.StylePriority.UseFont = False
        Me.Ho_ten.StylePriority.UseTextAlignment = False
        Me.Ho_ten.Text = "Ho_ten"
        Me.Ho_ten.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel3
        '
        Me.XrLabel3.Dpi = 100.0!
        Me.XrLabel3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(407.3333!, 0.0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(360.6667!, 23.0!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "CỘNG HÒA XÃ HỘI CHỦ NGHĨA VIỆT NAM"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'BottomMargin
        '
        Me.BottomMargin.Dpi = 100.0!
        Me.BottomMargin.HeightF = 34.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrRichText2
        '
        Me.XrRichText2.Dpi = 100.0!
        Me.XrRichText2.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.XrRichText2.LocationFloat = New DevExpress.Utils.PointFloat(2.208209!, 328.8334!)
        Me.XrRichText2.Name = "XrRichText2"
        Me.XrRichText2.SerializableRtfString = resources.GetString("XrRichText2.SerializableRtfString")
        Me.XrRichText2.SizeF = New System.Drawing.SizeF(759.5836!, 27.99997!)
        '
        'rptGoiNhapHoc_HY_TrungCap
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin})
        Me.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.Margins = New System.Drawing.Printing.Margins(32, 24, 28, 34)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Version = "16.1"
        CType(Me.table9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.table8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.table5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.table1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.table7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.table2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.table6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrRichText1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.table4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.table3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrRichText2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents tableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents XrLabel30 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel32 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents tableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents label8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents tableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ngay_sinh As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ma_ho_so As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents tableRow8 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents tableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents tableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents tableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_Qd As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents table9 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents tableRow9 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents tableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents table8 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents Dia_chi_tt As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents table5 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents tableRow5 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents tableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ngay_thang_nam As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents tableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents label16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents label18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents label9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents label14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents table1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents tableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents table7 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents tableRow7 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents tableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents label15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents label2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents label12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents tableRow6 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents tableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents table2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents tableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents label1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents label17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents label3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel26 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Khoan_nop As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents label13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents label20 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents label23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents label6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents label19 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents table6 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents label11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents label10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents label22 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents label21 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents table4 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents table3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents label7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageBreak1 As DevExpress.XtraReports.UI.XRPageBreak
    Friend WithEvents Ho_ten As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents XrRichText1 As DevExpress.XtraReports.UI.XRRichText
    Friend WithEvents XrRichText2 As DevExpress.XtraReports.UI.XRRichText
End Class
