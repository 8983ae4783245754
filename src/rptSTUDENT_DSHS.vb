''' <summary>
''' Stores the constructor's data as DataSource, then binds the Text of five controls to its fields;
''' DataSource must be assigned before binding() runs, because each binding reads Me.DataSource.
''' </summary>
Public Class rptSTUDENT_DSHS
  Public Sub New(Optional ByVal data As Object = Nothing)
    InitializeComponent()
    Me.DataSource = data
    binding()
  End Sub

  Private Sub binding()
    Me.Ma_ho_so1.DataBindings.Add("Text", Me.DataSource, "Ma_ho_so")
    Me.Ho_ten_cha.DataBindings.Add("Text", Me.DataSource, "Ho_ten_cha")
    Me.Dia_chi_bao_tin.DataBindings.Add("Text", Me.DataSource, "Dia_chi_bao_tin")
    Me.Dienthoai_canhan_cha.DataBindings.Add("Text", Me.DataSource, "Dienthoai_canhan_cha")
    Me.Dien_thoai_NR.DataBindings.Add("Text", Me.DataSource, "Dien_thoai_NR")

  End Sub
End Class
