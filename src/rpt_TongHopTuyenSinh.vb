''' <summary>
''' Shows admissions totals from a DataTable as a report, one row per Ten_nghe. The constructor sets
''' the rows as the data source, fills the two title labels from its optional arguments and the
''' school-name label from gTieu_de_ten_truong, then calls binding. binding ties each text control
''' to a column of that table.
''' </summary>
Public Class rpt_TongHopTuyenSinh
    Public Sub New(ByVal dt As DataTable, Optional ByVal Tieu_de1 As String = "", Optional ByVal Tieu_de2 As String = "")
        InitializeComponent()
        Me.DataSource = dt
        Tieu_de_bao_cao.Text = Tieu_de1
        Tieu_de_ngay.Text = Tieu_de2
        Tieu_de_ten_truong.Text = gTieu_de_ten_truong
        ' binding reads Me.DataSource, so it must run after the data source has been assigned.
        binding()
    End Sub
    Sub binding()
        ' Every column name below must exist in the DataTable given to the constructor.
        Ten_nghe.DataBindings.Add("Text", Me.DataSource, "Ten_nghe")

        Tong1.DataBindings.Add("Text", Me.DataSource, "HSSV_TS")
        Tong2.DataBindings.Add("Text", Me.DataSource, "30_3_Tong")
        Tong3.DataBindings.Add("Text", Me.DataSource, "30_6_Tong")
        Tong4.DataBindings.Add("Text", Me.DataSource, "29_6_Tong")

        Truong1.DataBindings.Add("Text", Me.DataSource, "30_3_Truong")
        Truong2.DataBindings.Add("Text", Me.DataSource, "30_6_Truong")
        Truong3.DataBindings.Add("Text", Me.DataSource, "29_6_Truong")

        Co_so1.DataBindings.Add("Text", Me.DataSource, "30_3_Coso")
        Co_so2.DataBindings.Add("Text", Me.DataSource, "30_6_Coso")
        Co_so3.DataBindings.Add("Text", Me.DataSource, "29_6_Coso")


        Nu1.DataBindings.Add("Text", Me.DataSource, "30_Nu")
        Nu2.DataBindings.Add("Text", Me.DataSource, "29_Nu")

        Dan_toc1.DataBindings.Add("Text", Me.DataSource, "30_Dantoc")
        Dan_toc2.DataBindings.Add("Text", Me.DataSource, "29_Dantoc")

        ' The Sum controls reuse columns that other controls already show; Sum1 shows HSSV_TS just
        ' as Tong1 does.
        Sum1.DataBindings.Add("Text", Me.DataSource, "HSSV_TS")

        Sum2.DataBindings.Add("Text", Me.DataSource, "30_3_Truong")
        Sum3.DataBindings.Add("Text", Me.DataSource, "30_3_Coso")
        Sum4.DataBindings.Add("Text", Me.DataSource, "30_3_Tong")

        Sum5.DataBindings.Add("Text", Me.DataSource, "30_6_Truong")
        Sum6.DataBindings.Add("Text", Me.DataSource, "30_6_Coso")
        Sum7.DataBindings.Add("Text", Me.DataSource, "30_6_Tong")

        Sum8.DataBindings.Add("Text", Me.DataSource, "30_Nu")
        Sum9.DataBindings.Add("Text", Me.DataSource, "30_Dantoc")

        Sum10.DataBindings.Add("Text", Me.DataSource, "29_6_Truong")
        Sum11.DataBindings.Add("Text", Me.DataSource, "29_6_Coso")
        Sum12.DataBindings.Add("Text", Me.DataSource, "29_6_Tong")

        Sum13.DataBindings.Add("Text", Me.DataSource, "29_Nu")

        ' Each Sum control shows the same column as one of the controls above it.
        Sum14.DataBindings.Add("Text", Me.DataSource, "29_Dantoc")
    End Sub
  
End Class
