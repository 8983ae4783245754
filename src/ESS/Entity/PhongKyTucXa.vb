Namespace Global.ESS.Entity.Entity
    ''' <summary>A dorm room (STU_PhongKyTucXa) with the campus, building and floor it belongs to.</summary>
    Public Class PhongKyTucXa
        Public Property ID_phong_ktx As Integer
        Public Property ID_co_so As Integer
        Public Property ID_nha_ktx As Integer
        Public Property ID_tang As Integer
        Public Property So_phong_ktx As String = ""
        Public Property Suc_chua As Integer
        Public Property Thiet_bi As String = ""
    End Class
End Namespace
