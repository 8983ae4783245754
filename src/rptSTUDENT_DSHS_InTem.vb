' Builds a DevExpress report whose five controls are bound by field name to the data source given
' to the constructor.
Imports DevExpress.XtraReports.UI

Public Class rptSTUDENT_DSHS_InTem
    Public Sub New(Optional ByVal data As Object = Nothing)
        InitializeComponent()
        ' This must run before binding(), because each binding is handed the DataSource value at
        ' the moment it is added.
        DataSource = data
        binding()
    End Sub
    Private Sub binding()
        Ma_ho_so1.DataBindings.Add("Text", DataSource, "Ma_ho_so")
        Ho_ten_cha.DataBindings.Add("Text", DataSource, "Ho_ten_cha")
        Dia_chi_bao_tin.DataBindings.Add("Text", DataSource, "Dia_chi_bao_tin")
        Dienthoai_canhan_cha.DataBindings.Add("Text", DataSource, "Dienthoai_canhan_cha")
        Dien_thoai_NR.DataBindings.Add("Text", DataSource, "Dien_thoai_NR")

    End Sub
End Class
