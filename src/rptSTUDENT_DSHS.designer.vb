<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptSTUDENT_DSHS
  Inherits DevExpress.XtraReports.UI.XtraReport

  'XtraReport overrides dispose to clean up the component list. 
  <System.Diagnostics.DebuggerNonUserCode()> _
  Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    If disposing AndAlso components IsNot Nothing Then
      components.Dispose()
    End If
    MyBase.Dispose(disposing)
  End Sub

  'Required by the DevExpress Report Designer 
  Private components As System.ComponentModel.IContainer

  'NOTE: The following procedure is required by the DevExpress Report Designer 
  'It can be modified using the DevExpress Report Designer.  
  'Do not modify it using the code editor. 
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
    Me.XrLine5 = New DevExpress.XtraReports.UI.XRLine()
    Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
    Me.XrTableRow11 = New DevExpress.XtraReports.UI.XRTableRow()
    Me.Ho_ten_cha = New DevExpress.XtraReports.UI.XRTableCell()
    Me.XrTableRow12 = New DevExpress.XtraReports.UI.XRTableRow()
    Me.Dia_chi_bao_tin = New DevExpress.XtraReports.UI.XRTableCell()
    Me.XrTableRow13 = New DevExpress.XtraReports.UI.XRTableRow()
    Me.XrTableCell28 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.Dienthoai_canhan_cha = New DevExpress.XtraReports.UI.XRTableCell()
    Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.Dien_thoai_NR = New DevExpress.XtraReports.UI.XRTableCell()
    Me.XrTableCell25 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.Ma_ho_so1 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
    Me.XrLine4 = New DevExpress.XtraReports.UI.XRLine()
    Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
    Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
    Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
    CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
    '
    'Detail
    '
    Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine4, Me.XrLine5, Me.XrTable3, Me.XrLine1, Me.XrLine3})
    Me.Detail.HeightF = 105.0001!
    Me.Detail.Name = "Detail"
    Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
    Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
    '
    'XrLine5
    '
    Me.XrLine5.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
    Me.XrLine5.LocationFloat = New DevExpress.Utils.PointFloat(37.00002!, 90.00002!)
    Me.XrLine5.Name = "XrLine5"
    Me.XrLine5.SizeF = New System.Drawing.SizeF(525.5414!, 15.00003!)
    '
    'XrTable3
    '
    Me.XrTable3.Font = New System.Drawing.Font("Times New Roman", 8.5!)
    Me.XrTable3.LocationFloat = New DevExpress.Utils.PointFloat(44.08334!, 14.0!)
    Me.XrTable3.Name = "XrTable3"
    Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow11, Me.XrTableRow12, Me.XrTableRow13})
    Me.XrTable3.SizeF = New System.Drawing.SizeF(537.7082!, 83.45834!)
    Me.XrTable3.StylePriority.UseFont = False
    '
    'XrTableRow11
    '
    Me.XrTableRow11.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.Ho_ten_cha})
    Me.XrTableRow11.Name = "XrTableRow11"
    Me.XrTableRow11.Weight = 1.0R
    '
    'Ho_ten_cha
    '
    Me.Ho_ten_cha.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
    Me.Ho_ten_cha.Name = "Ho_ten_cha"
    Me.Ho_ten_cha.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
    Me.Ho_ten_cha.StylePriority.UseFont = False
    Me.Ho_ten_cha.StylePriority.UsePadding = False
    Me.Ho_ten_cha.StylePriority.UseTextAlignment = False
    Me.Ho_ten_cha.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
    Me.Ho_ten_cha.Weight = 3.0R
    '
    'XrTableRow12
    '
    Me.XrTableRow12.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.Dia_chi_bao_tin})
    Me.XrTableRow12.Name = "XrTableRow12"
    Me.XrTableRow12.Weight = 1.0R
    '
    'Dia_chi_bao_tin
    '
    Me.Dia_chi_bao_tin.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
    Me.Dia_chi_bao_tin.Name = "Dia_chi_bao_tin"
    Me.Dia_chi_bao_tin.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
    Me.Dia_chi_bao_tin.StylePriority.UseFont = False
    Me.Dia_chi_bao_tin.StylePriority.UsePadding = False
    Me.Dia_chi_bao_tin.StylePriority.UseTextAlignment = False
    Me.Dia_chi_bao_tin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
    Me.Dia_chi_bao_tin.Weight = 3.0R
    '
    'XrTableRow13
    '
    Me.XrTableRow13.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell28, Me.Dienthoai_canhan_cha, Me.XrTableCell1, Me.Dien_thoai_NR, Me.XrTableCell25, Me.Ma_ho_so1})
    Me.XrTableRow13.Name = "XrTableRow13"
    Me.XrTableRow13.Weight = 1.0R
    '
    'XrTableCell28
    '
    Me.XrTableCell28.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
    Me.XrTableCell28.Name = "XrTableCell28"
    Me.XrTableCell28.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
    Me.XrTableCell28.StylePriority.UseFont = False
    Me.XrTableCell28.StylePriority.UsePadding = False
    Me.XrTableCell28.StylePriority.UseTextAlignment = False
    Me.XrTableCell28.Text = "Điện thoại DĐ:"
    Me.XrTableCell28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
    Me.XrTableCell28.Weight = 0.5371101962175212R
    '
    'Dienthoai_canhan_cha
    '
    Me.Dienthoai_canhan_cha.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
    Me.Dienthoai_canhan_cha.Name = "Dienthoai_canhan_cha"
    Me.Dienthoai_canhan_cha.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
    Me.Dienthoai_canhan_cha.StylePriority.UseFont = False
    Me.Dienthoai_canhan_cha.StylePriority.UsePadding = False
    Me.Dienthoai_canhan_cha.StylePriority.UseTextAlignment = False
    Me.Dienthoai_canhan_cha.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
    Me.Dienthoai_canhan_cha.Weight = 0.5926234029141494R
    '
    'XrTableCell1
    '
    Me.XrTableCell1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
    Me.XrTableCell1.Name = "XrTableCell1"
    Me.XrTableCell1.StylePriority.UseFont = False
    Me.XrTableCell1.StylePriority.UseTextAlignment = False
    Me.XrTableCell1.Text = "Điện thoại cố định:"
    Me.XrTableCell1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
    Me.XrTableCell1.Weight = 0.6492156403013818R
    '
    'Dien_thoai_NR
    '
    Me.Dien_thoai_NR.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
    Me.Dien_thoai_NR.Name = "Dien_thoai_NR"
    Me.Dien_thoai_NR.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
    Me.Dien_thoai_NR.StylePriority.UseFont = False
    Me.Dien_thoai_NR.StylePriority.UsePadding = False
    Me.Dien_thoai_NR.StylePriority.UseTextAlignment = False
    Me.Dien_thoai_NR.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
    Me.Dien_thoai_NR.Weight = 0.44104967959001645R
    '
    'XrTableCell25
    '
    Me.XrTableCell25.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
    Me.XrTableCell25.Name = "XrTableCell25"
    Me.XrTableCell25.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
    Me.XrTableCell25.StylePriority.UseFont = False
    Me.XrTableCell25.StylePriority.UsePadding = False
    Me.XrTableCell25.StylePriority.UseTextAlignment = False
    Me.XrTableCell25.Text = "MHS"
    Me.XrTableCell25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
    Me.XrTableCell25.Weight = 0.25709326779860076R
    '
    'Ma_ho_so1
    '
    Me.Ma_ho_so1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
    Me.Ma_ho_so1.Name = "Ma_ho_so1"
    Me.Ma_ho_so1.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
    Me.Ma_ho_so1.StylePriority.UseFont = False
    Me.Ma_ho_so1.StylePriority.UsePadding = False
    Me.Ma_ho_so1.StylePriority.UseTextAlignment = False
    Me.Ma_ho_so1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
    Me.Ma_ho_so1.Weight = 0.5229078131783302R
    '
    'XrLine1
    '
    Me.XrLine1.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
    Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(38.00002!, 0.0!)
    Me.XrLine1.Name = "XrLine1"
    Me.XrLine1.SizeF = New System.Drawing.SizeF(521.5414!, 16.0834!)
    '
    'XrLine4
    '
    Me.XrLine4.LineDirection = DevExpress.XtraReports.UI.LineDirection.BackSlant
    Me.XrLine4.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
    Me.XrLine4.LocationFloat = New DevExpress.Utils.PointFloat(546.5415!, 11.45834!)
    Me.XrLine4.Name = "XrLine4"
    Me.XrLine4.SizeF = New System.Drawing.SizeF(27.08331!, 87.00001!)
    '
    'TopMargin
    '
    Me.TopMargin.HeightF = 8.0!
    Me.TopMargin.Name = "TopMargin"
    Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
    Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
    '
    'BottomMargin
    '
    Me.BottomMargin.HeightF = 9.0!
    Me.BottomMargin.Name = "BottomMargin"
    Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
    Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
    '
    'XrLine3
    '
    Me.XrLine3.LineDirection = DevExpress.XtraReports.UI.LineDirection.BackSlant
    Me.XrLine3.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
    Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(23.00002!, 9.0!)
    Me.XrLine3.Name = "XrLine3"
    Me.XrLine3.SizeF = New System.Drawing.SizeF(27.08332!, 85.00001!)
    '
    'rptSTUDENT_DSHS
    '
    Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin})
    Me.Margins = New System.Drawing.Printing.Margins(0, 0, 8, 9)
    Me.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
    Me.Version = "10.1"
    CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

  End Sub
  Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
  Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
  Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
  Friend WithEvents XrLine5 As DevExpress.XtraReports.UI.XRLine
  Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
  Friend WithEvents XrTableRow11 As DevExpress.XtraReports.UI.XRTableRow
  Friend WithEvents Ho_ten_cha As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents XrTableRow12 As DevExpress.XtraReports.UI.XRTableRow
  Friend WithEvents Dia_chi_bao_tin As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents XrTableRow13 As DevExpress.XtraReports.UI.XRTableRow
  Friend WithEvents XrTableCell28 As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents Dienthoai_canhan_cha As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents Dien_thoai_NR As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents XrTableCell25 As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents Ma_ho_so1 As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
  Friend WithEvents XrLine4 As DevExpress.XtraReports.UI.XRLine
  Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
End Class
