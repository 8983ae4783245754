Imports DevExpress.XtraReports.UI

''' <summary>
''' Student CV and whole-course results booklet (sơ lược lý lịch). The student's fields come from one
''' row (column names of STU_LoadSoLuocLyLich); the detail band lists the subjects of the DataSource
''' (STT, Ten_mon_hoc, Diem1, Diem2, Diem_tong_ket).
''' </summary>
Public Class rptSTUDENT_SoLuocLyLich
    Private components As System.ComponentModel.IContainer

    Public Sub New(ByVal drSV As DataRow, ByVal dtDiem As DataTable)
        InitializeComponent()
        Ho_va_ten.Text = Cot(drSV, "Ho_ten")
        Ten_thuong_goi.Text = ""
        Gioi_tinh.Text = Cot(drSV, "Gioi_tinh")
        Ngay_sinh.Text = Ngay(drSV, "Ngay_sinh")
        Dan_toc.Text = Cot(drSV, "Dan_toc")
        Noi_sinh.Text = Cot(drSV, "Noi_sinh")
        Que_quan.Text = Cot(drSV, "Que_quan")
        Dia_chi_tt.Text = Cot(drSV, "Dia_chi_tt")
        Dia_chi_lien_lac.Text = Cot(drSV, "Dia_chi_bao_tin")
        Dien_thoai.Text = Cot(drSV, "Dienthoai_canhan")
        Trinh_do.Text = Cot(drSV, "Ten_trinh_do")
        Doi_tuong_chinh_sach.Text = Cot(drSV, "Ten_dt")
        Ngay_vao_doan.Text = Ngay(drSV, "Ngay_vao_doan")
        Ngay_vao_dang1.Text = Ngay(drSV, "Ngay_vao_dang")
        Ngay_vao_dang2.Text = ""
        Ho_va_ten_bo.Text = Cot(drSV, "Ho_ten_cha")
        Nghe_nghiep_bo.Text = Cot(drSV, "Nghe_nghiep_cha")
        Ho_va_ten_me.Text = Cot(drSV, "Ho_ten_me")
        Nghe_nghiep_me.Text = Cot(drSV, "Nghe_nghiep_me")
        Ho_va_ten_vo_chong.Text = ""
        Nghe_nghiep_vo_chong.Text = ""
        So_DK.Text = Cot(drSV, "Ma_sv")
        XrTableCell22.Text = Cot(drSV, "Ten_lop")
        XrTableCell3.Text = Cot(drSV, "Khoa_hoc")
        XrTableCell29.Text = ""
        XrTableCell31.Text = Cot(drSV, "Tu_thang")
        XrTableCell32.Text = Cot(drSV, "Den_thang") & ")"
        XrTableCell14.Text = ""
        XrTableCell15.Text = ""
        XrTableCell17.Text = ""
        DataSource = dtDiem
        STT.DataBindings.Add("Text", DataSource, "STT")
        Ten_mon_hoc.DataBindings.Add("Text", DataSource, "Ten_mon_hoc")
        Diem1.DataBindings.Add("Text", DataSource, "Diem1")
        Diem2.DataBindings.Add("Text", DataSource, "Diem2")
        Diem_tong_ket.DataBindings.Add("Text", DataSource, "Diem_tong_ket")
    End Sub

    Private Shared Function Cot(ByVal dr As DataRow, ByVal col As String) As String
        If dr Is Nothing OrElse Not dr.Table.Columns.Contains(col) OrElse IsDBNull(dr(col)) Then Return ""
        Return dr(col).ToString
    End Function

    Private Shared Function Ngay(ByVal dr As DataRow, ByVal col As String) As String
        If Cot(dr, col) = "" Then Return ""
        Return CDate(dr(col)).ToString("dd/MM/yyyy")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents Dan_toc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents Dia_chi_lien_lac As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Dia_chi_tt As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Diem1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Diem2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Diem_tong_ket As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Dien_thoai As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Doi_tuong_chinh_sach As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Gioi_tinh As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ho_va_ten As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ho_va_ten_bo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ho_va_ten_me As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ho_va_ten_vo_chong As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ngay_sinh As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ngay_vao_dang1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ngay_vao_dang2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ngay_vao_doan As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Nghe_nghiep_bo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Nghe_nghiep_me As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Nghe_nghiep_vo_chong As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Noi_sinh As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents Que_quan As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents STT As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_DK As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ten_mon_hoc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ten_thuong_goi As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents Trinh_do As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel20 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel24 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel25 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel26 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel27 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel28 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel29 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel30 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine4 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine5 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine6 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrPageBreak1 As DevExpress.XtraReports.UI.XRPageBreak
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrPictureBox1 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTable4 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTable5 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTable6 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTable7 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTable8 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell21 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell22 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell23 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell24 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell25 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell26 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell27 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell28 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell29 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell30 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell31 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell32 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell33 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell34 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableRow10 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableRow11 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableRow12 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableRow13 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableRow14 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableRow15 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableRow16 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableRow17 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableRow18 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableRow5 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableRow6 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableRow7 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableRow8 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableRow9 As DevExpress.XtraReports.UI.XRTableRow
End Class
