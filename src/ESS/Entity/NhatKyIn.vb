Namespace Global.ESS.Entity
    ''' <summary>An entry of the print log of student certificates (STU_NhatKyIn).</summary>
    Public Class NhatKyIn
        Public Property ID_nhat_ky As Integer
        Public Property Ghi_chu As String = ""
    End Class
End Namespace
