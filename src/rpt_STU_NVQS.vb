' Prints a DevExpress report of the student rows in a DataView, grouped by class name, with header
' and signer texts taken from global settings. The constructor sets the source, fills the titles,
' binds each label to its column, then adds the grouping. At print time the report-level handler
' zeroes count and each detail row increments it to number the rows.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI

Public Class rpt_STU_NVQS

    Dim count As Integer = 0
    Public Sub New(ByVal dv As DataView, ByVal Tieu_de1 As String, ByVal Tieu_de2 As String)
        InitializeComponent()

        Me.DataSource = dv

        Tieu_de_ten_bo.Text = gTieu_de_ten_bo
        Tieu_de_ten_truong.Text = gTieu_de_ten_truong

        chuc_danh_nguoi_ky1.Text = gTieu_de_chuc_danh1
        Chuc_danh_nguoi_ky2.Text = gTieu_de_chuc_danh2
        nguoi_ky1.Text = gTieu_de_nguoi_ki1
        nguoi_ky2.Text = gTieu_de_nguoi_ki2


        ' Titles are upper-cased with the second first, e.g. "kinh te" and "chinh quy" give "HỆ
        ' CHINH QUY - KHOA KINH TE"; a Nothing title throws here.
        Khoa_.Text = "HỆ " & Tieu_de2.ToUpper & " - KHOA " & Tieu_de1.ToUpper

        Call binding()

        Dim gf As GroupField = New GroupField("Ten_lop")
        GroupHeader1.GroupFields.Add(gf)

    End Sub
    Sub binding()

        Ho_ten.DataBindings.Add("Text", DataSource, "Ho_ten")
        ' Dates print day first, e.g. 5 March 2001 as 05/03/2001.
        Ngay_sinh.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Ten_lop_.DataBindings.Add("Text", DataSource, "Ten_lop")
        gioi_tinh.DataBindings.Add("Text", DataSource, "Gioi_tinh")
        noi_sinh.DataBindings.Add("Text", DataSource, "Noi_sinh")
        da_nop.DataBindings.Add("Text", DataSource, "Da_nop")
        chua_nop.DataBindings.Add("Text", DataSource, "Chua_nop")
        so_dt.DataBindings.Add("Text", DataSource, "Dienthoai_canhan")
    End Sub

    Private Sub Detail_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        ' count is reset only when the report starts printing, so row numbers run on across class
        ' groups instead of restarting per class.
        count = count + 1
        STT.Text = count
    End Sub

    Private Sub rpt_STU_NVQS_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        count = 0
    End Sub
End Class
