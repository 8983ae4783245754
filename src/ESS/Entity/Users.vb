Namespace Global.ESS.Entity.Entity
    ''' <summary>
    ''' A function of the program (a menu entry) with the user's rights on it.
    ''' </summary>
    Public Class Quyen
        Public Property ID_quyen As Integer
        Public Property Ten_quyen As String
        Public Property ID_nhom_quyen As Integer
        Public Property Luu As Boolean
        Public Property Them As Boolean
        Public Property Sua As Boolean
        Public Property Xoa As Boolean
    End Class

    ''' <summary>
    ''' The user's functions in display order.
    ''' </summary>
    Public Class QuyenList
        Private ReadOnly mList As New List(Of Quyen)

        Public ReadOnly Property Count As Integer
            Get
                Return mList.Count
            End Get
        End Property

        Public ReadOnly Property Quyen(ByVal i As Integer) As Quyen
            Get
                Return mList(i)
            End Get
        End Property

        Public Sub Add(ByVal q As Quyen)
            mList.Add(q)
        End Sub

        Public Function Find(ByVal ID_quyen As String) As Quyen
            Return mList.Find(Function(q) q.ID_quyen.ToString = ID_quyen)
        End Function
    End Class

    ''' <summary>
    ''' The classes a user may access.
    ''' </summary>
    Public Class UsersLopAcessList
        Private ReadOnly mList As New List(Of Integer)

        Public ReadOnly Property Count As Integer
            Get
                Return mList.Count
            End Get
        End Property

        Public ReadOnly Property UsersLopAcess(ByVal i As Integer) As Integer
            Get
                Return mList(i)
            End Get
        End Property

        Public Sub Add(ByVal ID_lop As Integer)
            mList.Add(ID_lop)
        End Sub
    End Class

    ''' <summary>
    ''' An account (SYS_nguoiDung) with its functions and class access.
    ''' </summary>
    Public Class Users
        Public Property UserID As Integer
        Public Property UserName As String
        Public Property FullName As String
        Public Property Email As String
        Public Property ID_dv As String
        Public Property ID_Bomon As Integer
        Public Property Quyen As New QuyenList
        Public Property LopAaccess As New UsersLopAcessList
        ' The accessible class IDs, comma-separated.
        Public Property dsID_lop As String = ""
    End Class
End Namespace
