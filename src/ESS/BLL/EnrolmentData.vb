Namespace Global.ESS.BLL.BLL
    ''' <summary>
    ''' Shapes the tables of the enrolment screens: flags computed in SQL come back as numbers,
    ''' while the screens filter and compare them as Boolean ("Da_phan_lop = True").
    ''' </summary>
    Friend Module EnrolmentData
        ''' <summary>
        ''' Turns the named columns into Boolean ones (NULL and 0 give False) in the same place,
        ''' and leaves every column writable, as the screens write into the rows.
        ''' </summary>
        Friend Function FlagsAsBoolean(ByVal dt As DataTable, ByVal ParamArray names() As String) As DataTable
            For Each name As String In names
                Dim old As DataColumn = dt.Columns(name)
                Dim ordinal As Integer = old.Ordinal
                old.ColumnName = name & "_old"
                Dim col As DataColumn = dt.Columns.Add(name, GetType(Boolean))
                For Each r As DataRow In dt.Rows
                    r(col) = Not IsDBNull(r(old)) AndAlso CDbl(r(old)) <> 0
                Next
                dt.Columns.Remove(old)
                col.SetOrdinal(ordinal)
            Next
            For Each c As DataColumn In dt.Columns
                c.ReadOnly = False
            Next
            dt.AcceptChanges()
            Return dt
        End Function

        ''' <summary>Comma list of the ID_sv of a student table ("0" when empty), for FIND_IN_SET.</summary>
        Friend Function ID_sv_List(ByVal dtSV As DataTable) As String
            Dim ids As New List(Of String)
            If dtSV IsNot Nothing Then
                For Each r As DataRow In dtSV.Rows
                    If r.RowState <> DataRowState.Deleted AndAlso Not IsDBNull(r("ID_sv")) Then ids.Add(CInt(r("ID_sv")).ToString)
                Next
            End If
            If ids.Count = 0 Then Return "0"
            Return String.Join(",", ids)
        End Function

        ''' <summary>A date for a DATE column: Date.MinValue (not set) is stored as NULL.</summary>
        Friend Function DateOrNull(ByVal d As Date) As Object
            If d = Date.MinValue Then Return DBNull.Value
            Return d.Date
        End Function
    End Module
End Namespace
