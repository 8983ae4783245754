Imports ESS.Machine

Namespace Global.ESS.BLL.BLL
    Partial Public Class DanhMuc_BLL
        ''' <summary>The database server's current date and time.</summary>
        Public Function GetDateServer() As Date
            Return CDate(UDB.ExecuteScalar("SELECT NOW()"))
        End Function

        ''' <summary>Runs the caller's own statement.</summary>
        Public Sub Execute(ByVal sql As String)
            UDB.Execute(sql)
        End Sub
    End Class
End Namespace
