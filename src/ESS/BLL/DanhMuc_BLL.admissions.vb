Imports ESS.Machine

Namespace Global.ESS.BLL.BLL
    Partial Public Class DanhMuc_BLL
        ''' <summary>
        ''' A catalogue as (value, text) pairs: the two named columns of the table, ordered by the text.
        ''' </summary>
        Public Function DanhMuc_Load(ByVal TableName As String, ByVal ValueField As String, ByVal TextField As String) As DataTable
            Return UDB.SelectTable("SELECT " & ValueField & ", " & TextField & " FROM " & TableName & " ORDER BY " & TextField)
        End Function

        ''' <summary>
        ''' Runs the caller's own SELECT.
        ''' </summary>
        Public Function DanhMuc_Load(ByVal sql As String) As DataTable
            Return UDB.SelectTable(sql)
        End Function
    End Class
End Namespace
