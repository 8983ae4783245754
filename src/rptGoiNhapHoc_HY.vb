Public Class rptGoiNhapHoc_HY

    Public Sub New(ByVal dt As DataTable)


        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.DataSource = dt
        Binding(dt)

    End Sub

    ''' <summary>
    ''' Each call adds the bindings again, and the constructor already calls it once.
    ''' </summary>
    Public Sub Binding(ByVal dt As DataTable)
        Me.DataSource = dt

        Ngay_thang_nam.DataBindings.Add("Text", DataSource, "Ngay_thang_nam")
        Ho_ten.DataBindings.Add("Text", DataSource, "Ho_ten")
        ' Birth date prints day first, e.g. 05/09/2001.
        Ngay_sinh.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Dia_chi_tt.DataBindings.Add("Text", DataSource, "Dia_chi_tt")


    End Sub

End Class
