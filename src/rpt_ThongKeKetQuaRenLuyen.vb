' Builds a DevExpress report with one row per record of the given table: the name of a major and
' its student counts in each rating band, from excellent down to poor. The constructor first sets
' the table as the data source and fills the header, signer and date labels from its arguments and
' global values, then calls Binding to link each row cell to a column.
Imports ESS.Utils.Common
Imports DevExpress.XtraReports.Parameters

Public Class rpt_ThongKeKetQuaRenLuyen

    Public Sub New(ByVal dv As DataTable, Optional ByVal Tieu_de As String = "", Optional ByVal Tieu_de_bao_cao As String = "")
        InitializeComponent()
        Me.DataSource = dv
        Me.Tieu_de.Text = Tieu_de
        Me.Tieu_de_bao_cao.Text = Tieu_de_bao_cao
        Me.Tieu_de_ten_bo.Text = gTieu_de_ten_bo
        Me.Tieu_de_ten_truong.Text = gTieu_de_ten_truong
        Me.Tieu_de_chuc_danh_1.Text = gTieu_de_chuc_danh1
        Me.Tieu_de_nguoi_ky_1.Text = gTieu_de_nguoi_ki1
        ' Day and month come from DateTime.Now when the report is built, not when it is printed,
        ' and have no zero padding.
        Me.Ngay_ky.Text = gTieu_de_noi_ki & ", ngày " & DateTime.Now.Day.ToString() & " tháng " & DateTime.Now.Month.ToString() & " năm " & DateTime.Now.Year
        Binding()
    End Sub
    ''' <summary>
    ''' Runs only after DataSource is set, because each binding reads Me.DataSource at that moment.
    ''' </summary>
    Sub Binding()
        Me.Ten_nganh.DataBindings.Add("Text", Me.DataSource, "Ten_nganh")
        Me.Tong.DataBindings.Add("Text", Me.DataSource, "TongSV_Nganh")
        Me.Xuat_sac.DataBindings.Add("Text", Me.DataSource, "TongSV_XS")
        Me.Gioi.DataBindings.Add("Text", Me.DataSource, "TongSV_Gioi")
        Me.Kha.DataBindings.Add("Text", Me.DataSource, "TongSV_Kha")
        Me.TB_Kha.DataBindings.Add("Text", Me.DataSource, "TongSV_TBK")
        Me.Trung_binh.DataBindings.Add("Text", Me.DataSource, "TongSV_TB")
        Me.Yeu.DataBindings.Add("Text", Me.DataSource, "TongSV_Yeu")
        Me.Kem.DataBindings.Add("Text", Me.DataSource, "TongSV_Kem")
    End Sub

End Class
