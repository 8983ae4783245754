<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptTongHopPhanTramDRL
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
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.Hoc_ky = New DevExpress.XtraReports.UI.XRTableCell()
        Me.SLSX = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TLXS = New DevExpress.XtraReports.UI.XRTableCell()
        Me.SLTot = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TLTot = New DevExpress.XtraReports.UI.XRTableCell()
        Me.SLKha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TLKha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.SLTB = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TLTB = New DevExpress.XtraReports.UI.XRTableCell()
        Me.SLTBK = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TLTBK = New DevExpress.XtraReports.UI.XRTableCell()
        Me.SLYeu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TLYeu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.SLKem = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TLKem = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tieu_de_nguoi_ki1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_chuc_danh1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.SL_XS = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XL_XS = New DevExpress.XtraReports.UI.XRTableCell()
        Me.SL_Tot = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XL_Tot = New DevExpress.XtraReports.UI.XRTableCell()
        Me.SL_Kha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Xl_Kha = New DevExpress.XtraReports.UI.XRTableCell()
        Me.SL_TB = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TL_TB = New DevExpress.XtraReports.UI.XRTableCell()
        Me.SL_TBK = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XL_TBK = New DevExpress.XtraReports.UI.XRTableCell()
        Me.SL_Yeu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XL_Yeu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.SL_kem = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XL_kem = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Tieu_de = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_noi_ky = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ten_truong = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ten_bo = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.Tieu_de_2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        Me.Detail.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Detail.HeightF = 25.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.StylePriority.UseBorderColor = False
        Me.Detail.StylePriority.UseBorders = False
        Me.Detail.StylePriority.UseFont = False
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable2
        '
        Me.XrTable2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable2.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow6})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(769.9999!, 25.0!)
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseFont = False
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.Hoc_ky, Me.SLSX, Me.TLXS, Me.SLTot, Me.TLTot, Me.SLKha, Me.TLKha, Me.SLTB, Me.TLTB, Me.SLTBK, Me.TLTBK, Me.SLYeu, Me.TLYeu, Me.SLKem, Me.TLKem})
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Weight = 1.0R
        '
        'Hoc_ky
        '
        Me.Hoc_ky.Name = "Hoc_ky"
        Me.Hoc_ky.StylePriority.UseTextAlignment = False
        Me.Hoc_ky.Text = "Học kỳ I"
        Me.Hoc_ky.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Hoc_ky.Weight = 0.36813791105464094R
        '
        'SLSX
        '
        Me.SLSX.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.SLSX.Name = "SLSX"
        Me.SLSX.StylePriority.UseFont = False
        Me.SLSX.StylePriority.UseTextAlignment = False
        Me.SLSX.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.SLSX.Weight = 0.18143348382122715R
        '
        'TLXS
        '
        Me.TLXS.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.TLXS.Name = "TLXS"
        Me.TLXS.StylePriority.UseFont = False
        Me.TLXS.StylePriority.UseTextAlignment = False
        Me.TLXS.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TLXS.Weight = 0.20529709235153304R
        '
        'SLTot
        '
        Me.SLTot.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.SLTot.Name = "SLTot"
        Me.SLTot.StylePriority.UseFont = False
        Me.SLTot.StylePriority.UseTextAlignment = False
        Me.SLTot.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.SLTot.Weight = 0.21543043394323158R
        '
        'TLTot
        '
        Me.TLTot.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.TLTot.Name = "TLTot"
        Me.TLTot.StylePriority.UseFont = False
        Me.TLTot.StylePriority.UseTextAlignment = False
        Me.TLTot.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TLTot.Weight = 0.19122727769615205R
        '
        'SLKha
        '
        Me.SLKha.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.SLKha.Name = "SLKha"
        Me.SLKha.StylePriority.UseFont = False
        Me.SLKha.StylePriority.UseTextAlignment = False
        Me.SLKha.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.SLKha.Weight = 0.18067101781914666R
        '
        'TLKha
        '
        Me.TLKha.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.TLKha.Name = "TLKha"
        Me.TLKha.StylePriority.UseFont = False
        Me.TLKha.StylePriority.UseTextAlignment = False
        Me.TLKha.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TLKha.Weight = 0.1745131068811973R
        '
        'SLTB
        '
        Me.SLTB.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.SLTB.Name = "SLTB"
        Me.SLTB.StylePriority.UseFont = False
        Me.SLTB.StylePriority.UseTextAlignment = False
        Me.SLTB.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.SLTB.Weight = 0.1763007531460986R
        '
        'TLTB
        '
        Me.TLTB.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.TLTB.Name = "TLTB"
        Me.TLTB.StylePriority.UseFont = False
        Me.TLTB.StylePriority.UseTextAlignment = False
        Me.TLTB.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TLTB.Weight = 0.17630047075937316R
        '
        'SLTBK
        '
        Me.SLTBK.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.SLTBK.Name = "SLTBK"
        Me.SLTBK.StylePriority.UseFont = False
        Me.SLTBK.StylePriority.UseTextAlignment = False
        Me.SLTBK.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.SLTBK.Weight = 0.1511340941557887R
        '
        'TLTBK
        '
        Me.TLTBK.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.TLTBK.Name = "TLTBK"
        Me.TLTBK.StylePriority.UseFont = False
        Me.TLTBK.StylePriority.UseTextAlignment = False
        Me.TLTBK.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TLTBK.Weight = 0.1735854200856108R
        '
        'SLYeu
        '
        Me.SLYeu.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.SLYeu.Name = "SLYeu"
        Me.SLYeu.StylePriority.UseFont = False
        Me.SLYeu.StylePriority.UseTextAlignment = False
        Me.SLYeu.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.SLYeu.Weight = 0.1879168215454932R
        '
        'TLYeu
        '
        Me.TLYeu.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.TLYeu.Name = "TLYeu"
        Me.TLYeu.StylePriority.UseFont = False
        Me.TLYeu.StylePriority.UseTextAlignment = False
        Me.TLYeu.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TLYeu.Weight = 0.225510320069921R
        '
        'SLKem
        '
        Me.SLKem.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.SLKem.Name = "SLKem"
        Me.SLKem.StylePriority.UseFont = False
        Me.SLKem.StylePriority.UseTextAlignment = False
        Me.SLKem.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.SLKem.Weight = 0.21715653392374612R
        '
        'TLKem
        '
        Me.TLKem.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.TLKem.Name = "TLKem"
        Me.TLKem.StylePriority.UseFont = False
        Me.TLKem.StylePriority.UseTextAlignment = False
        Me.TLKem.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TLKem.Weight = 0.17538526274683974R
        '
        'Tieu_de_nguoi_ki1
        '
        Me.Tieu_de_nguoi_ki1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Tieu_de_nguoi_ki1.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_nguoi_ki1.LocationFloat = New DevExpress.Utils.PointFloat(428.9166!, 184.0417!)
        Me.Tieu_de_nguoi_ki1.Name = "Tieu_de_nguoi_ki1"
        Me.Tieu_de_nguoi_ki1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_nguoi_ki1.SizeF = New System.Drawing.SizeF(317.4583!, 23.0!)
        Me.Tieu_de_nguoi_ki1.StylePriority.UseBorders = False
        Me.Tieu_de_nguoi_ki1.StylePriority.UseFont = False
        Me.Tieu_de_nguoi_ki1.StylePriority.UseTextAlignment = False
        Me.Tieu_de_nguoi_ki1.Text = "TRƯỜNG CAO ĐẲNG NGHỀ"
        Me.Tieu_de_nguoi_ki1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_chuc_danh1
        '
        Me.Tieu_de_chuc_danh1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Tieu_de_chuc_danh1.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_chuc_danh1.LocationFloat = New DevExpress.Utils.PointFloat(428.9166!, 30.83331!)
        Me.Tieu_de_chuc_danh1.Multiline = True
        Me.Tieu_de_chuc_danh1.Name = "Tieu_de_chuc_danh1"
        Me.Tieu_de_chuc_danh1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_chuc_danh1.SizeF = New System.Drawing.SizeF(317.4583!, 23.0!)
        Me.Tieu_de_chuc_danh1.StylePriority.UseBorders = False
        Me.Tieu_de_chuc_danh1.StylePriority.UseFont = False
        Me.Tieu_de_chuc_danh1.StylePriority.UseTextAlignment = False
        Me.Tieu_de_chuc_danh1.Text = "VĨNH AN MẪU"
        Me.Tieu_de_chuc_danh1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTable1
        '
        Me.XrTable1.Borders = CType((((((((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.None) _
                    Or DevExpress.XtraPrinting.BorderSide.Left) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.None), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 234.5417!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1, Me.XrTableRow2})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(769.9999!, 49.99998!)
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell6, Me.XrTableCell4, Me.XrTableCell1, Me.XrTableCell5, Me.XrTableCell8, Me.XrTableCell2, Me.XrTableCell14, Me.XrTableCell3})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.StylePriority.UseBorders = False
        Me.XrTableCell6.StylePriority.UseTextAlignment = False
        Me.XrTableCell6.Text = "Xếp loại"
        Me.XrTableCell6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell6.Weight = 0.36813791105464094R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Borders = CType((((((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.None) _
                    Or DevExpress.XtraPrinting.BorderSide.Left) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.StylePriority.UseBorders = False
        Me.XrTableCell4.StylePriority.UseFont = False
        Me.XrTableCell4.StylePriority.UseTextAlignment = False
        Me.XrTableCell4.Text = "Xuất sắc"
        Me.XrTableCell4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell4.Weight = 0.38673045727309574R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.StylePriority.UseFont = False
        Me.XrTableCell1.StylePriority.UseTextAlignment = False
        Me.XrTableCell1.Text = "Tốt "
        Me.XrTableCell1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell1.Weight = 0.4066577413642996R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.StylePriority.UseFont = False
        Me.XrTableCell5.StylePriority.UseTextAlignment = False
        Me.XrTableCell5.Text = "Khá"
        Me.XrTableCell5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell5.Weight = 0.3551840949754278R
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.StylePriority.UseFont = False
        Me.XrTableCell8.StylePriority.UseTextAlignment = False
        Me.XrTableCell8.Text = "TB"
        Me.XrTableCell8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell8.Weight = 0.3526013547310447R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.StylePriority.UseFont = False
        Me.XrTableCell2.StylePriority.UseTextAlignment = False
        Me.XrTableCell2.Text = "TB Khá"
        Me.XrTableCell2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell2.Weight = 0.324719502315491R
        '
        'XrTableCell14
        '
        Me.XrTableCell14.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.StylePriority.UseFont = False
        Me.XrTableCell14.StylePriority.UseTextAlignment = False
        Me.XrTableCell14.Text = "Yếu"
        Me.XrTableCell14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell14.Weight = 0.41342714161541416R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Borders = CType((((((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.None) _
                    Or DevExpress.XtraPrinting.BorderSide.Left) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.StylePriority.UseBorders = False
        Me.XrTableCell3.StylePriority.UseFont = False
        Me.XrTableCell3.StylePriority.UseTextAlignment = False
        Me.XrTableCell3.Text = "Kém"
        Me.XrTableCell3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell3.Weight = 0.39254179667058586R
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell7, Me.SL_XS, Me.XL_XS, Me.SL_Tot, Me.XL_Tot, Me.SL_Kha, Me.Xl_Kha, Me.SL_TB, Me.TL_TB, Me.SL_TBK, Me.XL_TBK, Me.SL_Yeu, Me.XL_Yeu, Me.SL_kem, Me.XL_kem})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.StylePriority.UseTextAlignment = False
        Me.XrTableCell7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell7.Weight = 0.36813791105464094R
        '
        'SL_XS
        '
        Me.SL_XS.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.SL_XS.Name = "SL_XS"
        Me.SL_XS.StylePriority.UseFont = False
        Me.SL_XS.StylePriority.UseTextAlignment = False
        Me.SL_XS.Text = "SL"
        Me.SL_XS.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.SL_XS.Weight = 0.18143348382122715R
        '
        'XL_XS
        '
        Me.XL_XS.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.XL_XS.Name = "XL_XS"
        Me.XL_XS.StylePriority.UseFont = False
        Me.XL_XS.StylePriority.UseTextAlignment = False
        Me.XL_XS.Text = "Tỷ lệ"
        Me.XL_XS.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XL_XS.Weight = 0.20529703290170082R
        '
        'SL_Tot
        '
        Me.SL_Tot.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.SL_Tot.Name = "SL_Tot"
        Me.SL_Tot.StylePriority.UseFont = False
        Me.SL_Tot.StylePriority.UseTextAlignment = False
        Me.SL_Tot.Text = "SL"
        Me.SL_Tot.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.SL_Tot.Weight = 0.21543049339306375R
        '
        'XL_Tot
        '
        Me.XL_Tot.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.XL_Tot.Name = "XL_Tot"
        Me.XL_Tot.StylePriority.UseFont = False
        Me.XL_Tot.StylePriority.UseTextAlignment = False
        Me.XL_Tot.Text = "Tỷ lệ"
        Me.XL_Tot.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XL_Tot.Weight = 0.19122727769615205R
        '
        'SL_Kha
        '
        Me.SL_Kha.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.SL_Kha.Name = "SL_Kha"
        Me.SL_Kha.StylePriority.UseFont = False
        Me.SL_Kha.StylePriority.UseTextAlignment = False
        Me.SL_Kha.Text = "SL"
        Me.SL_Kha.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.SL_Kha.Weight = 0.18067101781914666R
        '
        'Xl_Kha
        '
        Me.Xl_Kha.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.Xl_Kha.Name = "Xl_Kha"
        Me.Xl_Kha.StylePriority.UseFont = False
        Me.Xl_Kha.StylePriority.UseTextAlignment = False
        Me.Xl_Kha.Text = "Tỷ lệ"
        Me.Xl_Kha.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Xl_Kha.Weight = 0.17451307715628117R
        '
        'SL_TB
        '
        Me.SL_TB.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.SL_TB.Name = "SL_TB"
        Me.SL_TB.StylePriority.UseFont = False
        Me.SL_TB.StylePriority.UseTextAlignment = False
        Me.SL_TB.Text = "SL"
        Me.SL_TB.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.SL_TB.Weight = 0.1763005782551174R
        '
        'TL_TB
        '
        Me.TL_TB.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.TL_TB.Name = "TL_TB"
        Me.TL_TB.StylePriority.UseFont = False
        Me.TL_TB.StylePriority.UseTextAlignment = False
        Me.TL_TB.Text = "Tỷ lệ"
        Me.TL_TB.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.TL_TB.Weight = 0.1763005782551174R
        '
        'SL_TBK
        '
        Me.SL_TBK.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.SL_TBK.Name = "SL_TBK"
        Me.SL_TBK.StylePriority.UseFont = False
        Me.SL_TBK.StylePriority.UseTextAlignment = False
        Me.SL_TBK.Text = "SL"
        Me.SL_TBK.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.SL_TBK.Weight = 0.15113442907527072R
        '
        'XL_TBK
        '
        Me.XL_TBK.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.XL_TBK.Name = "XL_TBK"
        Me.XL_TBK.StylePriority.UseFont = False
        Me.XL_TBK.StylePriority.UseTextAlignment = False
        Me.XL_TBK.Text = "Tỷ lệ"
        Me.XL_TBK.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XL_TBK.Weight = 0.17358518228628186R
        '
        'SL_Yeu
        '
        Me.SL_Yeu.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.SL_Yeu.Name = "SL_Yeu"
        Me.SL_Yeu.StylePriority.UseFont = False
        Me.SL_Yeu.StylePriority.UseTextAlignment = False
        Me.SL_Yeu.Text = "SL"
        Me.SL_Yeu.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.SL_Yeu.Weight = 0.1879168215454932R
        '
        'XL_Yeu
        '
        Me.XL_Yeu.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.XL_Yeu.Name = "XL_Yeu"
        Me.XL_Yeu.StylePriority.UseFont = False
        Me.XL_Yeu.StylePriority.UseTextAlignment = False
        Me.XL_Yeu.Text = "Tỷ lệ"
        Me.XL_Yeu.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XL_Yeu.Weight = 0.225510320069921R
        '
        'SL_kem
        '
        Me.SL_kem.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.SL_kem.Name = "SL_kem"
        Me.SL_kem.StylePriority.UseFont = False
        Me.SL_kem.StylePriority.UseTextAlignment = False
        Me.SL_kem.Text = "SL"
        Me.SL_kem.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.SL_kem.Weight = 0.21715653392374612R
        '
        'XL_kem
        '
        Me.XL_kem.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.XL_kem.Name = "XL_kem"
        Me.XL_kem.StylePriority.UseFont = False
        Me.XL_kem.StylePriority.UseTextAlignment = False
        Me.XL_kem.Text = "Tỷ lệ"
        Me.XL_kem.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XL_kem.Weight = 0.17538526274683974R
        '
        'Tieu_de
        '
        Me.Tieu_de.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Tieu_de.Font = New System.Drawing.Font("Times New Roman", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 124.0417!)
        Me.Tieu_de.Name = "Tieu_de"
        Me.Tieu_de.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de.SizeF = New System.Drawing.SizeF(770.0!, 34.45833!)
        Me.Tieu_de.StylePriority.UseBorders = False
        Me.Tieu_de.StylePriority.UseFont = False
        Me.Tieu_de.StylePriority.UseTextAlignment = False
        Me.Tieu_de.Text = "BẢNG ĐIỂM QUÁ TRÌNH RÈN LUYỆN CỦA HỌC SINH SINH VIÊN"
        Me.Tieu_de.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_noi_ky
        '
        Me.Tieu_de_noi_ky.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Tieu_de_noi_ky.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Italic)
        Me.Tieu_de_noi_ky.LocationFloat = New DevExpress.Utils.PointFloat(396.875!, 74.04169!)
        Me.Tieu_de_noi_ky.Name = "Tieu_de_noi_ky"
        Me.Tieu_de_noi_ky.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_noi_ky.SizeF = New System.Drawing.SizeF(373.125!, 23.0!)
        Me.Tieu_de_noi_ky.StylePriority.UseBorders = False
        Me.Tieu_de_noi_ky.StylePriority.UseFont = False
        Me.Tieu_de_noi_ky.StylePriority.UseTextAlignment = False
        Me.Tieu_de_noi_ky.Text = "Tp.Hồ Chí Minh, ngày 30 tháng 11 năm 1993"
        Me.Tieu_de_noi_ky.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLine2
        '
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(71.875!, 56.99997!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(226.25!, 23.00002!)
        '
        'XrLine1
        '
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(478.125!, 34.00002!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(208.5417!, 23.00002!)
        '
        'XrLabel1
        '
        Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel1.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 46.00003!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(372.6667!, 23.0!)
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "BỘ LAO ĐỘNG THƯƠNG BINH VÀ XÃ HỘI"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_ten_truong
        '
        Me.Tieu_de_ten_truong.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Tieu_de_ten_truong.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_ten_truong.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 22.99995!)
        Me.Tieu_de_ten_truong.Name = "Tieu_de_ten_truong"
        Me.Tieu_de_ten_truong.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ten_truong.SizeF = New System.Drawing.SizeF(372.6666!, 23.0!)
        Me.Tieu_de_ten_truong.StylePriority.UseBorders = False
        Me.Tieu_de_ten_truong.StylePriority.UseFont = False
        Me.Tieu_de_ten_truong.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_truong.Text = "TRƯỜNG CAO ĐẲNG NGHỀ"
        Me.Tieu_de_ten_truong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel4
        '
        Me.XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(396.8748!, 0.0!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(373.1252!, 23.0!)
        Me.XrLabel4.StylePriority.UseBorders = False
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "CỘNG HOÀ XÃ HỘI CHỦ NGHĨA VIỆT NAM"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel5
        '
        Me.XrLabel5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel5.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(396.875!, 22.99995!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(373.125!, 23.0!)
        Me.XrLabel5.StylePriority.UseBorders = False
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "Độc lập - Tự do - Hạnh phúc"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_ten_bo
        '
        Me.Tieu_de_ten_bo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Tieu_de_ten_bo.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_ten_bo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.Tieu_de_ten_bo.Name = "Tieu_de_ten_bo"
        Me.Tieu_de_ten_bo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_ten_bo.SizeF = New System.Drawing.SizeF(372.6666!, 23.0!)
        Me.Tieu_de_ten_bo.StylePriority.UseBorders = False
        Me.Tieu_de_ten_bo.StylePriority.UseFont = False
        Me.Tieu_de_ten_bo.StylePriority.UseTextAlignment = False
        Me.Tieu_de_ten_bo.Text = "VĨNH AN MẪU"
        Me.Tieu_de_ten_bo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 20.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 25.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Tieu_de_2, Me.XrTable1, Me.XrLabel4, Me.Tieu_de, Me.Tieu_de_noi_ky, Me.XrLine2, Me.XrLine1, Me.XrLabel1, Me.Tieu_de_ten_truong, Me.Tieu_de_ten_bo, Me.XrLabel5})
        Me.PageHeader.HeightF = 284.5417!
        Me.PageHeader.Name = "PageHeader"
        '
        'Tieu_de_2
        '
        Me.Tieu_de_2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Tieu_de_2.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 190.0001!)
        Me.Tieu_de_2.Name = "Tieu_de_2"
        Me.Tieu_de_2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Tieu_de_2.SizeF = New System.Drawing.SizeF(748.1249!, 34.45834!)
        Me.Tieu_de_2.StylePriority.UseBorders = False
        Me.Tieu_de_2.StylePriority.UseFont = False
        Me.Tieu_de_2.StylePriority.UseTextAlignment = False
        Me.Tieu_de_2.Text = "I. Dữ liệu toàn trường"
        Me.Tieu_de_2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Tieu_de_chuc_danh1, Me.Tieu_de_nguoi_ki1})
        Me.ReportFooter.HeightF = 243.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'rptTongHopPhanTramDRL
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.PageHeader, Me.ReportFooter})
        Me.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.Margins = New System.Drawing.Printing.Margins(15, 42, 20, 25)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Version = "10.1"
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents Tieu_de_ten_bo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ten_truong As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Tieu_de_noi_ky As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tieu_de_chuc_danh1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_nguoi_ki1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XL_XS As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XL_Tot As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Xl_Kha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XL_TBK As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XL_Yeu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XL_kem As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents SL_XS As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents SL_Tot As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents SL_Kha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents SL_TBK As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents SL_Yeu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents SL_kem As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tieu_de_2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow6 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents Hoc_ky As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents SLSX As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TLXS As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents SLTot As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TLTot As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents SLKha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TLKha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents SLTBK As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TLTBK As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents SLYeu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TLYeu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents SLKem As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TLKem As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TL_TB As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents SL_TB As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents SLTB As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TLTB As DevExpress.XtraReports.UI.XRTableCell
End Class
