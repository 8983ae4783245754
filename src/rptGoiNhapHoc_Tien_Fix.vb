''' <summary>
''' Designer-only layout: a 151 top margin, no bottom margin, and empty bands.
''' </summary>
Public Class rptGoiNhapHoc_Tien_Fix

    Public Sub New()
        MyBase.New()
        ' the following code is required by the Report Designer
        InitializeComponent()
    End Sub

End Class
