' Fills a DevExpress sub-report by binding the Text of its labels and table cells to named fields
' of the report's DataSource, so each record's class name and its class and student counts print.
' Binding attaches two groups of controls to the same counting fields.
Imports DevExpress.XtraReports.UI


Public Class STU_ThongKeSiSo_SubReport
    ''' <summary>
    ''' Each Add passes whatever DataSource holds at that moment, so DataSource must be set before
    ''' this runs.
    ''' </summary>
    Public Sub Binding()
        ' Field names are matched as written, including their casing, against the members of the
        ' bound data, so renaming a column in the data means changing the string here too.
        Ten_khoa.DataBindings.Add("Text", DataSource, "Ten_lop")
        Khoa_tong.DataBindings.Add("Text", DataSource, "Lop_tong")
        Khoa_CD.DataBindings.Add("Text", DataSource, "Lop_CD")
        Khoa_TC.DataBindings.Add("Text", DataSource, "Lop_TC")
        Khoa_HSSV_Tong.DataBindings.Add("Text", DataSource, "HSSV_TS")
        Khoa_HSSV_Nam.DataBindings.Add("Text", DataSource, "HSS_Nam")
        Khoa_HSSV_Nu.DataBindings.Add("Text", DataSource, "HSSV_Nu")
        Khoa_CDN_SoLop.DataBindings.Add("Text", DataSource, "CDN_SoLop")
        Khoa_CDN_SoHSSV.DataBindings.Add("Text", DataSource, "CDN_SoHSSV")
        Khoa_CDN_Nam.DataBindings.Add("Text", DataSource, "CDN_Nam")
        Khoa_CDN_Nu.DataBindings.Add("Text", DataSource, "CDN_Nu")
        Khoa_LTLK_SoLop.DataBindings.Add("Text", DataSource, "LTLK_Solop")
        Khoa_LTLK_SoHSSV.DataBindings.Add("Text", DataSource, "lTLK_SoHSSV")
        Khoa_LTLK_Nam.DataBindings.Add("Text", DataSource, "LTLK_Nam")
        Khoa_LTLK_Nu.DataBindings.Add("Text", DataSource, "LTLK_Nu")
        Khoa_TC_SoLop.DataBindings.Add("Text", DataSource, "TC_SoLop")
        Khoa_TC_SoHSSV.DataBindings.Add("Text", DataSource, "TC_SoHSSV")
        Khoa_TC_Nam.DataBindings.Add("Text", DataSource, "TC_Nam")
        Khoa_TC_nu.DataBindings.Add("Text", DataSource, "TC_Nu")


        ' This second group binds the same eighteen counting fields as the first group but not
        ' Ten_lop, so these cells show the counts without a class name.
        XrTableCell51.DataBindings.Add("Text", DataSource, "Lop_tong")
        XrTableCell52.DataBindings.Add("Text", DataSource, "Lop_CD")
        XrTableCell53.DataBindings.Add("Text", DataSource, "Lop_TC")
        XrTableCell54.DataBindings.Add("Text", DataSource, "HSSV_TS")
        XrTableCell55.DataBindings.Add("Text", DataSource, "HSS_Nam")
        XrTableCell56.DataBindings.Add("Text", DataSource, "HSSV_Nu")
        XrTableCell57.DataBindings.Add("Text", DataSource, "CDN_SoLop")
        XrTableCell58.DataBindings.Add("Text", DataSource, "CDN_SoHSSV")
        XrTableCell59.DataBindings.Add("Text", DataSource, "CDN_Nam")
        XrTableCell60.DataBindings.Add("Text", DataSource, "CDN_Nu")
        XrTableCell61.DataBindings.Add("Text", DataSource, "LTLK_Solop")
        XrTableCell62.DataBindings.Add("Text", DataSource, "lTLK_SoHSSV")
        XrTableCell63.DataBindings.Add("Text", DataSource, "LTLK_Nam")
        XrTableCell64.DataBindings.Add("Text", DataSource, "LTLK_Nu")
        XrTableCell65.DataBindings.Add("Text", DataSource, "TC_SoLop")
        XrTableCell66.DataBindings.Add("Text", DataSource, "TC_SoHSSV")
        XrTableCell67.DataBindings.Add("Text", DataSource, "TC_Nam")
        ' The last cell takes TC_Nu, the same field as Khoa_TC_nu.
        XrTableCell68.DataBindings.Add("Text", DataSource, "TC_Nu")

    End Sub
End Class
