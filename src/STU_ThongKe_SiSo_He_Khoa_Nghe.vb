' A DevExpress report that prints per-faculty enrollment counts from a main DataView and passes a
' second view to a sub-report. The constructor copies both views into tables and binds the report
' to the main view. It then fills the header and signature labels from global values and calls
' Binding to attach row columns to the cells. The sub-report gets its data only when it is about
' to print, in its BeforePrint handler.
Imports Library
Imports DevExpress.XtraReports.UI
Imports ESS.Library
Imports DevExpress.XtraReports
Imports System.Data
Imports ESS.Entity
Imports DevExpress.XtraPrinting

Public Class STU_ThongKe_SiSo_He_Khoa_Nghe

    Private _groupFieldTop As String = ""
    Private _groupFieldBelow As String = ""
    Private _dataTableMain As DataTable
    Private _dataTablePlus As DataTable

    Public Sub New(ByVal dv As DataView, ByVal dvBelow As DataView, ByVal Tieu_de1 As String, ByVal groupFieldTop As String, ByVal groupFieldBelow As String, ByRef topCaption As String, ByVal belowCaption As String)

        InitializeComponent()

        _groupFieldBelow = groupFieldBelow
        _groupFieldTop = groupFieldTop

        ' ToTable makes a separate table, so later filter or sort changes on either view do not
        ' reach these copies.
        _dataTableMain = dv.ToTable()
        _dataTablePlus = dvBelow.ToTable()

        ' Binding reads DataSource, so this assignment must come before the Binding call at the
        ' end of the constructor.
        Me.DataSource = dv

        Tieu_de_ten_bo.Text = gTieu_de_ten_bo.ToUpper
        Tieu_de_ten_truong.Text = gTieu_de_ten_truong.ToUpper
        Tieu_de_chuc_danh2.Text = gTieu_de_chuc_danh2.ToUpper
        Tieu_de_chuc_danh4.Text = gTieu_de_chuc_danh4
        nguoi_ky2.Text = gTieu_de_nguoi_ki2
        ' Only the signing place is filled in; the date is left as dots.
        tableCell2.Text = gTieu_de_noi_ki & ", ngày ..... tháng ..... năm ........"
        Me.Tieu_de1.Text = Tieu_de1
        USERNAME.Text = gobjNguoiDung.FullName
        Binding()
    End Sub

    ''' <summary>
    ''' Each XRBinding links a control's Text to a column of the main view by name. Any column name
    ''' missing from the view breaks the report when it prints.
    ''' </summary>
    Sub Binding()
        Ten_khoa.DataBindings.Add(New XRBinding("Text", DataSource, "Ten_khoa"))

        Tong1.DataBindings.Add(New XRBinding("Text", DataSource, "HSSV_TS"))
        Tong2.DataBindings.Add(New XRBinding("Text", DataSource, "29_6_SoHSSV"))
        Tong3.DataBindings.Add(New XRBinding("Text", DataSource, "30_3_SoHSSV"))
        Tong4.DataBindings.Add(New XRBinding("Text", DataSource, "30_6_SoHSSV"))

        Nu1.DataBindings.Add(New XRBinding("Text", DataSource, "HSSV_Nu"))
        Nu2.DataBindings.Add(New XRBinding("Text", DataSource, "29_6_Nu"))
        Nu3.DataBindings.Add(New XRBinding("Text", DataSource, "30_3_Nu"))
        Nu4.DataBindings.Add(New XRBinding("Text", DataSource, "30_6_Nu"))

        dt1.DataBindings.Add(New XRBinding("Text", DataSource, "HSSV_DT"))
        dt2.DataBindings.Add(New XRBinding("Text", DataSource, "29_6_DT"))
        dt3.DataBindings.Add(New XRBinding("Text", DataSource, "30_3_DT"))
        dt4.DataBindings.Add(New XRBinding("Text", DataSource, "30_6_DT"))

        ' These reuse the same three columns as Tong1, Nu1 and dt1, so those values appear twice.
        Tong_HSSV_TS.DataBindings.Add(New XRBinding("Text", DataSource, "HSSV_TS"))
        Tong_HSSV_Nu.DataBindings.Add(New XRBinding("Text", DataSource, "HSSV_Nu"))
        Tong_HSSV_DT.DataBindings.Add(New XRBinding("Text", DataSource, "HSSV_DT"))


    End Sub

    Private Sub XrSubreport1_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles XrSubreport1.BeforePrint


        Try
            ' The sub-report prints the second view, one row per intake.
            Dim rpt As STU_ThongKeSiSo_SubReport = CType(XrSubreport1.ReportSource, STU_ThongKeSiSo_SubReport)
            ' The null check means the table is set and bound only on the first print of this
            ' sub-report instance.
            If rpt.DataSource Is Nothing Then
                rpt.DataSource = _dataTablePlus
                rpt.Binding()
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
