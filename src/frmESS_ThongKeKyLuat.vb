''' <summary>Menu screen "Thống kê sinh viên kỷ luật": the discipline summary, year chosen on the screen.</summary>
Public Class frmESS_ThongKeKyLuat
    Inherits frmESS_TongHopKyLuat

    Protected Overrides ReadOnly Property Tieu_de As String
        Get
            Return "THỐNG KÊ SINH VIÊN KỶ LUẬT"
        End Get
    End Property
End Class
