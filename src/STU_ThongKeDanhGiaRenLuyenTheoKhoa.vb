' Builds a DevExpress report of per-faculty conduct results (the text says it sums results "theo
' từng khoa"), grouped on Ten_khoa, with each rating column shown as a count, as a sum and as a
' percentage of the student total. The constructor sets the grouping, data source and header
' texts, then calls Binding to tie every label to its column. Percentages come from custom
' summaries. PK's row-changed handler adds each row's counts into shared fields, its reset handler
' zeroes them, and every P label reads those fields when asked for a result. The *TT labels use
' their own set of fields in the same way, driven by PKemTT.
Imports ESS.Catalogue
Imports ESS.Library
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing

Public Class STU_ThongKeDanhGiaRenLuyenTheoKhoa
    ''' <summary>
    ''' Running totals for the P percentage labels: Tong sums So_luong and each m field sums one
    ''' rating column; all are filled only by PK's row handler.
    ''' </summary>
    Private Tong As Integer = 0
    Private mSX As Integer = 0, mTot As Integer = 0, mKha As Integer = 0, mTBK As Integer = 0, mTB As Integer = 0, mYeu As Integer = 0, mKem As Integer = 0

    ''' <summary>
    ''' Same-shaped totals for the *TT percentage labels, filled and reset only through PKemTT's
    ''' handlers, so the two sets never mix.
    ''' </summary>
    Private TongTT As Integer = 0
    Private mSXTT As Integer = 0, mTotTT As Integer = 0, mKhaTT As Integer = 0, mTBKTT As Integer = 0, mTBTT As Integer = 0, mYeuTT As Integer = 0, mKemTT As Integer = 0
    Sub New(ByVal dv As DataView, Optional ByVal mHocKyNamHoc As String = "")
        ' Hàm này được gọi bởi trình thiết kế.
        InitializeComponent()

        ' Thêm bất kỳ khởi tạo nào sau lời gọi InitializeComponent().
        ' Rows are grouped on the Ten_khoa column, so the data view must carry it next to the
        ' bound columns.
        Dim grField As New DevExpress.XtraReports.UI.GroupField("Ten_khoa")
        GroupHeader1.GroupFields.Add(grField)
        ' Assigned before Binding runs, since every binding there reads Me.DataSource.
        Me.DataSource = dv

        Tieu_de_ten_bo.Text = gTieu_de_ten_bo.ToUpper
        Tieu_de_ten_truong.Text = gTieu_de_ten_truong.ToUpper
        nguoi_ky2.Text = gTieu_de_nguoi_ki2
        nguoi_ky3.Text = gTieu_de_nguoi_ki3
        ' The last signer line is the uppercased FullName of gobjUser, not a configured title like
        ' the two lines above.
        nguoi_ky4.Text = gobjUser.FullName.ToUpper
        XS.Text = "Tổng số: " & dv.Count
        ' Day, month and year come from the clock at the time the report is built and are written
        ' without leading zeros.
        tableCell2.Text = gTieu_de_noi_ki & ", ngày " & DateTime.Now.Day.ToString & " tháng " & DateTime.Now.Month.ToString & " năm " & DateTime.Now.Year
        ' mHocKyNamHoc is pasted into the sentence as given; when it is omitted it is empty and
        ' the dash and spaces around it still remain.
        XrLabel3.Text = "− Căn cứ vào bảng tổng hợp rèn luyện từng Khoa." & vbCrLf & "Phòng công tác HSSV tổng hợp kết quả rèn luyện HSSV theo từng khoa -  " & mHocKyNamHoc & " trình hội đồng xét rèn luyện như sau:"

        HocKy_NamHoc.Text = mHocKyNamHoc
        Call Binding()
    End Sub

    ''' <summary>
    ''' Ties each label's Text to a column of the data view. The detail, S, P and *TT labels reuse
    ''' the same seven rating columns plus So_luong.
    ''' </summary>
    Sub Binding()
        Ten_khoa.DataBindings.Add("Text", DataSource, "Ten_khoa")
        Ten_lop.DataBindings.Add("Text", Me.DataSource, "Ma_lop")
        So_luong.DataBindings.Add("Text", Me.DataSource, "So_luong")
        Tot.DataBindings.Add("Text", Me.DataSource, "Tot")
        XS.DataBindings.Add("Text", Me.DataSource, "SX")
        TBK.DataBindings.Add("Text", Me.DataSource, "TBK")
        TB.DataBindings.Add("Text", Me.DataSource, "TB")
        Kha.DataBindings.Add("Text", Me.DataSource, "Kha")
        Kem.DataBindings.Add("Text", Me.DataSource, "Kem")
        Yeu.DataBindings.Add("Text", Me.DataSource, "Yeu")

        SSoluong.DataBindings.Add("Text", Me.DataSource, "So_luong")
        STot.DataBindings.Add("Text", Me.DataSource, "Tot")
        SXS.DataBindings.Add("Text", Me.DataSource, "SX")
        STBK.DataBindings.Add("Text", Me.DataSource, "TBK")
        STB.DataBindings.Add("Text", Me.DataSource, "TB")
        SKha.DataBindings.Add("Text", Me.DataSource, "Kha")
        SK.DataBindings.Add("Text", Me.DataSource, "Kem")
        SY.DataBindings.Add("Text", Me.DataSource, "Yeu")

        ' For the P labels the printed text comes from the SummaryGetResult handlers below, which
        ' replace the summary result with a percentage.
        PTot.DataBindings.Add("Text", Me.DataSource, "Tot")
        PXS.DataBindings.Add("Text", Me.DataSource, "SX")
        PTBK.DataBindings.Add("Text", Me.DataSource, "TBK")
        PTB.DataBindings.Add("Text", Me.DataSource, "TB")
        PKha.DataBindings.Add("Text", Me.DataSource, "Kha")
        PK.DataBindings.Add("Text", Me.DataSource, "Kem")
        PY.DataBindings.Add("Text", Me.DataSource, "Yeu")

        STongTT.DataBindings.Add("Text", Me.DataSource, "So_luong")
        STotTT.DataBindings.Add("Text", Me.DataSource, "Tot")
        SXSTT.DataBindings.Add("Text", Me.DataSource, "SX")
        STBKTT.DataBindings.Add("Text", Me.DataSource, "TBK")
        STBTT.DataBindings.Add("Text", Me.DataSource, "TB")
        SKhaTT.DataBindings.Add("Text", Me.DataSource, "Kha")
        SKemTT.DataBindings.Add("Text", Me.DataSource, "Kem")
        SYeuTT.DataBindings.Add("Text", Me.DataSource, "Yeu")

        ' Same as the P labels, but their handlers read the second set of totals built by PKemTT.
        PTotTT.DataBindings.Add("Text", Me.DataSource, "Tot")
        PXSTT.DataBindings.Add("Text", Me.DataSource, "SX")
        PTBKTT.DataBindings.Add("Text", Me.DataSource, "TBK")
        PTBTT.DataBindings.Add("Text", Me.DataSource, "TB")
        PKhaTT.DataBindings.Add("Text", Me.DataSource, "Kha")
        PKemTT.DataBindings.Add("Text", Me.DataSource, "Kem")
        PYeuTT.DataBindings.Add("Text", Me.DataSource, "Yeu")
    End Sub

    ''' <summary>
    ''' Reads totals gathered by PK_SummaryRowChanged, not its own summary. It is right only if PK's
    ''' summary has seen every row of the same scope before this result is requested. Example: mSX 3
    ''' of Tong 40 gives 3 / 40 * 100 = 7.5, printed as 7.5%.
    ''' </summary>
    Private Sub PXS_SummaryGetResult(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.SummaryGetResultEventArgs) Handles PXS.SummaryGetResult
        Dim tm As Double = 0
        ' Both counts are checked, so an empty scope prints 0% instead of dividing by zero. VB's /
        ' on Integers yields a Double, so nothing is truncated. Math.Round defaults to banker's
        ' rounding at two decimals.
        If (mSX > 0) And (Tong > 0) Then tm = Math.Round((mSX / Tong) * 100, 2)
        ' ToString follows the current culture, so the decimal separator depends on it.
        e.Result = tm.ToString + "%"
        e.Handled = True
    End Sub
    ''' <summary>
    ''' Share of Tot in Tong, computed exactly as in PXS_SummaryGetResult.
    ''' </summary>
    Private Sub PTot_SummaryGetResult(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.SummaryGetResultEventArgs) Handles PTot.SummaryGetResult
        Dim tm As Double = 0
        If (mTot > 0) And (Tong > 0) Then tm = Math.Round((mTot / Tong) * 100, 2)
        e.Result = tm.ToString + "%"
        e.Handled = True
    End Sub
    Private Sub PKha_SummaryGetResult(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.SummaryGetResultEventArgs) Handles PKha.SummaryGetResult
        Dim tm As Double = 0
        If (mKha > 0) And (Tong > 0) Then tm = Math.Round((mKha / Tong) * 100, 2)
        e.Result = tm.ToString + "%"
        e.Handled = True
    End Sub
    ''' <summary>
    ''' Share of TBK in Tong; for example, 0 TBK rows gives 0% without any division.
    ''' </summary>
    Private Sub PTBK_SummaryGetResult(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.SummaryGetResultEventArgs) Handles PTBK.SummaryGetResult
        Dim tm As Double = 0
        If (mTBK > 0) And (Tong > 0) Then tm = Math.Round((mTBK / Tong) * 100, 2)
        e.Result = tm.ToString + "%"
        e.Handled = True
    End Sub
    Private Sub PTB_SummaryGetResult(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.SummaryGetResultEventArgs) Handles PTB.SummaryGetResult
        Dim tm As Double = 0
        If (mTB > 0) And (Tong > 0) Then tm = Math.Round((mTB / Tong) * 100, 2)
        e.Result = tm.ToString + "%"
        e.Handled = True
    End Sub
    Private Sub PY_SummaryGetResult(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.SummaryGetResultEventArgs) Handles PY.SummaryGetResult
        Dim tm As Double = 0
        If (mYeu > 0) And (Tong > 0) Then tm = Math.Round((mYeu / Tong) * 100, 2)
        e.Result = tm.ToString + "%"
        e.Handled = True
    End Sub
    Private Sub PK_SummaryGetResult(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.SummaryGetResultEventArgs) Handles PK.SummaryGetResult
        Dim tm As Double = 0
        If (mKem > 0) And (Tong > 0) Then tm = Math.Round((mKem / Tong) * 100, 2)
        e.Result = tm.ToString + "%"
        e.Handled = True
    End Sub

    ''' <summary>
    ''' This handler is the only place the first set grows. Each row in PK's summary scope adds all
    ''' seven rating counts and So_luong, so every other P label depends on PK covering the same
    ''' rows. Each column must hold a value CInt accepts; fractional values round to the nearest
    ''' even integer.
    ''' </summary>
    Private Sub PK_SummaryRowChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PK.SummaryRowChanged
        mKem += CInt(GetCurrentColumnValue("Kem"))
        mYeu += CInt(GetCurrentColumnValue("Yeu"))
        mTB += CInt(GetCurrentColumnValue("TB"))
        mTBK += CInt(GetCurrentColumnValue("TBK"))
        mKha += CInt(GetCurrentColumnValue("Kha"))
        mTot += CInt(GetCurrentColumnValue("Tot"))
        mSX += CInt(GetCurrentColumnValue("SX"))
        Tong += CInt(GetCurrentColumnValue("So_luong"))
    End Sub
    ''' <summary>
    ''' Zeroes every first-set field when PK's summary restarts, so the next scope's percentages do
    ''' not include earlier rows.
    ''' </summary>
    Private Sub PK_SummaryReset(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PK.SummaryReset
        Tong = 0 : mSX = 0 : mKha = 0 : mTBK = 0 : mTB = 0 : mYeu = 0 : mKem = 0 : mTot = 0
    End Sub

    ''' <summary>
    ''' Second-set counterpart of PXS_SummaryGetResult, reading mSXTT and TongTT filled by
    ''' PKemTT_SummaryRowChanged; a zero total prints 0%.
    ''' </summary>
    Private Sub PXSTT_SummaryGetResult(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.SummaryGetResultEventArgs) Handles PXSTT.SummaryGetResult
        Dim tm As Double = 0
        If (mSXTT > 0) And (TongTT > 0) Then tm = Math.Round((mSXTT / TongTT) * 100, 2)
        e.Result = tm.ToString + "%"
        e.Handled = True
    End Sub
    Private Sub PTotTT_SummaryGetResult(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.SummaryGetResultEventArgs) Handles PTotTT.SummaryGetResult
        Dim tm As Double = 0
        If (mTotTT > 0) And (TongTT > 0) Then tm = Math.Round((mTotTT / TongTT) * 100, 2)
        e.Result = tm.ToString + "%"
        e.Handled = True
    End Sub
    Private Sub PKhaTT_SummaryGetResult(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.SummaryGetResultEventArgs) Handles PKhaTT.SummaryGetResult
        Dim tm As Double = 0
        If (mKhaTT > 0) And (TongTT > 0) Then tm = Math.Round((mKhaTT / TongTT) * 100, 2)
        e.Result = tm.ToString + "%"
        e.Handled = True
    End Sub
    Private Sub PTBKTT_SummaryGetResult(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.SummaryGetResultEventArgs) Handles PTBKTT.SummaryGetResult
        Dim tm As Double = 0
        If (mTBKTT > 0) And (TongTT > 0) Then tm = Math.Round((mTBKTT / TongTT) * 100, 2)
        e.Result = tm.ToString + "%"
        e.Handled = True
    End Sub
    Private Sub PTBTT_SummaryGetResult(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.SummaryGetResultEventArgs) Handles PTBTT.SummaryGetResult
        Dim tm As Double = 0
        If (mTBTT > 0) And (TongTT > 0) Then tm = Math.Round((mTBTT / TongTT) * 100, 2)
        e.Result = tm.ToString + "%"
        e.Handled = True
    End Sub
    Private Sub PYeuTT_SummaryGetResult(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.SummaryGetResultEventArgs) Handles PYeuTT.SummaryGetResult
        Dim tm As Double = 0
        If (mYeuTT > 0) And (TongTT > 0) Then tm = Math.Round((mYeuTT / TongTT) * 100, 2)
        e.Result = tm.ToString + "%"
        e.Handled = True
    End Sub
    Private Sub PKemTT_SummaryGetResult(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.SummaryGetResultEventArgs) Handles PKemTT.SummaryGetResult
        Dim tm As Double = 0
        If (mKemTT > 0) And (TongTT > 0) Then tm = Math.Round((mKemTT / TongTT) * 100, 2)
        e.Result = tm.ToString + "%"
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Fills the second set the same way as PK_SummaryRowChanged, so the *TT percentages can cover
    ''' a different summary scope from the P ones without sharing totals.
    ''' </summary>
    Private Sub PKemTT_SummaryRowChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PKemTT.SummaryRowChanged
        mKemTT += CInt(GetCurrentColumnValue("Kem"))
        mYeuTT += CInt(GetCurrentColumnValue("Yeu"))
        mTBTT += CInt(GetCurrentColumnValue("TB"))
        mTBKTT += CInt(GetCurrentColumnValue("TBK"))
        mKhaTT += CInt(GetCurrentColumnValue("Kha"))
        mTotTT += CInt(GetCurrentColumnValue("Tot"))
        mSXTT += CInt(GetCurrentColumnValue("SX"))
        TongTT += CInt(GetCurrentColumnValue("So_luong"))
    End Sub
    ''' <summary>
    ''' Resets only the *TT fields and leaves the first set untouched.
    ''' </summary>
    Private Sub PKemTT_SummaryReset(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PKemTT.SummaryReset
        TongTT = 0 : mSXTT = 0 : mKhaTT = 0 : mTBKTT = 0 : mTBTT = 0 : mYeuTT = 0 : mKemTT = 0 : mTotTT = 0
    End Sub

End Class
