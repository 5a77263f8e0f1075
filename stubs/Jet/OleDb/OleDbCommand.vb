' Stand-in for System.Data.OleDb.OleDbCommand: runs Jet SQL on the SQLite file of its OleDbConnection
' (the Jet SQL that SQLite lacks is done by Jet.JetFile.ExecuteReader / TranslateSql).
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Partial Public Class OleDbCommand
        Inherits DbCommand

        ''' <summary>
        ''' Prepare is empty here, so it never checks the connection; OleDbCommand.Prepare throws
        ''' InvalidOperationException when the connection is not open.
        ''' </summary>
        Private ReadOnly _sqlite As New SqliteCommand()
        Private _connection As OleDbConnection
        Private _commandText As String = ""

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            _commandText = cmdText
            _connection = connection
        End Sub

        Public Overrides Property CommandText() As String
            Get
                Return _commandText
            End Get
            Set(ByVal value As String)
                _commandText = value
            End Set
        End Property

        Public Overrides Property CommandTimeout() As Integer
            Get
                Return _sqlite.CommandTimeout
            End Get
            Set(ByVal value As Integer)
                _sqlite.CommandTimeout = value
            End Set
        End Property

        ''' <summary>
        ''' Only CommandType.Text is kept: the getter always gives Text and any other value throws
        ''' NotSupportedException, while OleDbCommand also accepts StoredProcedure and TableDirect.
        ''' </summary>
        Public Overrides Property CommandType() As CommandType
            Get
                Return CommandType.Text
            End Get
            Set(ByVal value As CommandType)
                If value <> CommandType.Text Then Throw New NotSupportedException()
            End Set
        End Property

        Public Overrides Property DesignTimeVisible() As Boolean

        ''' <summary>
        ''' This starts as UpdateRowSource.None here, while OleDbCommand starts with Both.
        ''' </summary>
        Public Overrides Property UpdatedRowSource() As UpdateRowSource

        Public Shadows Property Connection() As OleDbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As OleDbConnection)
                _connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection() As DbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As DbConnection)
                _connection = DirectCast(value, OleDbConnection)
            End Set
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection() As DbParameterCollection
            Get
                Return _sqlite.Parameters
            End Get
        End Property

        Protected Overrides Property DbTransaction() As DbTransaction
            Get
                Return _sqlite.Transaction
            End Get
            Set(ByVal value As DbTransaction)
                _sqlite.Transaction = DirectCast(value, SqliteTransaction)
            End Set
        End Property

        Public Overrides Sub Cancel()
            _sqlite.Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return _sqlite.CreateParameter()
        End Function

        ' The SQLite command on the open connection with this command's Jet SQL.
        Private Function Bind() As SqliteCommand
            If _connection Is Nothing OrElse _connection.Sqlite Is Nothing Then
                Throw New InvalidOperationException("Die Verbindung ist nicht geöffnet.")
            End If
            _sqlite.Connection = _connection.Sqlite
            _sqlite.CommandText = _commandText
            Return _sqlite
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return Jet.JetFile.ExecuteReader(Bind(), behavior)
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Dim cmd As SqliteCommand = Bind()
            cmd.CommandText = Jet.JetFile.TranslateSql(cmd.CommandText)
            Return cmd.ExecuteNonQuery()
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Dim cmd As SqliteCommand = Bind()
            cmd.CommandText = Jet.JetFile.TranslateSql(cmd.CommandText)
            Return cmd.ExecuteScalar()
        End Function

    End Class

End Namespace
