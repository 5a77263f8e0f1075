' Stand-in for System.Data.OleDb.OleDbConnection with the Jet/ACE providers: opens the SQLite file
' that the connection string's Data Source names (stubs/Jet, Jet.JetFile).
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Partial Public Class OleDbConnection
        Inherits DbConnection

        Private _connectionString As String = ""
        Private _sqlite As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            _connectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString() As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                _connectionString = value
            End Set
        End Property

        ' The open SQLite connection (Nothing while closed).
        Public ReadOnly Property Sqlite() As SqliteConnection
            Get
                Return If(State = ConnectionState.Open, _sqlite, Nothing)
            End Get
        End Property

        Public Overrides ReadOnly Property Database() As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource() As String
            Get
                Return Jet.JetFile.GetValue(_connectionString, "Data Source")
            End Get
        End Property

        ''' <summary>
        ''' This is a fixed string even while closed; OleDbConnection gives the provider's version
        ''' and throws InvalidOperationException when the connection is closed.
        ''' </summary>
        Public Overrides ReadOnly Property ServerVersion() As String
            Get
                Return "04.00.0000"
            End Get
        End Property

        Public Overrides ReadOnly Property State() As ConnectionState
            Get
                ' A reader with CommandBehavior.CloseConnection may have closed the SQLite connection
                Return If(_sqlite IsNot Nothing AndAlso _sqlite.State = ConnectionState.Open, ConnectionState.Open, ConnectionState.Closed)
            End Get
        End Property

        Public Overrides Sub Open()
            If State = ConnectionState.Open Then Throw New InvalidOperationException("Die Verbindung ist bereits geöffnet.")
            Close()
            _sqlite = Jet.JetFile.Open(_connectionString)
        End Sub

        Public Overrides Sub Close()
            If _sqlite IsNot Nothing Then _sqlite.Dispose()
            _sqlite = Nothing
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        ''' <summary>
        ''' On a closed connection _sqlite is Nothing, so this throws NullReferenceException, where
        ''' OleDbConnection throws InvalidOperationException.
        ''' </summary>
        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            Return _sqlite.BeginTransaction(isolationLevel)
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand("", Me)
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

    End Class

End Namespace
