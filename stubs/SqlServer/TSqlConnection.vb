' Stand-in for Microsoft SQL Server: a DbConnection for a LINQ to SQL DataContext that runs the
' T-SQL the DataContext writes on PostgreSQL through Npgsql (connection string in Npgsql's form,
' e.g. "Host=localhost;Database=School;Username=...;Password=...;Search Path=dbo,public").
' What it turns into PostgreSQL: [name] (lowered, quoted), SELECT TOP (n), SCOPE_IDENTITY(),
' a second statement after a blank line, and EXEC @RETURN_VALUE = proc @a = @p0 (a function call
' whose first value becomes the return value).
Imports System.Text.RegularExpressions

Public Class TSqlConnection
    Inherits DbConnection

    Friend ReadOnly Inner As NpgsqlConnection

    Public Sub New(connectionString As String)
        Inner = New NpgsqlConnection(connectionString)
    End Sub

    Public Overrides Property ConnectionString As String
        Get
            Return Inner.ConnectionString
        End Get
        Set(value As String)
            Inner.ConnectionString = value
        End Set
    End Property

    Public Overrides ReadOnly Property Database As String
        Get
            Return Inner.Database
        End Get
    End Property

    Public Overrides ReadOnly Property DataSource As String
        Get
            Return Inner.DataSource
        End Get
    End Property

    Public Overrides ReadOnly Property ServerVersion As String
        Get
            ' Gives the PostgreSQL server's version as Npgsql reports it, not a SQL Server version
            ' string as SqlConnection would.
            Return Inner.ServerVersion
        End Get
    End Property

    Public Overrides ReadOnly Property State As ConnectionState
        Get
            Return Inner.State
        End Get
    End Property

    Public Overrides Sub ChangeDatabase(databaseName As String)
        Inner.ChangeDatabase(databaseName)
    End Sub

    Public Overrides Sub Open()
        Inner.Open()
    End Sub

    Public Overrides Sub Close()
        Inner.Close()
    End Sub

    Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
        Return New TSqlTransaction(Me, Inner.BeginTransaction(isolationLevel))
    End Function

    Protected Overrides Function CreateDbCommand() As DbCommand
        Return New TSqlCommand(Me)
    End Function

    Protected Overrides Sub Dispose(disposing As Boolean)
        If disposing Then Inner.Dispose()
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>Turns the T-SQL of LINQ to SQL into PostgreSQL.</summary>
    Public Shared Function ToPostgreSql(sql As String) As String
        Dim exec = Regex.Match(sql, "^\s*EXEC\s+@RETURN_VALUE\s*=\s*(\S+)(.*)$", RegexOptions.Singleline Or RegexOptions.IgnoreCase)
        If exec.Success Then
            sql = "SELECT * FROM " & exec.Groups(1).Value & "(" & Regex.Replace(exec.Groups(2).Value, "@(\w+)\s*=\s*@", "$1 => @").Trim() & ")"
        End If
        Dim top = Regex.Match(sql, "^\s*SELECT\s+TOP\s*\((\d+)\)", RegexOptions.IgnoreCase)
        If top.Success Then sql = "SELECT" & sql.Substring(top.Length) & " LIMIT " & top.Groups(1).Value
        sql = Regex.Replace(sql, "CONVERT\s*\(\s*Int\s*,\s*SCOPE_IDENTITY\(\)\s*\)", "CAST(lastval() AS int)", RegexOptions.IgnoreCase)
        sql = Regex.Replace(sql, "SCOPE_IDENTITY\(\)", "lastval()", RegexOptions.IgnoreCase)
        sql = Regex.Replace(sql, "\r?\n\s*\r?\n(?=\s*SELECT)", ";" & vbLf)
        ' Bracketed names are lowered and double-quoted here, so they match only lower-case
        ' PostgreSQL names; SQL Server compares bracketed names under the database's collation
        ' instead.
        Return Regex.Replace(sql, "\[([^\]]+)\]", Function(m) """" & m.Groups(1).Value.ToLowerInvariant() & """")
    End Function
End Class

Public Class TSqlTransaction
    Inherits DbTransaction

    Private ReadOnly _connection As TSqlConnection
    Friend ReadOnly Inner As NpgsqlTransaction

    Friend Sub New(connection As TSqlConnection, inner As NpgsqlTransaction)
        _connection = connection
        Me.Inner = inner
    End Sub

    Protected Overrides ReadOnly Property DbConnection As DbConnection
        Get
            Return _connection
        End Get
    End Property

    Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
        Get
            Return Inner.IsolationLevel
        End Get
    End Property

    Public Overrides Sub Commit()
        Inner.Commit()
    End Sub

    Public Overrides Sub Rollback()
        Inner.Rollback()
    End Sub

    Protected Overrides Sub Dispose(disposing As Boolean)
        If disposing Then Inner.Dispose()
        MyBase.Dispose(disposing)
    End Sub
End Class

Public Class TSqlCommand
    Inherits DbCommand

    Private _connection As TSqlConnection
    Private _transaction As TSqlTransaction
    Private ReadOnly Inner As New NpgsqlCommand()

    Friend Sub New(connection As TSqlConnection)
        Me.DbConnection = connection
    End Sub

    Public Overrides Property CommandText As String
    Public Overrides Property CommandTimeout As Integer
        Get
            Return Inner.CommandTimeout
        End Get
        Set(value As Integer)
            Inner.CommandTimeout = value
        End Set
    End Property
    Public Overrides Property CommandType As CommandType
    Public Overrides Property DesignTimeVisible As Boolean
    Public Overrides Property UpdatedRowSource As UpdateRowSource

    Protected Overrides Property DbConnection As DbConnection
        Get
            Return _connection
        End Get
        Set(value As DbConnection)
            _connection = CType(value, TSqlConnection)
            Inner.Connection = If(_connection Is Nothing, Nothing, _connection.Inner)
        End Set
    End Property

    Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
        Get
            Return Inner.Parameters
        End Get
    End Property

    Protected Overrides Property DbTransaction As DbTransaction
        Get
            Return _transaction
        End Get
        Set(value As DbTransaction)
            _transaction = CType(value, TSqlTransaction)
            Inner.Transaction = If(_transaction Is Nothing, Nothing, _transaction.Inner)
        End Set
    End Property

    Public Overrides Sub Cancel()
        Inner.Cancel()
    End Sub

    ''' <summary>
    ''' Prepare does nothing in this stub, whereas SqlCommand.Prepare creates a prepared version of
    ''' the command on the server.
    ''' </summary>
    Public Overrides Sub Prepare()
    End Sub

    Protected Overrides Function CreateDbParameter() As DbParameter
        Return Inner.CreateParameter()
    End Function

    ''' <summary>Runs the command with the return value parameters taken out (PostgreSQL has none);
    ''' a call's first value is handed back to them by the caller.</summary>
    Private Function Run(Of T)(execute As Func(Of T), returnValue As Func(Of T, Object)) As T
        Inner.CommandText = TSqlConnection.ToPostgreSql(CommandText)
        Dim returns = Inner.Parameters.Cast(Of NpgsqlParameter)().Where(Function(p) p.Direction = ParameterDirection.ReturnValue).ToList()
        For Each p In returns
            Inner.Parameters.Remove(p)
        Next
        Try
            Dim result = execute()
            For Each p In returns
                p.Value = returnValue(result)
            Next
            Return result
        Finally
            For Each p In returns
                Inner.Parameters.Add(p)
            Next
        End Try
    End Function

    Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
        ' Return-value parameters are set to 0 here, whereas SqlCommand fills them with the
        ' procedure's return code once the reader is closed.
        Return Run(Function() Inner.ExecuteReader(behavior), Function(r) 0)
    End Function

    Public Overrides Function ExecuteNonQuery() As Integer
        If Regex.IsMatch(CommandText, "^\s*EXEC\s+@RETURN_VALUE", RegexOptions.IgnoreCase) Then
            Run(Function() Inner.ExecuteScalar(), Function(r) r)
            Return -1
        End If
        Return Run(Function() Inner.ExecuteNonQuery(), Function(r) 0)
    End Function

    Public Overrides Function ExecuteScalar() As Object
        Return Run(Function() Inner.ExecuteScalar(), Function(r) r)
    End Function
End Class
