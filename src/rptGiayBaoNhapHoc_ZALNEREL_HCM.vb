' Takes a DataSet as its data source, then runs Binding after that source is set.
Imports DevExpress.XtraReports
Public Class rptGiayBaoNhapHoc_ZALNEREL_HCM


    Public Sub New(ByVal ds As DataSet)
        InitializeComponent()
        Me.DataSource = ds
        Call Binding()
    End Sub

    Public Sub Binding()

    End Sub
End Class
