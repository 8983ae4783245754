' Builds a DevExpress report over a caller-supplied DataView. The constructor fills header labels
' from global titles and its arguments and shows the row count as a total. It then binds the
' detail cells to the view's columns.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports
Imports DevExpress.XtraPrinting
Imports System.Drawing.Printing
Imports DevExpress.XtraEditors
Imports System.Data
Imports System.Data.SqlClient
Public Class rpt_DanhSachNgungHocTheoKhoa

    Public Sub New(ByVal dv As DataView, ByVal thongKeTheo As String, ByVal hocKy_namHoc As String, ByVal chiTiet As String, Optional ByVal Tieu_de_1 As String = "")
        MyBase.New()
        InitializeComponent()
        Me.DataSource = dv
        Me.Tieu_de_ten_bo.Text = gTieu_de_ten_bo
        Me.Tieu_de_ten_truong.Text = gTieu_de_ten_truong
        ' The total counts the rows the view currently exposes, so any RowFilter on the view
        ' applies; 12 visible rows gives "TỔNG SỐ: 12".
        Me.Tong_so.Text = "TỔNG SỐ: " & dv.Count
        Me.Hoc_ky_NamHoc.Text = hocKy_namHoc
        Me.Chi_tiet.Text = chiTiet
        Me.Thong_ke_theo.Text = thongKeTheo
        ' An empty argument keeps the designer's default title text.
        If Tieu_de_1 <> "" Then
            Me.Tieu_de1.Text = Tieu_de_1
        End If


        ' Must run after DataSource is assigned, because each binding reads Me.DataSource.
        Binding()
    End Sub
    Sub Binding()
        Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        Ma_sv.DataBindings.Add("Text", Me.DataSource, "Ma_sv")
        ' Dates print as two-digit day/month, then a four-digit year.
        Ngay_qd.DataBindings.Add("Text", Me.DataSource, "Ngay_qd", "{0:dd/MM/yyyy}")
        Ly_do.DataBindings.Add("Text", Me.DataSource, "Ly_do")
        So_qd.DataBindings.Add("Text", Me.DataSource, "So_qd")
        ' This cell deliberately shows Trang_thai_bao_luu, not a column named after the cell.
        Hinh_thuc.DataBindings.Add("Text", Me.DataSource, "Trang_thai_bao_luu")
        Ten_lop.DataBindings.Add("Text", Me.DataSource, "Ten_lop")
    End Sub
End Class
