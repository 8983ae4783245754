' Builds a printable report from a DataView of student rows. The constructor fills the header
' labels from mdlCommon settings and today's date, and adds a computed KhoaHoc column to the
' view's underlying table. It then sets the view as the data source and binds each label to a
' column. Binding must run after DataSource is set, because it reads Me.DataSource. The Ma_so
' value gets a "Số " prefix just before it prints.
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.UI
Public Class rptGiayVayVon
    Private mMa_so As String = ""

    Sub New(Optional ByVal dvMain As DataView = Nothing, Optional ByVal Chuyen_nganh As String = "")
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        Dim dt As DataTable
        ' Pads the day to two digits, so 5 becomes "05"; the month is handled the same way on the
        ' next line.
        Dim ngay As String = IIf(Date.Now.Day < 10, "0" + Date.Now.Day.ToString, Date.Now.Day.ToString)
        Dim thang As String = IIf(Date.Now.Month < 10, "0" + Date.Now.Month.ToString, Date.Now.Month.ToString)
        Tieu_de_noi_ky.Text = mdlCommon.gTieu_de_noi_ki + ", ngày " + ngay + " tháng " + thang + " năm " + Date.Now.Year.ToString

        Me.Chuyen_nganh.Text = Chuyen_nganh.ToString

        Tieu_de_ten_bo.Text = mdlCommon.gTieu_de_ten_bo.ToUpper
        Tieu_de_ten_bo.Text = mdlCommon.gTieu_de_ten_bo
        Tieu_de_ten_truong.Text = mdlCommon.gTieu_de_ten_truong

        Tieu_de_chuc_danh1.Text = mdlCommon.gTieu_de_chuc_danh1.ToUpper
        Tieu_de_chuc_danh2.Text = mdlCommon.gTieu_de_chuc_danh2.ToUpper
        Tieu_de_nguoi_ky1.Text = mdlCommon.gTieu_de_nguoi_ki1

        dt = dvMain.Table
        ' Adding a column that already exists throws, so the exception is swallowed and the
        ' existing KhoaHoc column is refilled.
        Try
            dt.Columns.Add("KhoaHoc")
        Catch ex As Exception

        End Try

        For i As Integer = 0 To dt.Rows.Count - 1
            ' Values "A" and "B" give "A (B)".
            dt.Rows(i)("KhoaHoc") = dt.Rows(i)("Khoa_hoc") & " (" & dt.Rows(i)("Nien_khoa") & ")"
        Next

        Me.DataSource = dvMain
        Binding()
    End Sub

    Private Sub Binding()
        Me.Ma_sv.DataBindings.Add("Text", Me.DataSource, "Ma_sv")
        Me.Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        Ho_ten2.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        CMND.DataBindings.Add("Text", Me.DataSource, "CMND")
        Ngay_sinh.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Ngay_cap.DataBindings.Add("Text", Me.DataSource, "Ngay_cap", "{0:dd/MM/yyyy}")
        Noi_cap.DataBindings.Add("Text", Me.DataSource, "Noi_cap")
        Ten_khoa.DataBindings.Add("Text", Me.DataSource, "Ten_khoa")
        Ten_lop.DataBindings.Add("Text", Me.DataSource, "Ten_lop")
        ' Shows the combined KhoaHoc text rather than the raw Nien_khoa column.
        Nien_khoa.DataBindings.Add("Text", Me.DataSource, "KhoaHoc")
        Gioi_tinh.DataBindings.Add("Text", Me.DataSource, "Gioi_tinh")
        Ten_he.DataBindings.Add("Text", Me.DataSource, "Ten_he")
        MaSo.DataBindings.Add("Text", Me.DataSource, "Ma_so")
    End Sub
    Private Sub abc() Handles MaSo.BeforePrint
        Try
            ' Runs before MaSo prints, adding the prefix to the bound text.
            Me.MaSo.Text = "Số " + MaSo.Text
        Catch ex As Exception

        End Try
    End Sub
End Class
