Imports System.Data.SqlClient
Imports MySqlConnector

Namespace Global.ESS.Machine
    ''' <summary>
    ''' Data access to the program's MariaDB (connection from My.Settings DbServer, DbPort, DbName,
    ''' DbUser, DbPassword). SQL given as text in SQL Server dialect goes through the SQL Server
    ''' stand-in (SqlServer.TSql) first. The ...P functions take MariaDB SQL with the values as
    ''' parameters @p0, @p1, ... in the order given.
    ''' </summary>
    Public Module UDB

        Private Function Connect() As MySqlConnection
            Dim s = Global.DrariRex.My.Settings
            Dim b As New MySqlConnectionStringBuilder()
            b.Server = s.DbServer
            b.Port = CUInt(s.DbPort)
            b.Database = s.DbName
            b.UserID = s.DbUser
            b.Password = s.DbPassword
            b.CharacterSet = "utf8mb4"
            b.AllowUserVariables = True
            b.ConvertZeroDateTime = True
            Dim cn As New MySqlConnection(b.ConnectionString)
            cn.Open()
            Return cn
        End Function

        Private Function Command(sql As String, args() As Object) As MySqlCommand
            Dim cmd As New MySqlCommand(sql)
            If args IsNot Nothing Then
                For i = 0 To args.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, DbValue(args(i)))
                Next
            End If
            Return cmd
        End Function

        Private Function DbValue(v As Object) As Object
            If v Is Nothing Then Return DBNull.Value
            Return v
        End Function

        Private Function Fill(cmd As MySqlCommand) As DataTable
            Using cn = Connect()
                cmd.Connection = cn
                Dim dt As New DataTable()
                Using da As New MySqlDataAdapter(cmd)
                    da.Fill(dt)
                End Using
                Return dt
            End Using
        End Function

        Private Function NonQuery(cmd As MySqlCommand) As Integer
            Using cn = Connect()
                cmd.Connection = cn
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Private Function Scalar(cmd As MySqlCommand) As Object
            Using cn = Connect()
                cmd.Connection = cn
                Return cmd.ExecuteScalar()
            End Using
        End Function

        ''' <summary>Rows of a query written for SQL Server.</summary>
        Public Function SelectTable(sql As String) As DataTable
            Return Fill(New MySqlCommand(Global.SqlServer.TSql.ToMariaDb(sql)))
        End Function

        ''' <summary>
        ''' Rows of a stored procedure. The parameters are passed by position, in the order given;
        ''' their names (with or without "@") are not used. Nothing / DBNull values become NULL.
        ''' </summary>
        Public Function SelectTableSP(spName As String, ParamArray p() As SqlParameter) As DataTable
            Dim values As New List(Of Object)
            Dim marks As New List(Of String)
            If p IsNot Nothing Then
                For Each prm In p
                    marks.Add("@p" & values.Count)
                    values.Add(prm.Value)
                Next
            End If
            Return Fill(Command("CALL " & spName & "(" & String.Join(", ", marks) & ")", values.ToArray()))
        End Function

        ''' <summary>Runs SQL written for SQL Server (one or more statements).</summary>
        Public Sub Execute(sql As String)
            NonQuery(New MySqlCommand(Global.SqlServer.TSql.ToMariaDb(sql)))
        End Sub

        ''' <summary>First column of the first row of SQL written for SQL Server.</summary>
        Public Function ExecuteScalar(sql As String) As Object
            Return Scalar(New MySqlCommand(Global.SqlServer.TSql.ToMariaDb(sql)))
        End Function

        ''' <summary>Rows of a MariaDB query with parameters @p0, @p1, ...</summary>
        Public Function SelectTableP(sql As String, ParamArray args() As Object) As DataTable
            Return Fill(Command(sql, args))
        End Function

        ''' <summary>Runs MariaDB SQL with parameters @p0, @p1, ...; returns the rows affected.</summary>
        Public Function ExecuteP(sql As String, ParamArray args() As Object) As Integer
            Return NonQuery(Command(sql, args))
        End Function

        ''' <summary>
        ''' First column of the first row of MariaDB SQL with parameters @p0, @p1, ... (for a new
        ''' ID: "INSERT ...; SELECT LAST_INSERT_ID()").
        ''' </summary>
        Public Function ExecuteScalarP(sql As String, ParamArray args() As Object) As Object
            Return Scalar(Command(sql, args))
        End Function
    End Module
End Namespace
