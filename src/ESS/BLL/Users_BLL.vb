Imports DrariRex
Imports ESS.Entity.Entity
Imports ESS.Machine

Namespace Global.ESS.BLL.BLL
    ''' <summary>
    ''' Loads the accounts of a user name with their functions, rights and class access.
    ''' </summary>
    Public Class Users_BLL
        Private ReadOnly mUsers As New List(Of Users)

        Public Sub New(ByVal type As PersonType, ByVal UserName As String)
            Dim dt As DataTable = UDB.SelectTableP("SELECT UserID, UserName, FullName, Email, ID_dv, ID_Bomon FROM SYS_nguoiDung WHERE UserName = @p0", UserName)
            For Each r As DataRow In dt.Rows
                Dim u As New Users
                u.UserID = CInt(r("UserID"))
                u.UserName = r("UserName").ToString
                u.FullName = r("FullName").ToString
                u.Email = r("Email").ToString
                u.ID_dv = r("ID_dv").ToString
                u.ID_Bomon = If(IsDBNull(r("ID_Bomon")), 0, CInt(r("ID_Bomon")))
                Dim q As DataTable = UDB.SelectTableP("SELECT q.ID_quyen, q.Ten_quyen, q.ID_nhom_quyen, r.Luu, r.Them, r.Sua, r.Xoa FROM SYS_NguoiDung_Quyen r JOIN SYS_Quyen q ON q.ID_quyen = r.ID_quyen WHERE r.UserID = @p0 ORDER BY q.Sap_xep, q.ID_quyen", u.UserID)
                For Each qr As DataRow In q.Rows
                    u.Quyen.Add(New Quyen With {.ID_quyen = CInt(qr("ID_quyen")), .Ten_quyen = qr("Ten_quyen").ToString, .ID_nhom_quyen = CInt(qr("ID_nhom_quyen")),
                                                .Luu = CBool(qr("Luu")), .Them = CBool(qr("Them")), .Sua = CBool(qr("Sua")), .Xoa = CBool(qr("Xoa"))})
                Next
                Dim l As DataTable = UDB.SelectTableP("SELECT ID_lop FROM SYS_NguoiDung_Lop WHERE UserID = @p0 ORDER BY ID_lop", u.UserID)
                For Each lr As DataRow In l.Rows
                    u.LopAaccess.Add(CInt(lr("ID_lop")))
                Next
                u.dsID_lop = String.Join(",", l.Rows.Cast(Of DataRow).Select(Function(x) x("ID_lop").ToString))
                mUsers.Add(u)
            Next
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return mUsers.Count
            End Get
        End Property

        Public ReadOnly Property Users(ByVal i As Integer) As Users
            Get
                Return mUsers(i)
            End Get
        End Property

        ' True when the password's SHA-256 matches the stored one.
        Public Shared Function CheckPassword(ByVal UserName As String, ByVal Password As String) As Boolean
            Dim stored As Object = UDB.ExecuteScalarP("SELECT Mat_khau FROM SYS_nguoiDung WHERE UserName = @p0", UserName)
            Return stored IsNot Nothing AndAlso Not IsDBNull(stored) AndAlso String.Equals(stored.ToString, HashPassword(Password), StringComparison.OrdinalIgnoreCase)
        End Function

        Public Shared Function HashPassword(ByVal Password As String) As String
            Using sha As System.Security.Cryptography.SHA256 = System.Security.Cryptography.SHA256.Create()
                Return String.Concat(sha.ComputeHash(System.Text.Encoding.UTF8.GetBytes(Password)).Select(Function(b) b.ToString("x2")))
            End Using
        End Function
    End Class
End Namespace
