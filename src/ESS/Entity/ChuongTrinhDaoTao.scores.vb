Namespace Global.ESS.Entity.Entity
    ''' <summary>A subject of the programme in a term (PLAN_ChuongTrinhDaoTaoChiTiet and MARK_MonHoc).</summary>
    Public Class ChuongTrinhDaoTaoChiTiet
        Public Property ID_mon As Integer
        Public Property Ky_hieu As String = ""
        Public Property Ten_mon As String = ""
        Public Property So_hoc_trinh As Integer
        Public Property Khong_tinh_TBCHT As Boolean
    End Class

    ''' <summary>The subjects of a term, in order.</summary>
    Public Class ChuongTrinhDaoTao
        Private mList As New List(Of ChuongTrinhDaoTaoChiTiet)

        Public Sub Add(ByVal item As ChuongTrinhDaoTaoChiTiet)
            mList.Add(item)
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return mList.Count
            End Get
        End Property

        Public Function ChuongTrinhDaoTaoChiTiet(ByVal index As Integer) As Global.ESS.Entity.Entity.ChuongTrinhDaoTaoChiTiet
            Return mList(index)
        End Function
    End Class

    ''' <summary>A kind of test mark (MARK_ThanhPhanDiem).</summary>
    Public Class ThanhPhanDiem
        Public Property ID_thanh_phan As Integer
        Public Property Ky_hieu As String = ""
    End Class

    Public Class ThanhPhanDiemList
        Private mList As New List(Of Global.ESS.Entity.Entity.ThanhPhanDiem)

        Public Sub Add(ByVal item As Global.ESS.Entity.Entity.ThanhPhanDiem)
            mList.Add(item)
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return mList.Count
            End Get
        End Property

        Public Function ThanhPhanDiem(ByVal index As Integer) As Global.ESS.Entity.Entity.ThanhPhanDiem
            Return mList(index)
        End Function
    End Class
End Namespace
