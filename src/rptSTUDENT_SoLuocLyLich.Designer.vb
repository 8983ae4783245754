Partial Class rptSTUDENT_SoLuocLyLich
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the report designer
    'It can be modified using the report designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSTUDENT_SoLuocLyLich))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.XrPageBreak1 = New DevExpress.XtraReports.UI.XRPageBreak
        Me.XrTable8 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow14 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell26 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow15 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell25 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow16 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell27 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable7 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow13 = New DevExpress.XtraReports.UI.XRTableRow
        Me.STT = New DevExpress.XtraReports.UI.XRTableCell
        Me.Ten_mon_hoc = New DevExpress.XtraReports.UI.XRTableCell
        Me.Diem1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.Diem2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.Diem_tong_ket = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable6 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow12 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrLine6 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine
        Me.XrTable5 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow9 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow10 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow11 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrLabel30 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell23 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell24 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow17 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell28 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell29 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow18 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell30 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell31 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell34 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell32 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell33 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.So_DK = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel29 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.Gioi_tinh = New DevExpress.XtraReports.UI.XRLabel
        Me.Ho_va_ten_vo_chong = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel28 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLine4 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel
        Me.Ngay_vao_dang1 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel
        Me.Ho_va_ten = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel27 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel26 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLine5 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel
        Me.Ngay_vao_doan = New DevExpress.XtraReports.UI.XRLabel
        Me.Ten_thuong_goi = New DevExpress.XtraReports.UI.XRLabel
        Me.Nghe_nghiep_me = New DevExpress.XtraReports.UI.XRLabel
        Me.Noi_sinh = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel
        Me.Nghe_nghiep_bo = New DevExpress.XtraReports.UI.XRLabel
        Me.Ho_va_ten_me = New DevExpress.XtraReports.UI.XRLabel
        Me.Que_quan = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel
        Me.Trinh_do = New DevExpress.XtraReports.UI.XRLabel
        Me.Ngay_sinh = New DevExpress.XtraReports.UI.XRLabel
        Me.Nghe_nghiep_vo_chong = New DevExpress.XtraReports.UI.XRLabel
        Me.Dan_toc = New DevExpress.XtraReports.UI.XRLabel
        Me.Ho_va_ten_bo = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel
        Me.Dia_chi_tt = New DevExpress.XtraReports.UI.XRLabel
        Me.Doi_tuong_chinh_sach = New DevExpress.XtraReports.UI.XRLabel
        Me.Dia_chi_lien_lac = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine
        Me.Ngay_vao_dang2 = New DevExpress.XtraReports.UI.XRLabel
        Me.Dien_thoai = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo
        CType(Me.XrTable8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        'Detail
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageBreak1, Me.XrTable8, Me.XrTable7, Me.XrTable6, Me.XrTable5, Me.XrTable4, Me.XrTable3, Me.XrTable2, Me.XrLabel1, Me.XrTable1})
        Me.Detail.HeightF = 1038.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        'XrPageBreak1
        Me.XrPageBreak1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 531.25!)
        Me.XrPageBreak1.Name = "XrPageBreak1"
        'XrTable8
        Me.XrTable8.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable8.LocationFloat = New DevExpress.Utils.PointFloat(422.9164!, 900.2083!)
        Me.XrTable8.Name = "XrTable8"
        Me.XrTable8.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow14, Me.XrTableRow15, Me.XrTableRow16})
        Me.XrTable8.SizeF = New System.Drawing.SizeF(312.2498!, 75.0!)
        Me.XrTable8.StylePriority.UseBorders = False
        Me.XrTable8.StylePriority.UseTextAlignment = False
        Me.XrTable8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        'XrTableRow14
        Me.XrTableRow14.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell26})
        Me.XrTableRow14.Name = "XrTableRow14"
        Me.XrTableRow14.Weight = 1.0R
        'XrTableCell26
        Me.XrTableCell26.Name = "XrTableCell26"
        Me.XrTableCell26.Text = "Quyết định công nhận tốt nghiệp số: "
        Me.XrTableCell26.Weight = 3.0R
        'XrTableRow15
        Me.XrTableRow15.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell25})
        Me.XrTableRow15.Name = "XrTableRow15"
        Me.XrTableRow15.Weight = 1.0R
        'XrTableCell25
        Me.XrTableCell25.Name = "XrTableCell25"
        Me.XrTableCell25.Text = "Chứng chỉ sơ cấp nghề số:"
        Me.XrTableCell25.Weight = 3.0R
        'XrTableRow16
        Me.XrTableRow16.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell27})
        Me.XrTableRow16.Name = "XrTableRow16"
        Me.XrTableRow16.Weight = 1.0R
        'XrTableCell27
        Me.XrTableCell27.Name = "XrTableCell27"
        Me.XrTableCell27.Text = "Ngày cấp chứngchỉ sơ cấp nghề: .."
        Me.XrTableCell27.Weight = 3.0R
        'XrTable7
        Me.XrTable7.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable7.LocationFloat = New DevExpress.Utils.PointFloat(0.9999911!, 787.5!)
        Me.XrTable7.Name = "XrTable7"
        Me.XrTable7.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow13})
        Me.XrTable7.SizeF = New System.Drawing.SizeF(421.9164!, 30.83331!)
        Me.XrTable7.StylePriority.UseBorders = False
        Me.XrTable7.StylePriority.UseTextAlignment = False
        Me.XrTable7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        'XrTableRow13
        Me.XrTableRow13.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.STT, Me.Ten_mon_hoc, Me.Diem1, Me.Diem2, Me.Diem_tong_ket})
        Me.XrTableRow13.Name = "XrTableRow13"
        Me.XrTableRow13.Weight = 1.0R
        'STT
        Me.STT.Name = "STT"
        Me.STT.Text = "1"
        Me.STT.Weight = 0.2920833843667572R
        'Ten_mon_hoc
        Me.Ten_mon_hoc.Name = "Ten_mon_hoc"
        Me.Ten_mon_hoc.Text = "Lập trình C#"
        Me.Ten_mon_hoc.Weight = 1.6979169211706673R
        'Diem1
        Me.Diem1.Name = "Diem1"
        Me.Diem1.Text = "10"
        Me.Diem1.Weight = 0.720415892370263R
        'Diem2
        Me.Diem2.Name = "Diem2"
        Me.Diem2.Text = "9"
        Me.Diem2.Weight = 0.6083346156783207R
        'Diem_tong_ket
        Me.Diem_tong_ket.Name = "Diem_tong_ket"
        Me.Diem_tong_ket.Text = "9,5"
        Me.Diem_tong_ket.Weight = 0.9004134625370386R
        'XrTable6
        Me.XrTable6.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable6.LocationFloat = New DevExpress.Utils.PointFloat(522.9164!, 789.0627!)
        Me.XrTable6.Name = "XrTable6"
        Me.XrTable6.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow12})
        Me.XrTable6.SizeF = New System.Drawing.SizeF(212.2498!, 111.1456!)
        Me.XrTable6.StylePriority.UseBorders = False
        'XrTableRow12
        Me.XrTableRow12.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell21})
        Me.XrTableRow12.Name = "XrTableRow12"
        Me.XrTableRow12.Weight = 1.0R
        'XrTableCell21
        Me.XrTableCell21.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine6, Me.XrLine2, Me.XrLine1})
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.Weight = 3.0R
        'XrLine6
        Me.XrLine6.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLine6.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine6.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 78.14563!)
        Me.XrLine6.Name = "XrLine6"
        Me.XrLine6.SizeF = New System.Drawing.SizeF(212.2498!, 23.0!)
        Me.XrLine6.StylePriority.UseBorders = False
        'XrLine2
        Me.XrLine2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLine2.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 23.27063!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(212.25!, 23.0!)
        Me.XrLine2.StylePriority.UseBorders = False
        'XrLine1
        Me.XrLine1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLine1.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 46.27063!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(212.25!, 23.0!)
        Me.XrLine1.StylePriority.UseBorders = False
        'XrTable5
        Me.XrTable5.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable5.LocationFloat = New DevExpress.Utils.PointFloat(522.9164!, 696.8751!)
        Me.XrTable5.Name = "XrTable5"
        Me.XrTable5.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow9, Me.XrTableRow10, Me.XrTableRow11})
        Me.XrTable5.SizeF = New System.Drawing.SizeF(212.25!, 92.18756!)
        Me.XrTable5.StylePriority.UseBorders = False
        Me.XrTable5.StylePriority.UseTextAlignment = False
        Me.XrTable5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        'XrTableRow9
        Me.XrTableRow9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell10})
        Me.XrTableRow9.Name = "XrTableRow9"
        Me.XrTableRow9.Weight = 1.0R
        'XrTableCell10
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Text = "Xếp loại kết quả rèn luyện"
        Me.XrTableCell10.Weight = 3.0R
        'XrTableRow10
        Me.XrTableRow10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell12})
        Me.XrTableRow10.Name = "XrTableRow10"
        Me.XrTableRow10.Weight = 1.0R
        'XrTableCell12
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Text = "...................................."
        Me.XrTableCell12.Weight = 3.0R
        'XrTableRow11
        Me.XrTableRow11.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell16})
        Me.XrTableRow11.Name = "XrTableRow11"
        Me.XrTableRow11.Weight = 1.0R
        'XrTableCell16
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.Text = "Tóm tắt nhận xét: "
        Me.XrTableCell16.Weight = 3.0R
        'XrTable4
        Me.XrTable4.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable4.LocationFloat = New DevExpress.Utils.PointFloat(422.9164!, 696.875!)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4, Me.XrTableRow5, Me.XrTableRow6, Me.XrTableRow7, Me.XrTableRow8})
        Me.XrTable4.SizeF = New System.Drawing.SizeF(99.99997!, 203.3333!)
        Me.XrTable4.StylePriority.UseBorders = False
        Me.XrTable4.StylePriority.UseTextAlignment = False
        Me.XrTable4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        'XrTableRow4
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell9})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Weight = 1.0000009310451428R
        'XrTableCell9
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.StylePriority.UseTextAlignment = False
        Me.XrTableCell9.Text = "Điểm kiểm tra kết thúc khoá học"
        Me.XrTableCell9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell9.Weight = 3.0R
        'XrTableRow5
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell13, Me.XrTableCell11})
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Weight = 0.48813482376674633R
        'XrTableCell13
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Text = "Lần 1"
        Me.XrTableCell13.Weight = 1.5959341708606072R
        'XrTableCell11
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Text = "Lần 2"
        Me.XrTableCell11.Weight = 1.4040658291393928R
        'XrTableRow6
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell14, Me.XrTableCell15})
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Weight = 0.4881357548118892R
        'XrTableCell14
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.Text = "8"
        Me.XrTableCell14.Weight = 1.5959335932416103R
        'XrTableCell15
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.Text = "9"
        Me.XrTableCell15.Weight = 1.4040664067583897R
        'XrTableRow7
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell18})
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Weight = 0.8135596497528068R
        'XrTableCell18
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.StylePriority.UseTextAlignment = False
        Me.XrTableCell18.Text = "Điểm xếp loại tốt nghiệp"
        Me.XrTableCell18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell18.Weight = 3.0R
        'XrTableRow8
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell17})
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTableRow8.Weight = 0.5186444592969508R
        'XrTableCell17
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.Text = "9"
        Me.XrTableCell17.Weight = 3.0R
        'XrTable3
        Me.XrTable3.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 696.875!)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.XrTable3.SizeF = New System.Drawing.SizeF(422.9164!, 90.625!)
        Me.XrTable3.StylePriority.UseBorders = False
        Me.XrTable3.StylePriority.UseTextAlignment = False
        Me.XrTable3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        'XrTableRow3
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell5, Me.XrTableCell6, Me.XrTableCell8, Me.XrTableCell7})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Weight = 1.0R
        'XrTableCell5
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Text = "STT"
        Me.XrTableCell5.Weight = 0.30208328247070315R
        'XrTableCell6
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Text = "Tên mô-đun/môn học"
        Me.XrTableCell6.Weight = 1.6979167175292968R
        'XrTableCell8
        Me.XrTableCell8.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel30, Me.XrLabel4, Me.XrLabel2})
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Weight = 1.3287515258789064R
        'XrLabel30
        Me.XrLabel30.LocationFloat = New DevExpress.Utils.PointFloat(72.04169!, 61.45837!)
        Me.XrLabel30.Name = "XrLabel30"
        Me.XrLabel30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel30.SizeF = New System.Drawing.SizeF(60.83344!, 29.16663!)
        Me.XrLabel30.Text = "Lần 2"
        'XrLabel4
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 61.45837!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(72.04166!, 29.16663!)
        Me.XrLabel4.Text = "Lần 1"
        'XrLabel2
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(132.8751!, 61.45837!)
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "Kiểm tra hết mô-đun/môn học"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        'XrTableCell7
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Text = "Điểm tổng kết môn học"
        Me.XrTableCell7.Weight = 0.9004122924804688R
        'XrTable2
        Me.XrTable2.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.9999911!, 621.875!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2, Me.XrTableRow17, Me.XrTableRow18})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(734.9999!, 75.0!)
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseFont = False
        Me.XrTable2.StylePriority.UseTextAlignment = False
        Me.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        'XrTableRow2
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell23, Me.XrTableCell22, Me.XrTableCell24, Me.XrTableCell3, Me.XrTableCell4})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        'XrTableCell23
        Me.XrTableCell23.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell23.Name = "XrTableCell23"
        Me.XrTableCell23.StylePriority.UseBorders = False
        Me.XrTableCell23.StylePriority.UseTextAlignment = False
        Me.XrTableCell23.Text = "Lớp"
        Me.XrTableCell23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell23.Weight = 1.05572868347168R
        'XrTableCell22
        Me.XrTableCell22.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.StylePriority.UseBorders = False
        Me.XrTableCell22.StylePriority.UseTextAlignment = False
        Me.XrTableCell22.Text = "52PM1"
        Me.XrTableCell22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrTableCell22.Weight = 1.05572868347168R
        'XrTableCell24
        Me.XrTableCell24.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrTableCell24.Name = "XrTableCell24"
        Me.XrTableCell24.StylePriority.UseBorders = False
        Me.XrTableCell24.StylePriority.UseTextAlignment = False
        Me.XrTableCell24.Text = "Khóa"
        Me.XrTableCell24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell24.Weight = 1.05572868347168R
        'XrTableCell3
        Me.XrTableCell3.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.StylePriority.UseBorders = False
        Me.XrTableCell3.StylePriority.UseTextAlignment = False
        Me.XrTableCell3.Text = "52"
        Me.XrTableCell3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrTableCell3.Weight = 1.05572868347168R
        'XrTableCell4
        Me.XrTableCell4.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.StylePriority.UseBorders = False
        Me.XrTableCell4.Weight = 3.1270846557617187R
        'XrTableRow17
        Me.XrTableRow17.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow17.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell28, Me.XrTableCell29, Me.XrTableCell19, Me.XrTableCell20})
        Me.XrTableRow17.Name = "XrTableRow17"
        Me.XrTableRow17.StylePriority.UseBorders = False
        Me.XrTableRow17.Weight = 1.0R
        'XrTableCell28
        Me.XrTableCell28.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrTableCell28.Name = "XrTableCell28"
        Me.XrTableCell28.StylePriority.UseBorders = False
        Me.XrTableCell28.StylePriority.UseTextAlignment = False
        Me.XrTableCell28.Text = "            Thời gian đào tạo"
        Me.XrTableCell28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell28.Weight = 1.6497383497198983R
        'XrTableCell29
        Me.XrTableCell29.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell29.Name = "XrTableCell29"
        Me.XrTableCell29.StylePriority.UseBorders = False
        Me.XrTableCell29.StylePriority.UseTextAlignment = False
        Me.XrTableCell29.Text = "36"
        Me.XrTableCell29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell29.Weight = 1.2965116319333423R
        'XrTableCell19
        Me.XrTableCell19.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.StylePriority.UseBorders = False
        Me.XrTableCell19.Text = "tháng"
        Me.XrTableCell19.Weight = 1.2766647522334793R
        'XrTableCell20
        Me.XrTableCell20.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.StylePriority.UseBorders = False
        Me.XrTableCell20.StylePriority.UseTextAlignment = False
        Me.XrTableCell20.Text = "Kết quả học tập cuối khoá "
        Me.XrTableCell20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell20.Weight = 3.1270846557617187R
        'XrTableRow18
        Me.XrTableRow18.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow18.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell30, Me.XrTableCell31, Me.XrTableCell34, Me.XrTableCell32, Me.XrTableCell33})
        Me.XrTableRow18.Name = "XrTableRow18"
        Me.XrTableRow18.StylePriority.UseBorders = False
        Me.XrTableRow18.Weight = 1.0R
        'XrTableCell30
        Me.XrTableCell30.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell30.Multiline = True
        Me.XrTableCell30.Name = "XrTableCell30"
        Me.XrTableCell30.StylePriority.UseBorders = False
        Me.XrTableCell30.StylePriority.UseTextAlignment = False
        Me.XrTableCell30.Text = "(Từ"
        Me.XrTableCell30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell30.Weight = 1.0557288628317R
        'XrTableCell31
        Me.XrTableCell31.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell31.Name = "XrTableCell31"
        Me.XrTableCell31.StylePriority.UseBorders = False
        Me.XrTableCell31.StylePriority.UseTextAlignment = False
        Me.XrTableCell31.Text = "3/3/2011"
        Me.XrTableCell31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell31.Weight = 0.5940094755133392R
        'XrTableCell34
        Me.XrTableCell34.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell34.Name = "XrTableCell34"
        Me.XrTableCell34.StylePriority.UseBorders = False
        Me.XrTableCell34.StylePriority.UseTextAlignment = False
        Me.XrTableCell34.Text = "đến"
        Me.XrTableCell34.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell34.Weight = 0.34026213041741205R
        'XrTableCell32
        Me.XrTableCell32.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell32.Name = "XrTableCell32"
        Me.XrTableCell32.StylePriority.UseBorders = False
        Me.XrTableCell32.Text = "3/3/2014)"
        Me.XrTableCell32.Weight = 2.2329142651242684R
        'XrTableCell33
        Me.XrTableCell33.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell33.Name = "XrTableCell33"
        Me.XrTableCell33.StylePriority.UseBorders = False
        Me.XrTableCell33.Weight = 3.1270846557617187R
        'XrLabel1
        Me.XrLabel1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 553.125!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(735.9999!, 23.0!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "II. KẾT QUẢ HỌC TẬP TOÀN KHOÁ"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        'XrTable1
        Me.XrTable1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 9.999974!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(735.9999!, 498.9583!)
        Me.XrTable1.StylePriority.UseBorders = False
        'XrTableRow1
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell2})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        'XrTableCell1
        Me.XrTableCell1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.So_DK, Me.XrLabel29, Me.XrPictureBox1})
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.StylePriority.UseBorders = False
        Me.XrTableCell1.Weight = 1.3600000827533423R
        'So_DK
        Me.So_DK.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.So_DK.LocationFloat = New DevExpress.Utils.PointFloat(1.0!, 29.16667!)
        Me.So_DK.Name = "So_DK"
        Me.So_DK.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.So_DK.SizeF = New System.Drawing.SizeF(134.0!, 22.99998!)
        Me.So_DK.StylePriority.UseBorders = False
        Me.So_DK.StylePriority.UseTextAlignment = False
        Me.So_DK.Text = "So_DK"
        Me.So_DK.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        'XrLabel29
        Me.XrLabel29.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel29.LocationFloat = New DevExpress.Utils.PointFloat(4.000008!, 6.166667!)
        Me.XrLabel29.Name = "XrLabel29"
        Me.XrLabel29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrLabel29.SizeF = New System.Drawing.SizeF(127.875!, 18.83332!)
        Me.XrLabel29.StylePriority.UseBorders = False
        Me.XrLabel29.StylePriority.UseTextAlignment = False
        Me.XrLabel29.Text = "Số đăng ký"
        Me.XrLabel29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        'XrPictureBox1
        Me.XrPictureBox1.Image = CType(resources.GetObject("XrPictureBox1.Image"), System.Drawing.Image)
        Me.XrPictureBox1.LocationFloat = New DevExpress.Utils.PointFloat(0.9999911!, 54.16667!)
        Me.XrPictureBox1.Name = "XrPictureBox1"
        Me.XrPictureBox1.SizeF = New System.Drawing.SizeF(134.0!, 214.9999!)
        Me.XrPictureBox1.Sizing = DevExpress.XtraPrinting.ImageSizeMode.CenterImage
        'XrTableCell2
        Me.XrTableCell2.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Gioi_tinh, Me.Ho_va_ten_vo_chong, Me.XrLabel28, Me.XrLine4, Me.XrLabel23, Me.XrLabel22, Me.XrLabel15, Me.XrLabel7, Me.XrLabel10, Me.XrLabel9, Me.XrLabel14, Me.XrLabel17, Me.XrLabel20, Me.Ngay_vao_dang1, Me.XrLabel19, Me.Ho_va_ten, Me.XrLabel21, Me.XrLabel16, Me.XrLabel18, Me.XrLabel27, Me.XrLabel26, Me.XrLabel24, Me.XrLine5, Me.XrLabel25, Me.Ngay_vao_doan, Me.Ten_thuong_goi, Me.Nghe_nghiep_me, Me.Noi_sinh, Me.XrLabel11, Me.Nghe_nghiep_bo, Me.Ho_va_ten_me, Me.Que_quan, Me.XrLabel8, Me.Trinh_do, Me.Ngay_sinh, Me.Nghe_nghiep_vo_chong, Me.Dan_toc, Me.Ho_va_ten_bo, Me.XrLabel5, Me.XrLabel13, Me.Dia_chi_tt, Me.Doi_tuong_chinh_sach, Me.Dia_chi_lien_lac, Me.XrLine3, Me.Ngay_vao_dang2, Me.Dien_thoai, Me.XrLabel6})
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.StylePriority.UseBorders = False
        Me.XrTableCell2.Weight = 5.9999991739437375R
        'Gioi_tinh
        Me.Gioi_tinh.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Gioi_tinh.LocationFloat = New DevExpress.Utils.PointFloat(465.875!, 4.166667!)
        Me.Gioi_tinh.Name = "Gioi_tinh"
        Me.Gioi_tinh.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.Gioi_tinh.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.Gioi_tinh.StylePriority.UseBorders = False
        Me.Gioi_tinh.Text = "Nam"
        'Ho_va_ten_vo_chong
        Me.Ho_va_ten_vo_chong.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Ho_va_ten_vo_chong.LocationFloat = New DevExpress.Utils.PointFloat(10.0!, 294.1667!)
        Me.Ho_va_ten_vo_chong.Name = "Ho_va_ten_vo_chong"
        Me.Ho_va_ten_vo_chong.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ho_va_ten_vo_chong.SizeF = New System.Drawing.SizeF(112.5!, 23.0!)
        Me.Ho_va_ten_vo_chong.StylePriority.UseBorders = False
        Me.Ho_va_ten_vo_chong.Text = "Họ tên vợ (chồng)"
        'XrLabel28
        Me.XrLabel28.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel28.LocationFloat = New DevExpress.Utils.PointFloat(409.6249!, 411.1667!)
        Me.XrLabel28.Name = "XrLabel28"
        Me.XrLabel28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel28.SizeF = New System.Drawing.SizeF(65.625!, 23.0!)
        Me.XrLabel28.StylePriority.UseBorders = False
        Me.XrLabel28.Text = "Điện thoại:"
        'XrLine4
        Me.XrLine4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLine4.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine4.LocationFloat = New DevExpress.Utils.PointFloat(10.0!, 388.1667!)
        Me.XrLine4.Name = "XrLine4"
        Me.XrLine4.SizeF = New System.Drawing.SizeF(580.624!, 23.00003!)
        Me.XrLine4.StylePriority.UseBorders = False
        'XrLabel23
        Me.XrLabel23.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel23.LocationFloat = New DevExpress.Utils.PointFloat(10.0!, 340.1667!)
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel23.SizeF = New System.Drawing.SizeF(260.6665!, 22.99997!)
        Me.XrLabel23.StylePriority.UseBorders = False
        Me.XrLabel23.Text = "Nghề nghiệp làm trước khi vào học:"
        'XrLabel22
        Me.XrLabel22.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel22.LocationFloat = New DevExpress.Utils.PointFloat(286.9165!, 271.1667!)
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel22.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.XrLabel22.StylePriority.UseBorders = False
        Me.XrLabel22.Text = "Nghề nghiệp:"
        'XrLabel15
        Me.XrLabel15.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(10.0!, 198.1666!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(160.6667!, 23.00002!)
        Me.XrLabel15.StylePriority.UseBorders = False
        Me.XrLabel15.Text = "Ngày tham gia Đảng CSVN:"
        'XrLabel7
        Me.XrLabel7.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(9.999974!, 29.16667!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.XrLabel7.StylePriority.UseBorders = False
        Me.XrLabel7.Text = "Tên thường gọi:"
        'XrLabel10
        Me.XrLabel10.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(9.999974!, 102.1667!)
        Me.XrLabel10.Multiline = True
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(64.58334!, 23.0!)
        Me.XrLabel10.StylePriority.UseBorders = False
        Me.XrLabel10.Text = "Quê quán:"
        'XrLabel9
        Me.XrLabel9.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(9.999974!, 79.16666!)
        Me.XrLabel9.Multiline = True
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(64.58334!, 23.0!)
        Me.XrLabel9.StylePriority.UseBorders = False
        Me.XrLabel9.Text = "Nơi sinh:"
        'XrLabel14
        Me.XrLabel14.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(10.0!, 173.1666!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(214.7083!, 23.00002!)
        Me.XrLabel14.StylePriority.UseBorders = False
        Me.XrLabel14.Text = "Trình độ học vấn trước khi vào học:"
        'XrLabel17
        Me.XrLabel17.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(9.62499!, 221.1666!)
        Me.XrLabel17.Multiline = True
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel17.SizeF = New System.Drawing.SizeF(277.2914!, 23.00002!)
        Me.XrLabel17.StylePriority.UseBorders = False
        Me.XrLabel17.Text = "Ngày kết nạp vào Đoàn TNCS Hồ Chí Minh:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        'XrLabel20
        Me.XrLabel20.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel20.LocationFloat = New DevExpress.Utils.PointFloat(9.62499!, 271.1667!)
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel20.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.XrLabel20.StylePriority.UseBorders = False
        Me.XrLabel20.Text = "Họ và tên mẹ:"
        'Ngay_vao_dang1
        Me.Ngay_vao_dang1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Ngay_vao_dang1.LocationFloat = New DevExpress.Utils.PointFloat(170.6667!, 198.1666!)
        Me.Ngay_vao_dang1.Name = "Ngay_vao_dang1"
        Me.Ngay_vao_dang1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ngay_vao_dang1.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.Ngay_vao_dang1.StylePriority.UseBorders = False
        'XrLabel19
        Me.XrLabel19.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(286.9165!, 246.1666!)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.XrLabel19.StylePriority.UseBorders = False
        Me.XrLabel19.Text = "Nghề nghiệp:"
        'Ho_va_ten
        Me.Ho_va_ten.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Ho_va_ten.LocationFloat = New DevExpress.Utils.PointFloat(136.0417!, 4.166667!)
        Me.Ho_va_ten.Name = "Ho_va_ten"
        Me.Ho_va_ten.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ho_va_ten.SizeF = New System.Drawing.SizeF(183.3333!, 23.0!)
        Me.Ho_va_ten.StylePriority.UseBorders = False
        Me.Ho_va_ten.Text = "Trần Minh Khoa"
        'XrLabel21
        Me.XrLabel21.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel21.LocationFloat = New DevExpress.Utils.PointFloat(9.624958!, 317.1667!)
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel21.SizeF = New System.Drawing.SizeF(196.875!, 23.0!)
        Me.XrLabel21.StylePriority.UseBorders = False
        Me.XrLabel21.Text = "Đối tượng thuộc diện chính sách:"
        'XrLabel16
        Me.XrLabel16.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(287.0833!, 198.1666!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.XrLabel16.StylePriority.UseBorders = False
        Me.XrLabel16.Text = "Ngày chính thức:"
        'XrLabel18
        Me.XrLabel18.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(9.62499!, 246.1666!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.XrLabel18.StylePriority.UseBorders = False
        Me.XrLabel18.Text = "Họ và tên bố:"
        'XrLabel27
        Me.XrLabel27.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel27.LocationFloat = New DevExpress.Utils.PointFloat(10.0!, 434.1667!)
        Me.XrLabel27.Name = "XrLabel27"
        Me.XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel27.SizeF = New System.Drawing.SizeF(298.0417!, 23.0!)
        Me.XrLabel27.StylePriority.UseBorders = False
        Me.XrLabel27.Text = "Nơi làm việc sau khi kết thúc khoá học (nếu có):"
        'XrLabel26
        Me.XrLabel26.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel26.LocationFloat = New DevExpress.Utils.PointFloat(287.2915!, 294.1667!)
        Me.XrLabel26.Name = "XrLabel26"
        Me.XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel26.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.XrLabel26.StylePriority.UseBorders = False
        Me.XrLabel26.Text = "Nghề nghiệp:"
        'XrLabel24
        Me.XrLabel24.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel24.LocationFloat = New DevExpress.Utils.PointFloat(10.0!, 411.1667!)
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel24.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.XrLabel24.StylePriority.UseBorders = False
        Me.XrLabel24.Text = "Địa chỉ liên lạc:"
        'XrLine5
        Me.XrLine5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLine5.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine5.LocationFloat = New DevExpress.Utils.PointFloat(10.0!, 457.1667!)
        Me.XrLine5.Name = "XrLine5"
        Me.XrLine5.SizeF = New System.Drawing.SizeF(580.6239!, 22.99994!)
        Me.XrLine5.StylePriority.UseBorders = False
        'XrLabel25
        Me.XrLabel25.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel25.LocationFloat = New DevExpress.Utils.PointFloat(122.5!, 294.1667!)
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel25.SizeF = New System.Drawing.SizeF(164.7915!, 23.00003!)
        Me.XrLabel25.StylePriority.UseBorders = False
        'Ngay_vao_doan
        Me.Ngay_vao_doan.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Ngay_vao_doan.LocationFloat = New DevExpress.Utils.PointFloat(286.9164!, 221.1666!)
        Me.Ngay_vao_doan.Name = "Ngay_vao_doan"
        Me.Ngay_vao_doan.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ngay_vao_doan.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.Ngay_vao_doan.StylePriority.UseBorders = False
        Me.Ngay_vao_doan.Text = "26/3/2004"
        'Ten_thuong_goi
        Me.Ten_thuong_goi.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Ten_thuong_goi.LocationFloat = New DevExpress.Utils.PointFloat(110.0!, 29.16667!)
        Me.Ten_thuong_goi.Name = "Ten_thuong_goi"
        Me.Ten_thuong_goi.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ten_thuong_goi.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.Ten_thuong_goi.StylePriority.UseBorders = False
        'Nghe_nghiep_me
        Me.Nghe_nghiep_me.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Nghe_nghiep_me.LocationFloat = New DevExpress.Utils.PointFloat(387.0834!, 271.1666!)
        Me.Nghe_nghiep_me.Name = "Nghe_nghiep_me"
        Me.Nghe_nghiep_me.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Nghe_nghiep_me.SizeF = New System.Drawing.SizeF(201.0416!, 22.99994!)
        Me.Nghe_nghiep_me.StylePriority.UseBorders = False
        Me.Nghe_nghiep_me.Text = "Nông nghiệp"
        'Noi_sinh
        Me.Noi_sinh.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Noi_sinh.LocationFloat = New DevExpress.Utils.PointFloat(74.58331!, 79.16666!)
        Me.Noi_sinh.Name = "Noi_sinh"
        Me.Noi_sinh.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Noi_sinh.SizeF = New System.Drawing.SizeF(196.0832!, 23.00002!)
        Me.Noi_sinh.StylePriority.UseBorders = False
        Me.Noi_sinh.Text = "Thái Bình"
        'XrLabel11
        Me.XrLabel11.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(9.999974!, 125.1666!)
        Me.XrLabel11.Multiline = True
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(147.9167!, 22.99999!)
        Me.XrLabel11.StylePriority.UseBorders = False
        Me.XrLabel11.Text = "Nơi đăng ký thường trú:"
        'Nghe_nghiep_bo
        Me.Nghe_nghiep_bo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Nghe_nghiep_bo.LocationFloat = New DevExpress.Utils.PointFloat(386.9165!, 246.1667!)
        Me.Nghe_nghiep_bo.Name = "Nghe_nghiep_bo"
        Me.Nghe_nghiep_bo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Nghe_nghiep_bo.SizeF = New System.Drawing.SizeF(203.4995!, 22.99994!)
        Me.Nghe_nghiep_bo.StylePriority.UseBorders = False
        Me.Nghe_nghiep_bo.Text = "Nông nghiệp"
        'Ho_va_ten_me
        Me.Ho_va_ten_me.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Ho_va_ten_me.LocationFloat = New DevExpress.Utils.PointFloat(109.625!, 271.1667!)
        Me.Ho_va_ten_me.Name = "Ho_va_ten_me"
        Me.Ho_va_ten_me.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ho_va_ten_me.SizeF = New System.Drawing.SizeF(177.2915!, 23.00003!)
        Me.Ho_va_ten_me.StylePriority.UseBorders = False
        Me.Ho_va_ten_me.Text = "Lê Thu Hà"
        'Que_quan
        Me.Que_quan.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Que_quan.LocationFloat = New DevExpress.Utils.PointFloat(74.58331!, 102.1667!)
        Me.Que_quan.Name = "Que_quan"
        Me.Que_quan.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Que_quan.SizeF = New System.Drawing.SizeF(491.2917!, 23.00001!)
        Me.Que_quan.StylePriority.UseBorders = False
        Me.Que_quan.Text = "Vũ Thư - Thái Bình"
        'XrLabel8
        Me.XrLabel8.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(9.999974!, 54.16667!)
        Me.XrLabel8.Multiline = True
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(64.58334!, 23.0!)
        Me.XrLabel8.StylePriority.UseBorders = False
        Me.XrLabel8.Text = "Sinh ngày" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        'Trinh_do
        Me.Trinh_do.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Trinh_do.LocationFloat = New DevExpress.Utils.PointFloat(224.7083!, 173.1666!)
        Me.Trinh_do.Name = "Trinh_do"
        Me.Trinh_do.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Trinh_do.SizeF = New System.Drawing.SizeF(162.208!, 23.00002!)
        Me.Trinh_do.StylePriority.UseBorders = False
        Me.Trinh_do.Text = "Tốt nghiệp THPT"
        'Ngay_sinh
        Me.Ngay_sinh.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Ngay_sinh.LocationFloat = New DevExpress.Utils.PointFloat(74.58331!, 54.16667!)
        Me.Ngay_sinh.Name = "Ngay_sinh"
        Me.Ngay_sinh.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ngay_sinh.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.Ngay_sinh.StylePriority.UseBorders = False
        Me.Ngay_sinh.Text = "03/08/1989"
        'Nghe_nghiep_vo_chong
        Me.Nghe_nghiep_vo_chong.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Nghe_nghiep_vo_chong.LocationFloat = New DevExpress.Utils.PointFloat(387.2915!, 294.1667!)
        Me.Nghe_nghiep_vo_chong.Name = "Nghe_nghiep_vo_chong"
        Me.Nghe_nghiep_vo_chong.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Nghe_nghiep_vo_chong.SizeF = New System.Drawing.SizeF(203.3326!, 22.99997!)
        Me.Nghe_nghiep_vo_chong.StylePriority.UseBorders = False
        'Dan_toc
        Me.Dan_toc.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Dan_toc.LocationFloat = New DevExpress.Utils.PointFloat(74.58331!, 148.1666!)
        Me.Dan_toc.Name = "Dan_toc"
        Me.Dan_toc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Dan_toc.SizeF = New System.Drawing.SizeF(98.04166!, 23.00002!)
        Me.Dan_toc.StylePriority.UseBorders = False
        Me.Dan_toc.Text = "Kinh"
        'Ho_va_ten_bo
        Me.Ho_va_ten_bo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Ho_va_ten_bo.LocationFloat = New DevExpress.Utils.PointFloat(109.625!, 246.1666!)
        Me.Ho_va_ten_bo.Name = "Ho_va_ten_bo"
        Me.Ho_va_ten_bo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ho_va_ten_bo.SizeF = New System.Drawing.SizeF(177.2915!, 23.00003!)
        Me.Ho_va_ten_bo.StylePriority.UseBorders = False
        Me.Ho_va_ten_bo.Text = "Phạm Quốc Dũng"
        'XrLabel5
        Me.XrLabel5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(9.999974!, 4.166667!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(126.0417!, 23.0!)
        Me.XrLabel5.StylePriority.UseBorders = False
        Me.XrLabel5.Text = "Họ và tên khai sinh:"
        'XrLabel13
        Me.XrLabel13.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(10.0!, 148.1666!)
        Me.XrLabel13.Multiline = True
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(62.625!, 23.00002!)
        Me.XrLabel13.StylePriority.UseBorders = False
        Me.XrLabel13.Text = "Dân tộc:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        'Dia_chi_tt
        Me.Dia_chi_tt.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Dia_chi_tt.LocationFloat = New DevExpress.Utils.PointFloat(159.6249!, 125.1666!)
        Me.Dia_chi_tt.Name = "Dia_chi_tt"
        Me.Dia_chi_tt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Dia_chi_tt.SizeF = New System.Drawing.SizeF(406.2502!, 22.99998!)
        Me.Dia_chi_tt.StylePriority.UseBorders = False
        Me.Dia_chi_tt.Text = "Vũ Thư - Thái Bình"
        'Doi_tuong_chinh_sach
        Me.Doi_tuong_chinh_sach.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Doi_tuong_chinh_sach.LocationFloat = New DevExpress.Utils.PointFloat(206.8751!, 317.1667!)
        Me.Doi_tuong_chinh_sach.Name = "Doi_tuong_chinh_sach"
        Me.Doi_tuong_chinh_sach.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Doi_tuong_chinh_sach.SizeF = New System.Drawing.SizeF(383.5409!, 23.0!)
        Me.Doi_tuong_chinh_sach.StylePriority.UseBorders = False
        Me.Doi_tuong_chinh_sach.Text = "Không"
        'Dia_chi_lien_lac
        Me.Dia_chi_lien_lac.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Dia_chi_lien_lac.LocationFloat = New DevExpress.Utils.PointFloat(110.0!, 411.1667!)
        Me.Dia_chi_lien_lac.Name = "Dia_chi_lien_lac"
        Me.Dia_chi_lien_lac.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Dia_chi_lien_lac.SizeF = New System.Drawing.SizeF(299.6249!, 23.0!)
        Me.Dia_chi_lien_lac.StylePriority.UseBorders = False
        Me.Dia_chi_lien_lac.Text = "Số 1 Đường Mẫu, Hà Nội"
        'XrLine3
        Me.XrLine3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLine3.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(10.0!, 363.1667!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(578.125!, 22.99997!)
        Me.XrLine3.StylePriority.UseBorders = False
        'Ngay_vao_dang2
        Me.Ngay_vao_dang2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Ngay_vao_dang2.LocationFloat = New DevExpress.Utils.PointFloat(387.0833!, 198.1666!)
        Me.Ngay_vao_dang2.Name = "Ngay_vao_dang2"
        Me.Ngay_vao_dang2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Ngay_vao_dang2.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.Ngay_vao_dang2.StylePriority.UseBorders = False
        'Dien_thoai
        Me.Dien_thoai.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Dien_thoai.LocationFloat = New DevExpress.Utils.PointFloat(475.2499!, 411.1667!)
        Me.Dien_thoai.Name = "Dien_thoai"
        Me.Dien_thoai.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Dien_thoai.SizeF = New System.Drawing.SizeF(116.6667!, 22.99997!)
        Me.Dien_thoai.StylePriority.UseBorders = False
        Me.Dien_thoai.Text = "0900000000"
        'XrLabel6
        Me.XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(409.6249!, 4.166667!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(56.25!, 23.0!)
        Me.XrLabel6.StylePriority.UseBorders = False
        Me.XrLabel6.Text = "Nam, nữ:"
        'TopMargin
        Me.TopMargin.HeightF = 103.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        'BottomMargin
        Me.BottomMargin.HeightF = 39.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        'ReportHeader
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel3})
        Me.ReportHeader.HeightF = 48.0!
        Me.ReportHeader.Name = "ReportHeader"
        'XrLabel3
        Me.XrLabel3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 10.00001!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(728.4991!, 23.00002!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "I. SƠ LƯỢC LÝ LỊCH"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        'PageFooter
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1})
        Me.PageFooter.HeightF = 50.62498!
        Me.PageFooter.Name = "PageFooter"
        'XrPageInfo1
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(622.0827!, 23.54164!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(104.3333!, 27.08334!)
        'rptSTUDENT_SoLuocLyLich
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.PageFooter})
        Me.Margins = New System.Drawing.Printing.Margins(67, 47, 103, 39)
        Me.Version = "10.1"
        CType(Me.XrTable8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
